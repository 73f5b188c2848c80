' Declares the designer half of a Windows Form, with its controls, three integer fields and its
' teardown. Each control is a WithEvents field that the constructor fills through
' InitializeComponent, so event handlers bound with Handles clauses work only after construction.
' The integer fields cidr, host and interval are shared state that any member of the partial class
' can read between events. Dispose releases the component container before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets Handles clauses attach to these controls and lets code in the same
    ''' assembly reach them. Assigning a new object to one of these fields moves any Handles-bound
    ''' handlers onto that object.
    ''' </summary>
    Friend WithEvents NextsubnetButton As System.Windows.Forms.Button
    Friend WithEvents cidrlabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Radio buttons that share a parent container check each other off, so at most one of these
    ''' two is checked at a time.
    ''' </summary>
    Friend WithEvents ClassBRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ClassCRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents cidrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cidrcheckbutton As System.Windows.Forms.Button
    Friend WithEvents cidrnextbutton As System.Windows.Forms.Button
    Friend WithEvents resetButton1 As System.Windows.Forms.Button
    Friend WithEvents IntervalLabel As System.Windows.Forms.Label
    Friend WithEvents IntervalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IntervalCheckButton As System.Windows.Forms.Button
    Friend WithEvents IntervalnextButton As System.Windows.Forms.Button
    Friend WithEvents octetLabel As System.Windows.Forms.Label
    Friend WithEvents octetcheckButton As System.Windows.Forms.Button
    Friend WithEvents octetnextButton As System.Windows.Forms.Button
    Friend WithEvents octetintervalListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    ''' <summary>
    ''' The intervallabel fields are declared out of numeric order, but declaration order has no
    ''' effect on layout or tab order.
    ''' </summary>
    Friend WithEvents intervallabel11 As System.Windows.Forms.Label
    Friend WithEvents intervallabel12 As System.Windows.Forms.Label
    Friend WithEvents intervallabel13 As System.Windows.Forms.Label
    Friend WithEvents intervallabel14 As System.Windows.Forms.Label
    Friend WithEvents intervallabel15 As System.Windows.Forms.Label
    Friend WithEvents intervallabel16 As System.Windows.Forms.Label
    Friend WithEvents intervallabel17 As System.Windows.Forms.Label
    Friend WithEvents intervallabel18 As System.Windows.Forms.Label
    Friend WithEvents intervallabel3 As System.Windows.Forms.Label
    Friend WithEvents intervallabel4 As System.Windows.Forms.Label
    Friend WithEvents intervallabel5 As System.Windows.Forms.Label
    Friend WithEvents intervallabel6 As System.Windows.Forms.Label
    Friend WithEvents intervallabel7 As System.Windows.Forms.Label
    Friend WithEvents intervallabel8 As System.Windows.Forms.Label
    Friend WithEvents intervallabel9 As System.Windows.Forms.Label
    Friend WithEvents intervallabel10 As System.Windows.Forms.Label
    Friend WithEvents intervallabel2 As System.Windows.Forms.Label
    Friend WithEvents intervallabel1 As System.Windows.Forms.Label
    Friend WithEvents lastusablelabel As System.Windows.Forms.Label
    Friend WithEvents lastusable1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lastusable2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents lastusable3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents lastusable4Textbox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lastusablecheckButton As System.Windows.Forms.Button
    Friend WithEvents FinishButton As System.Windows.Forms.Button
    Friend WithEvents finishsubnetlabel As System.Windows.Forms.Label
    Friend WithEvents finishcidrlabel As System.Windows.Forms.Label
    Friend WithEvents finishlastuseablelabel As System.Windows.Forms.Label
    Friend WithEvents finishfirstusablelabel As System.Windows.Forms.Label
    Friend WithEvents finish_FirstUseable As System.Windows.Forms.Label
    Friend WithEvents finish_LastUseable As System.Windows.Forms.Label
    Friend WithEvents finish_Subnet As System.Windows.Forms.Label
    Friend WithEvents finish_CIDR As System.Windows.Forms.Label
    Friend WithEvents subnet0Label As System.Windows.Forms.Label
    Friend WithEvents solvebitButton As System.Windows.Forms.Button

    ''' <summary>
    ''' Declared with Dim at class level, so they are Private. They start at zero when the form is
    ''' created and keep their values until a handler assigns them.
    ''' </summary>
    Dim cidr As Integer
    Dim host As Integer
    Dim interval As Integer

    ''' <summary>
    ''' Until InitializeComponent runs, every control field above is Nothing, so it must run before
    ''' any other code touches a control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form still disposes even if disposing the
        ' container throws.
        Try
            ' The container is released only on an explicit Dispose (disposing is True) and only
            ' if it exists, because managed objects must not be touched during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Called last so the base Form cleans up after the container is released.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class

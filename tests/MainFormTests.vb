' Windows Forms wants one thread, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives a real MainForm the way a learner does: keys pressed in the host box, list items picked,
''' buttons clicked, and what the form then shows read back.
''' </summary>
Public Class MainFormTests

    ''' <summary>
    ''' Prefixes of the four answer rows, each with eighteen labels; the blank-form test expects
    ''' every one of them hidden.
    ''' </summary>
    Private Shared ReadOnly Rows As String() = {"hostlabel", "subnetlabel", "cidrlabel", "intervallabel"}

    ''' <summary>
    ''' The form is shown because a control reports Visible as True only while its parent form is
    ''' shown, and PerformClick needs a visible button.
    ''' </summary>
    Private Shared Function Open() As MainForm
        Dim form As New MainForm()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Searches nested containers too and takes the first match, so a missing name throws rather
    ''' than returning Nothing. The result is typed Object, so calls such as Text, Checked or
    ''' PerformClick on it are late bound.
    ''' </summary>
    Private Shared Function Find(form As Form, name As String) As Object
        Return form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Runs the action and returns the text of the message box it showed, closed, or Nothing.</summary>
    Private Shared Function MessageFrom(action As Action) As String
        Dim shown As String = Nothing
        ' A Windows Forms timer ticks on the UI thread, and a modal message box pumps messages. So
        ' while the action is blocked inside MessageBox.Show, each tick finds the box, reads its
        ' text and closes it, which lets the action return.
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                ' The open forms are copied to a list first because closing a box changes
                ' Application.OpenForms during the loop. Every form other than MainForm is treated
                ' as a message box, and if two appear the later text wins.
                For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Not TypeOf box Is MainForm Then
                        ' Mono's message box keeps its text in this field.
                        shown = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                        ' Closing the box ends the modal call and returns control to the action
                        ' still running below.
                        box.Close()
                    End If
                Next
            End Sub
        timer.Start()
        ' The action runs synchronously here. If it shows no box, no tick changes anything and the
        ' result stays Nothing.
        action()
        timer.Stop()
        timer.Dispose()
        Return shown
    End Function

    ''' <summary>PerformClick acts only on a visible, enabled button, as a click would.</summary>
    Private Shared Function Click(form As Form, name As String) As String
        Return MessageFrom(Sub() Find(form, name).PerformClick())
    End Function

    ''' <summary>Presses a key in the named box through its KeyPress handlers; a key they leave unhandled lands in the box.</summary>
    Private Shared Function Press(form As Form, name As String, key As Char, Optional ByRef handled As Boolean = False) As String
        Dim box As Control = Find(form, name)
        Dim e As New KeyPressEventArgs(key)
        ' OnKeyPress is protected, so reflection is used to call it; it raises the box's KeyPress
        ' handlers with this event args object, whose Handled flag they may set.
        Dim message = MessageFrom(Sub() GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, New Object() {e}))
        handled = e.Handled
        ' This mimics a real keystroke. A refused key (Handled) is dropped, and control characters
        ' such as backspace (ChrW(8)) are never appended.
        If Not handled AndAlso Not Char.IsControl(key) Then box.Text &= key
        Return message
    End Function

    Private Shared Sub TypeHosts(form As Form, hosts As String)
        For Each key In hosts
            Press(form, "HostTextBox", key)
        Next
    End Sub

    ''' <summary>
    ''' Types the host count, picks the class, and requires that no warning appeared, so every round
    ''' test starts from an accepted class.
    ''' </summary>
    Private Shared Function StartRound(hosts As String, choice As String) As MainForm
        Dim form = Open()
        TypeHosts(form, hosts)
        Assert.Null(Click(form, choice))
        Return form
    End Function

    ''' <summary>Picks the bits of a /cidr: bit1 up to bit(32 - cidr) "0", the rest "1".</summary>
    Private Shared Sub PickBits(form As Form, cidr As Integer)
        ' For /27, 32 - 27 = 5, so bit1 to bit5 get "0" and bit6 to bit17 get "1", giving
        ' "00000111111111111". For /22 the first ten bits are "0".
        For n = 1 To 17
            Find(form, "bit" & n).Text = If(n <= 32 - cidr, "0", "1")
        Next
    End Sub

    Private Shared Function BitsOf(form As Form) As String
        Return String.Concat(Enumerable.Range(1, 17).Select(Function(n) CStr(Find(form, "bit" & n).Text)))
    End Function

    Private Shared Function BitsLocked(form As Form) As Boolean
        ' True only when all seventeen bit controls are disabled, which is how the form shows that
        ' the bits are accepted.
        Return Enumerable.Range(1, 17).All(Function(n) Not Find(form, "bit" & n).Enabled)
    End Function

    ''' <summary>How many of the eighteen labels of an answer row are shown.</summary>
    Private Shared Function Shown(form As Form, row As String) As Integer
        ' Counts suffixes 1 to 18 of the row prefix, so 18 means the whole row is revealed and 0
        ' means it is hidden.
        Return Enumerable.Range(1, 18).Count(Function(n) Find(form, row & n).Visible)
    End Function

    Private Shared Function VisibleNames(form As Form) As List(Of String)
        ' Only the form's top-level controls, in collection order; the reset test compares this
        ' list with the one taken at start.
        Return form.Controls.Cast(Of Control)().Where(Function(c) c.Visible).Select(Function(c) c.Name).ToList()
    End Function

    ''' <summary>Answers one step and, when it is accepted, checks the box is locked and opens the next step.</summary>
    Private Shared Function Answer(form As Form, box As String, value As String, check As String, nextButton As String) As String
        Find(form, box).Text = value
        Dim message = Click(form, check)
        ' No message box means the form accepted the answer.
        If message Is Nothing Then
            Assert.False(Find(form, box).Enabled)
            ' The next button's own message, if any, is ignored here.
            Click(form, nextButton)
        End If
        Return message
    End Function

    Private Shared Function AnswerLastUsable(form As Form, ip As String) As String
        ' The address must have four dotted parts, one for each of lastusable1TextBox to
        ' lastusable4TextBox; fewer parts throw.
        Dim octets = ip.Split("."c)
        For n = 1 To 4
            Find(form, "lastusable" & n & "TextBox").Text = octets(n - 1)
        Next
        Return Click(form, "lastusablecheckButton")
    End Function

    ''' <summary>The steps after the mask bits, each answered right.</summary>
    Private Shared Sub AnswerSteps(form As Form, mask As String, cidr As String, interval As String, octet As String, lastUsable As String)
        ' Answered in the order the form asks them, with every answer required to pass without a
        ' message.
        Assert.Null(Answer(form, "SubnetTextBox", mask, "checksubnetbutton", "NextsubnetButton"))
        Assert.Null(Answer(form, "cidrTextBox", cidr, "cidrcheckbutton", "cidrnextbutton"))
        Assert.Null(Answer(form, "IntervalTextBox", interval, "IntervalCheckButton", "IntervalnextButton"))
        Assert.Null(Answer(form, "octetintervalListBox", octet, "octetcheckButton", "octetnextButton"))
        Assert.Null(AnswerLastUsable(form, lastUsable))
    End Sub

    ''' <summary>The steps after the mask bits of a class C /27 round, each answered wrong, then right.</summary>
    Private Shared Sub AnswerEachStepWrongThenRight(form As Form)
        Assert.Equal("The subnet you enter is incorrect", Answer(form, "SubnetTextBox", "255.255.255.0", "checksubnetbutton", "NextsubnetButton"))
        Assert.Equal(18, Shown(form, "subnetlabel"))
        Assert.False(Find(form, "NextsubnetButton").Visible)
        Assert.Null(Answer(form, "SubnetTextBox", "255.255.255.224", "checksubnetbutton", "NextsubnetButton"))

        ' "27" without the slash is refused; only "/27" is accepted.
        Assert.Equal("This CIDR Is Incorrect", Answer(form, "cidrTextBox", "27", "cidrcheckbutton", "cidrnextbutton"))
        Assert.Equal(18, Shown(form, "cidrlabel"))
        Assert.False(Find(form, "cidrnextbutton").Visible)
        Assert.Null(Answer(form, "cidrTextBox", "/27", "cidrcheckbutton", "cidrnextbutton"))

        ' The interval for /27 is 2^(32 - 27) = 32, so 30 is refused.
        Assert.Equal("This interval amount is incorrect", Answer(form, "IntervalTextBox", "30", "IntervalCheckButton", "IntervalnextButton"))
        Assert.Equal(18, Shown(form, "intervallabel"))
        Assert.False(Find(form, "IntervalnextButton").Visible)
        Assert.Null(Answer(form, "IntervalTextBox", "32", "IntervalCheckButton", "IntervalnextButton"))

        ' The octet list opens at "1", which no prefix takes.
        Assert.Equal("The octet selected is incorrect.", Click(form, "octetcheckButton"))
        Assert.False(Find(form, "octetnextButton").Visible)
        Assert.Null(Answer(form, "octetintervalListBox", "4", "octetcheckButton", "octetnextButton"))

        Assert.Equal("The IP address you have entered is incorrect", AnswerLastUsable(form, "192.168.1.30"))
        Assert.False(Find(form, "FinishButton").Visible)
        Assert.Null(AnswerLastUsable(form, "192.168.0.30"))
    End Sub

    <Fact>
    Public Sub ClassCRoundFor20HostsEndsInItsSummary()
        ' 20 hosts need 5 host bits, since 2^5 - 2 = 30 covers 20 and 2^4 - 2 = 14 does not, which
        ' gives /27 and mask .224.
        Using form = StartRound("20", "ClassCRadioButton")
            PickBits(form, 27)
            Assert.Null(Click(form, "CheckBitbutton"))
            Assert.True(BitsLocked(form))
            Assert.Null(Click(form, "NextBitsButton"))
            AnswerSteps(form, "255.255.255.224", "/27", "32", "4", "192.168.0.30")
            Assert.Null(Click(form, "FinishButton"))

            Assert.Equal("192.168.0.1", Find(form, "finish_FirstUseable").Text)
            Assert.Equal("192.168.0.30", Find(form, "finish_LastUseable").Text)
            Assert.Equal("255.255.255.224", Find(form, "finish_Subnet").Text)
            Assert.Equal("/27", Find(form, "finish_CIDR").Text)
            Assert.True(Find(form, "subnet0Label").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub StartedProgramStaysUpAndItsFormOpensBlank()
        ' Runs the built assembly as its own Mono process. Still running after 5 seconds counts as
        ' staying up; it is then killed so it does not outlive the test.
        Dim start As New ProcessStartInfo("mono", """" & GetType(MainForm).Assembly.Location & """") With {.UseShellExecute = False}
        Using program = Process.Start(start)
            Dim ended = program.WaitForExit(5000)
            If Not ended Then program.Kill()
            Assert.False(ended)
        End Using

        Using form = Open()
            ' A fresh form has all seventeen bits at "0", an empty host box, the class choice and
            ' check button hidden, and no answer-row label shown.
            Assert.Equal(New String("0"c, 17), BitsOf(form))
            Assert.Equal("", Find(form, "HostTextBox").Text)
            For Each hidden In {"CheckBitbutton", "ClassBRadioButton", "ClassCRadioButton"}
                Assert.False(Find(form, hidden).Visible, hidden)
            Next
            For Each row In Rows
                Assert.Equal(0, Shown(form, row))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub HostBoxRefusesKeysThatAreNotDigitsAndAnyKeyShowsTheClassChoice()
        ' A letter is refused with a message and marked Handled; a digit and backspace pass
        ' silently. Any of the three reveals both class buttons.
        For Each key In {"a"c, "5"c, ChrW(8)}
            Using form = Open()
                Dim handled As Boolean
                Dim message = Press(form, "HostTextBox", key, handled)
                Dim refused = key = "a"c
                Assert.Equal(If(refused, "Please enter numbers only", Nothing), message)
                Assert.Equal(refused, handled)
                Assert.True(Find(form, "ClassBRadioButton").Visible AndAlso Find(form, "ClassCRadioButton").Visible)
            End Using
        Next
    End Sub

    ''' <summary>
    ''' Class C accepts 254 hosts and class B 65534. The last case lies beyond the Int32 range and
    ''' is still expected to get the plain class C warning.
    ''' </summary>
    <Theory>
    <InlineData("254", "ClassCRadioButton", Nothing)>
    <InlineData("65534", "ClassBRadioButton", Nothing)>
    <InlineData("300", "ClassCRadioButton", "This number of host exceeds the maximum allowed by a class C")>
    <InlineData("70000", "ClassBRadioButton", "This number of host exceeds the maximum allowed by a class B")>
    <InlineData("3000000000", "ClassCRadioButton", "This number of host exceeds the maximum allowed by a class C")>
    Public Sub ClassChoiceTakesCountsWithinItsLimitAndWarnsPastIt(hosts As String, choice As String, warning As String)
        Using form = Open()
            TypeHosts(form, hosts)
            Assert.Equal(warning, Click(form, choice))
            Dim taken = warning Is Nothing
            ' Only an accepted count leaves the radio button checked and shows the bit check
            ' button; the host box is locked either way.
            Assert.Equal(taken, Find(form, choice).Checked)
            Assert.Equal(taken, Find(form, "CheckBitbutton").Visible)
            Assert.False(Find(form, "HostTextBox").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub WrongBitsRevealThePowersOfTwoAndSolve()
        Using form = StartRound("20", "ClassCRadioButton")
            ' /26 gives 6 host bits where 5 are wanted, so the check must fail, reveal the
            ' powers-of-two row and the solve button, and leave the bits editable.
            PickBits(form, 26)
            Assert.Equal("Some of The Bits Were Incorrect", Click(form, "CheckBitbutton"))
            Assert.Equal(18, Shown(form, "hostlabel"))
            Assert.True(Find(form, "solvebitButton").Visible)
            Assert.False(Find(form, "NextBitsButton").Visible)
            Assert.False(BitsLocked(form))
        End Using
    End Sub

    <Fact>
    Public Sub SolvePutsTheBitsOfTheRoundInPlace()
        Using form = StartRound("20", "ClassCRadioButton")
            ' With the bits still all "0" the check fails, which is what brings up the solve
            ' button.
            Assert.NotNull(Click(form, "CheckBitbutton"))
            Assert.Null(Click(form, "solvebitButton"))
            Assert.Equal("00000111111111111", BitsOf(form))
            Assert.True(Find(form, "NextBitsButton").Visible)
            Assert.True(BitsLocked(form))
        End Using
    End Sub

    <Fact>
    Public Sub WrongAnswersAreRefusedAtEveryStep()
        Using form = StartRound("20", "ClassCRadioButton")
            PickBits(form, 27)
            Click(form, "CheckBitbutton")
            Click(form, "NextBitsButton")
            AnswerEachStepWrongThenRight(form)
            Assert.True(Find(form, "FinishButton").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ResetStartsOverAndAClassBRoundFollows()
        Using form = Open()
            ' Captured before any input, so after reset the visible top-level controls must match
            ' it exactly.
            Dim atStart = VisibleNames(form)
            TypeHosts(form, "20")
            Click(form, "ClassCRadioButton")
            Click(form, "CheckBitbutton")
            Click(form, "solvebitButton")
            Click(form, "NextBitsButton")
            AnswerEachStepWrongThenRight(form)
            Click(form, "FinishButton")

            Assert.Null(Click(form, "resetButton1"))
            Assert.Equal(atStart, VisibleNames(form))
            Assert.True(form.Controls.Cast(Of Control)().All(Function(c) c.Enabled))
            Assert.Equal(New String("0"c, 17), BitsOf(form))
            For Each box In {"HostTextBox", "SubnetTextBox", "cidrTextBox", "IntervalTextBox", "lastusable1TextBox", "lastusable2TextBox", "lastusable3TextBox", "lastusable4TextBox"}
                Assert.Equal("", Find(form, box).Text)
            Next

            TypeHosts(form, "1000")
            Assert.Null(Click(form, "ClassBRadioButton"))
            PickBits(form, 22)
            Assert.Null(Click(form, "CheckBitbutton"))
            Click(form, "NextBitsButton")
            AnswerSteps(form, "255.255.252.0", "/22", "4", "3", "172.16.3.254")
            Click(form, "FinishButton")
            Assert.Equal("172.16.0.1", Find(form, "finish_FirstUseable").Text)
            Assert.Equal("172.16.3.254", Find(form, "finish_LastUseable").Text)
        End Using
    End Sub
End Class

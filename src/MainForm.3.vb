Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the learner's mask bits against the current prefix length, cidr. Each bitN box is a
    ''' ListBox, so its Text is the text of the selected item. A box with nothing selected reads
    ''' neither "0" nor "1", so the check fails. Only prefixes 16 through 30 have a branch here, so
    ''' any other cidr always ends in the warning.
    ''' </summary>
    Private Sub CheckBitbutton_Click(sender As Object, e As EventArgs) Handles CheckBitbutton.Click
        'CheckBit Portion====================================================================================================================================================================
        If cidr = 30 And bit1.Text = "0" And bit2.Text = "0" And bit3.Text = "1" And bit4.Text = "1" And bit5.Text = "1" And bit6.Text = "1" And bit7.Text = "1" And bit8.Text = "1" And bit9.Text = "1" And bit10.Text = "1" And bit11.Text = "1" And bit12.Text = "1" And bit13.Text = "1" And bit14.Text = "1" And bit15.Text = "1" And bit16.Text = "1" And Bit17.Text = "1" Then
            ' A match needs cidr 30 and 32 - 30 = 2 zeros, so bit1 and bit2 must read "0" while
            ' the fifteen boxes bit3 to Bit17 read "1". Visual Basic's And does not short-circuit,
            ' so every box's Text is read even when cidr is not 30.
            NextBitsButton.Visible = True
        Else
        End If

        ' Every branch follows one rule: the number of leading "0" boxes equals 32 - cidr, and
        ' every box after them must read "1". For /29 that is 3 zeros, bit1 to bit3, and 14 ones,
        ' bit4 to Bit17.
        If cidr = 29 And bit1.Text = "0" And bit2.Text = "0" And bit3.Text = "0" And bit4.Text = "1" And bit5.Text = "1" And bit6.Text = "1" And bit7.Text = "1" And bit8.Text = "1" And bit9.Text = "1" And bit10.Text = "1" And bit11.Text = "1" And bit12.Text = "1" And bit13.Text = "1" And bit14.Text = "1" And bit15.Text = "1" And bit16.Text = "1" And Bit17.Text = "1" Then
            ' cidr holds one value at a time, so at most one of these fifteen branches can succeed
            ' on a click, and their order does not change the result.
            NextBitsButton.Visible = True
        Else
        End If

        If cidr = 28 And bit1.Text = "0" And bit2.Text = "0" And bit3.Text = "0" And bit4.Text = "0" And bit5.Text = "1" And bit6.Text = "1" And bit7.Text = "1" And bit8.Text = "1" And bit9.Text = "1" And bit10.Text = "1" And bit11.Text = "1" And bit12.Text = "1" And bit13.Text = "1" And bit14.Text = "1" And bit15.Text = "1" And bit16.Text = "1" And Bit17.Text = "1" Then
            ' /28 gives 32 - 28 = 4 zeros, bit1 to bit4, and 13 ones, bit5 to Bit17. The zero
            ' count runs from 2 at /30 to 16 at /16, so every branch requires Bit17 to be "1".
            NextBitsButton.Visible = True
        Else
        End If

        ' Example: 32 - 27 = 5, so bit1 to bit5 are "0" and bit6 to Bit17 are "1".
        If cidr = 27 And bit1.Text = "0" And bit2.Text = "0" And bit3.Text = "0" And bit4.Text = "0" And bit5.Text = "0" And bit6.Text = "1" And bit7.Text = "1" And bit8.Text = "1" And bit9.Text = "1" And bit10.Text = "1" And bit11.Text = "1" And bit12.Text = "1" And bit13.Text = "1" And bit14.Text = "1" And bit15.Text = "1" And bit16.Text = "1" And Bit17.Text = "1" Then
            NextBitsButton.Visible = True
        Else
        End If

        If cidr = 26 And bit1.Text = "0" And bit2.Text = "0" And bit3.Text = "0" And bit4.Text = "0" And bit5.Text = "0" And bit6.Text = "0" And bit7.Text = "1" And bit8.Text = "1" And bit9.Text = "1" And bit10.Text = "1" And bit11.Text = "1" And bit12.Text = "1" And bit13.Text = "1" And bit14.Text = "1" And bit15.Text = "1" And bit16.Text = "1" And Bit17.Text = "1" Then
            ' /26 gives 6 zeros, bit1 to bit6, and 11 ones, bit7 to Bit17.
            NextBitsButton.Visible = True
        Else
        End If

        If cidr = 25 And bit1.Text = "0" And bit2.Text = "0" And bit3.Text = "0" And bit4.Text = "0" And bit5.Text = "0" And bit6.Text = "0" And bit7.Text = "0" And bit8.Text = "1" And bit9.Text = "1" And bit10.Text = "1" And bit11.Text = "1" And bit12.Text = "1" And bit13.Text = "1" And bit14.Text = "1" And bit15.Text = "1" And bit16.Text = "1" And Bit17.Text = "1" Then
            ' /25 needs 7 zeros, bit1 to bit7. An eighth "0" in bit8 fits the /24 pattern instead,
            ' so with cidr 25 it fails here.
            NextBitsButton.Visible = True
        Else
        End If

        If cidr = 24 And bit1.Text = "0" And bit2.Text = "0" And bit3.Text = "0" And bit4.Text = "0" And bit5.Text = "0" And bit6.Text = "0" And bit7.Text = "0" And bit8.Text = "0" And bit9.Text = "1" And bit10.Text = "1" And bit11.Text = "1" And bit12.Text = "1" And bit13.Text = "1" And bit14.Text = "1" And bit15.Text = "1" And bit16.Text = "1" And Bit17.Text = "1" Then
            ' /24 needs 8 zeros and 9 ones: bit1 to bit8 read "0" and bit9 to Bit17 read "1".
            NextBitsButton.Visible = True
        Else
        End If

        If cidr = 23 And bit1.Text = "0" And bit2.Text = "0" And bit3.Text = "0" And bit4.Text = "0" And bit5.Text = "0" And bit6.Text = "0" And bit7.Text = "0" And bit8.Text = "0" And bit9.Text = "0" And bit10.Text = "1" And bit11.Text = "1" And bit12.Text = "1" And bit13.Text = "1" And bit14.Text = "1" And bit15.Text = "1" And bit16.Text = "1" And Bit17.Text = "1" Then
            ' /23 moves the boundary one box to the right of /24. bit9 joins the zeros, which
            ' leaves 8 ones, bit10 to Bit17.
            NextBitsButton.Visible = True
        Else
        End If

        If cidr = 22 And bit1.Text = "0" And bit2.Text = "0" And bit3.Text = "0" And bit4.Text = "0" And bit5.Text = "0" And bit6.Text = "0" And bit7.Text = "0" And bit8.Text = "0" And bit9.Text = "0" And bit10.Text = "0" And bit11.Text = "1" And bit12.Text = "1" And bit13.Text = "1" And bit14.Text = "1" And bit15.Text = "1" And bit16.Text = "1" And Bit17.Text = "1" Then
            ' /22 gives 10 zeros, bit1 to bit10, and 7 ones, bit11 to Bit17.
            NextBitsButton.Visible = True
        Else
        End If

        If cidr = 21 And bit1.Text = "0" And bit2.Text = "0" And bit3.Text = "0" And bit4.Text = "0" And bit5.Text = "0" And bit6.Text = "0" And bit7.Text = "0" And bit8.Text = "0" And bit9.Text = "0" And bit10.Text = "0" And bit11.Text = "0" And bit12.Text = "1" And bit13.Text = "1" And bit14.Text = "1" And bit15.Text = "1" And bit16.Text = "1" And Bit17.Text = "1" Then
            ' /21 gives 11 zeros, bit1 to bit11, and 6 ones, bit12 to Bit17.
            NextBitsButton.Visible = True
        Else
        End If

        If cidr = 20 And bit1.Text = "0" And bit2.Text = "0" And bit3.Text = "0" And bit4.Text = "0" And bit5.Text = "0" And bit6.Text = "0" And bit7.Text = "0" And bit8.Text = "0" And bit9.Text = "0" And bit10.Text = "0" And bit11.Text = "0" And bit12.Text = "0" And bit13.Text = "1" And bit14.Text = "1" And bit15.Text = "1" And bit16.Text = "1" And Bit17.Text = "1" Then
            ' /20 gives 12 zeros, bit1 to bit12, and 5 ones, bit13 to Bit17.
            NextBitsButton.Visible = True
        Else
        End If

        If cidr = 19 And bit1.Text = "0" And bit2.Text = "0" And bit3.Text = "0" And bit4.Text = "0" And bit5.Text = "0" And bit6.Text = "0" And bit7.Text = "0" And bit8.Text = "0" And bit9.Text = "0" And bit10.Text = "0" And bit11.Text = "0" And bit12.Text = "0" And bit13.Text = "0" And bit14.Text = "1" And bit15.Text = "1" And bit16.Text = "1" And Bit17.Text = "1" Then
            ' /19 gives 13 zeros, bit1 to bit13, and 4 ones, bit14 to Bit17.
            NextBitsButton.Visible = True
        Else
        End If

        If cidr = 18 And bit1.Text = "0" And bit2.Text = "0" And bit3.Text = "0" And bit4.Text = "0" And bit5.Text = "0" And bit6.Text = "0" And bit7.Text = "0" And bit8.Text = "0" And bit9.Text = "0" And bit10.Text = "0" And bit11.Text = "0" And bit12.Text = "0" And bit13.Text = "0" And bit14.Text = "0" And bit15.Text = "1" And bit16.Text = "1" And Bit17.Text = "1" Then
            ' /18 gives 14 zeros, bit1 to bit14, so only bit15, bit16 and Bit17 read "1".
            NextBitsButton.Visible = True
        Else
        End If

        If cidr = 17 And bit1.Text = "0" And bit2.Text = "0" And bit3.Text = "0" And bit4.Text = "0" And bit5.Text = "0" And bit6.Text = "0" And bit7.Text = "0" And bit8.Text = "0" And bit9.Text = "0" And bit10.Text = "0" And bit11.Text = "0" And bit12.Text = "0" And bit13.Text = "0" And bit14.Text = "0" And bit15.Text = "0" And bit16.Text = "1" And Bit17.Text = "1" Then
            ' /17 gives 15 zeros, bit1 to bit15, so only bit16 and Bit17 read "1".
            NextBitsButton.Visible = True
        Else
        End If

        ' At /16 the sixteen host bits fill bit1 to bit16, which leaves Bit17 as the only "1".
        If cidr = 16 And bit1.Text = "0" And bit2.Text = "0" And bit3.Text = "0" And bit4.Text = "0" And bit5.Text = "0" And bit6.Text = "0" And bit7.Text = "0" And bit8.Text = "0" And bit9.Text = "0" And bit10.Text = "0" And bit11.Text = "0" And bit12.Text = "0" And bit13.Text = "0" And bit14.Text = "0" And bit15.Text = "0" And bit16.Text = "0" And Bit17.Text = "1" Then
            ' Making NextBitsButton visible is the only effect of a match. Nothing between these
            ' branches and the check below reads the bit boxes again.
            NextBitsButton.Visible = True
        Else
        End If


        ' Visibility Portion===============================================================================================================================
        If NextBitsButton.Visible = False Then
            ' The button's visibility is the pass/fail result of the branches above. This handler
            ' only ever shows the button and never hides it. Once a check has passed, every later
            ' click takes the locking branch below, whatever the bits hold.
            MessageBox.Show("Some of The Bits Were Incorrect")
            ' Nothing in this handler hides these help labels again, so after one failed check
            ' they stay shown.
            hostlabel1.Visible = True
            ' Eighteen hostlabel controls are shown, one more than there are bit boxes. Setting
            ' Visible on a label that is already shown changes nothing, so later failed clicks
            ' leave these labels as they are.
            hostlabel2.Visible = True
            hostlabel3.Visible = True
            hostlabel4.Visible = True
            hostlabel5.Visible = True
            hostlabel6.Visible = True
            hostlabel7.Visible = True
            hostlabel8.Visible = True
            hostlabel9.Visible = True
            hostlabel10.Visible = True
            hostlabel11.Visible = True
            hostlabel12.Visible = True
            hostlabel13.Visible = True
            hostlabel14.Visible = True
            hostlabel15.Visible = True
            hostlabel16.Visible = True
            hostlabel17.Visible = True
            hostlabel18.Visible = True
            ' solvebitButton is made visible only in this failure branch, and this handler never
            ' hides it again.
            solvebitButton.Visible = True

        Else
            ' Disabling the boxes locks the accepted answer so it cannot be changed after moving
            ' on to the next step.
            bit1.Enabled = False
            ' Enabled is set to False on each of the seventeen boxes, bit1 to Bit17. Nothing in
            ' this handler enables them again.
            bit2.Enabled = False
            bit3.Enabled = False
            bit4.Enabled = False
            bit5.Enabled = False
            bit6.Enabled = False
            bit7.Enabled = False
            bit8.Enabled = False
            bit9.Enabled = False
            bit10.Enabled = False
            bit11.Enabled = False
            bit12.Enabled = False
            bit13.Enabled = False
            bit14.Enabled = False
            bit15.Enabled = False
            bit16.Enabled = False
            ' Bit17 is locked along with the other boxes. Every branch requires it to read "1", so
            ' it is part of each accepted answer.
            Bit17.Enabled = False

            ' The bits were already compared above, so clearing the selections here does not
            ' change the result of this click.
            bit1.ClearSelected()
            ' After clearing, each box's Text reads neither "0" nor "1". The boxes are now
            ' disabled, so the learner cannot pick a value again and they stay blank.
            bit2.ClearSelected()
            bit3.ClearSelected()
            bit4.ClearSelected()
            bit5.ClearSelected()
            bit6.ClearSelected()
            bit6.ClearSelected()
            bit7.ClearSelected()
            bit8.ClearSelected()
            bit9.ClearSelected()
            bit10.ClearSelected()
            bit11.ClearSelected()
            bit12.ClearSelected()
            bit13.ClearSelected()
            bit14.ClearSelected()
            bit15.ClearSelected()
            bit16.ClearSelected()
            Bit17.ClearSelected()

        End If
    End Sub
End Class

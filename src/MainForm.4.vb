Partial Public Class MainForm
    Inherits Form 'Inheriting from the Form the MainForm

    ''' <summary>
    ''' Sets the starting state. The reset handler repeats these same values, so a change to the
    ''' start state belongs in both places.
    ''' </summary>
    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load 'Start of function for when the MainForm is displayed

        HostTextBox.Text = "" 'Initialize TextBox on the MainForm
        bit1.Text = "0" 'Initialize TextBox on the MainForm
        bit2.Text = "0" 'Initialize TextBox on the MainForm
        bit3.Text = "0" 'Initialize TextBox on the MainForm
        bit4.Text = "0" 'Initialize TextBox on the MainForm
        bit5.Text = "0" 'Initialize TextBox on the MainForm
        bit6.Text = "0" 'Initialize TextBox on the MainForm
        bit7.Text = "0" 'Initialize TextBox on the MainForm
        bit8.Text = "0" 'Initialize TextBox on the MainForm
        bit9.Text = "0" 'Initialize TextBox on the MainForm
        bit10.Text = "0" 'Initialize TextBox on the MainForm
        bit11.Text = "0" 'Initialize TextBox on the MainForm
        bit12.Text = "0" 'Initialize TextBox on the MainForm
        bit13.Text = "0" 'Initialize TextBox on the MainForm
        bit14.Text = "0" 'Initialize TextBox on the MainForm
        bit15.Text = "0" 'Initialize TextBox on the MainForm
        bit16.Text = "0" 'Initialize TextBox on the MainForm
        Bit17.Text = "0" 'Initialize TextBox on the MainForm
        octetintervalListBox.Text = "1" 'Initialize TextBox on the MainForm
        ' The answer labels stay hidden until a wrong answer at the matching step reveals them.
        subnetlabel1.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        subnetlabel2.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        subnetlabel3.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        subnetlabel4.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        subnetlabel5.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        subnetlabel6.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        subnetlabel7.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        subnetlabel8.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        subnetlabel9.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        subnetlabel10.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        subnetlabel11.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        subnetlabel12.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        subnetlabel13.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        subnetlabel14.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        subnetlabel15.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        subnetlabel16.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        subnetlabel17.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        subnetlabel18.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime

        cidrlabel1.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        cidrlabel2.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        cidrlabel3.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        cidrlabel4.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        cidrlabel5.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        cidrlabel6.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        cidrlabel7.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        cidrlabel8.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        cidrlabel9.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        cidrlabel10.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        cidrlabel11.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        cidrlabel12.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        cidrlabel13.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        cidrlabel14.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        cidrlabel15.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        cidrlabel16.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        cidrlabel17.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        cidrlabel18.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime

        hostlabel1.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        hostlabel2.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        hostlabel3.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        hostlabel4.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        hostlabel5.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        hostlabel6.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        hostlabel7.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        hostlabel8.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        hostlabel9.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        hostlabel10.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        hostlabel11.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        hostlabel12.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        hostlabel13.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        hostlabel14.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        hostlabel15.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        hostlabel16.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        hostlabel17.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        hostlabel18.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime

        intervallabel1.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        intervallabel2.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        intervallabel3.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        intervallabel4.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        intervallabel5.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        intervallabel6.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        intervallabel7.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        intervallabel8.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        intervallabel9.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        intervallabel10.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        intervallabel11.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        intervallabel12.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        intervallabel13.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        intervallabel14.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        intervallabel15.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        intervallabel16.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        intervallabel17.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
        intervallabel18.Visible = False 'Initialize Labels on the MainForm to be hidden on runtime
    End Sub 'End of function

    ''' <summary>
    ''' Opens the subnet mask step. Each later step opens the same way: a correct check reveals a
    ''' next button, and that button shows the following step.
    ''' </summary>
    Private Sub NextBitsButton_Click(sender As Object, e As EventArgs) Handles NextBitsButton.Click 'Start of event handler when the NextBitsButton is clicked
        SubnetMaskLabel.Visible = True 'Sets the Label to be displayed
        SubnetTextBox.Visible = True 'Sets the TextBox to be displayed
        checksubnetbutton.Visible = True 'Sets the Button to be displayed
    End Sub 'End of event handler

    ''' <summary>
    ''' Checks the typed mask against the prefix derived from the host count. The text must match
    ''' exactly, so spaces or leading zeros fail. The mask has cidr leading one bits. For /20, the
    ''' third octet holds 20 - 16 = 4 of them, and 128 + 64 + 32 + 16 = 240, giving 255.255.240.0.
    ''' </summary>
    Private Sub checksubnetbutton_Click(sender As Object, e As EventArgs) Handles checksubnetbutton.Click 'Start of event handler when the checksubnetbutton is clicked

        'This block of code verify if the user entered the correct subnetmask, based on the cidr he calculated
        If cidr = 30 And SubnetTextBox.Text = "255.255.255.252" Then 'This case is for where the cidr is 30
            ' Revealing this button is the pass flag that the check below reads.
            NextsubnetButton.Visible = True
        End If
        If cidr = 29 And SubnetTextBox.Text = "255.255.255.248" Then 'This case is for where the cidr is 29
            NextsubnetButton.Visible = True
        End If
        If cidr = 28 And SubnetTextBox.Text = "255.255.255.240" Then 'This case is for where the cidr is 28
            NextsubnetButton.Visible = True
        End If
        If cidr = 27 And SubnetTextBox.Text = "255.255.255.224" Then 'This case is for where the cidr is 27
            NextsubnetButton.Visible = True
        End If
        If cidr = 26 And SubnetTextBox.Text = "255.255.255.192" Then 'This case is for where the cidr is 26
            NextsubnetButton.Visible = True
        End If
        If cidr = 25 And SubnetTextBox.Text = "255.255.255.128" Then 'This case is for where the cidr is 25
            NextsubnetButton.Visible = True
        End If
        If cidr = 24 And SubnetTextBox.Text = "255.255.255.0" Then 'This case is for where the cidr is 24
            NextsubnetButton.Visible = True
        End If
        If cidr = 23 And SubnetTextBox.Text = "255.255.254.0" Then 'This case is for where the cidr is 23
            NextsubnetButton.Visible = True
        End If
        If cidr = 22 And SubnetTextBox.Text = "255.255.252.0" Then 'This case is for where the cidr is 22
            NextsubnetButton.Visible = True
        End If
        If cidr = 21 And SubnetTextBox.Text = "255.255.248.0" Then 'This case is for where the cidr is 21
            NextsubnetButton.Visible = True
        End If
        If cidr = 20 And SubnetTextBox.Text = "255.255.240.0" Then 'This case is for where the cidr is 20
            NextsubnetButton.Visible = True
        End If
        If cidr = 19 And SubnetTextBox.Text = "255.255.224.0" Then 'This case is for where the cidr is 19
            NextsubnetButton.Visible = True
        End If
        If cidr = 18 And SubnetTextBox.Text = "255.255.192.0" Then 'This case is for where the cidr is 18
            NextsubnetButton.Visible = True
        End If
        If cidr = 17 And SubnetTextBox.Text = "255.255.128.0" Then 'This case is for where the cidr is 17
            NextsubnetButton.Visible = True
        End If
        If cidr = 16 And SubnetTextBox.Text = "255.255.0.0" Then 'This case is for where the cidr is 16
            NextsubnetButton.Visible = True
        End If

        ' At most one case above can match, since cidr holds one value. The button stays hidden
        ' when none did, which includes cidr 0 and cidr 15.
        If NextsubnetButton.Visible = False Then 'This is where the program is notified if the user put the wrong subnet mask
            MessageBox.Show("The subnet you enter is incorrect") 'warns the user
            subnetlabel1.Visible = True 'The labels are made visible to reveal the answers
            subnetlabel2.Visible = True 'The labels are made visible to reveal the answers
            subnetlabel3.Visible = True 'The labels are made visible to reveal the answers
            subnetlabel4.Visible = True 'The labels are made visible to reveal the answers
            subnetlabel5.Visible = True 'The labels are made visible to reveal the answers
            subnetlabel6.Visible = True 'The labels are made visible to reveal the answers
            subnetlabel7.Visible = True 'The labels are made visible to reveal the answers
            subnetlabel8.Visible = True 'The labels are made visible to reveal the answers
            subnetlabel9.Visible = True 'The labels are made visible to reveal the answers
            subnetlabel10.Visible = True 'The labels are made visible to reveal the answers
            subnetlabel11.Visible = True 'The labels are made visible to reveal the answers
            subnetlabel12.Visible = True 'The labels are made visible to reveal the answers
            subnetlabel13.Visible = True 'The labels are made visible to reveal the answers
            subnetlabel14.Visible = True 'The labels are made visible to reveal the answers
            subnetlabel15.Visible = True 'The labels are made visible to reveal the answers
            subnetlabel16.Visible = True 'The labels are made visible to reveal the answers
            subnetlabel17.Visible = True 'The labels are made visible to reveal the answers
            subnetlabel18.Visible = True 'The labels are made visible to reveal the answers

        Else
            ' Locking the box after a correct answer keeps the checked mask from changing once the
            ' next step is open.
            SubnetTextBox.Enabled = False 'This is where the program disables the textbox
        End If
    End Sub
    'End of event handler

    Private Sub NextsubnetButton_Click(sender As Object, e As EventArgs) Handles NextsubnetButton.Click 'Start of event handler when the NextsubnetButton button is clicked
        ' Shows the prefix step. cidr was already fixed by the host count, so this step checks the
        ' same value in slash form.
        cidrcheckbutton.Visible = True 'Sets the CheckButton to be displayed
        cidrlabel.Visible = True 'Sets the Label to be displayed
        cidrTextBox.Visible = True 'Sets the TextBox to be displayed
    End Sub 'End of event handler

    ''' <summary>
    ''' Checks the typed prefix against cidr. The entry must include the leading slash, so "30" on
    ''' its own fails.
    ''' </summary>
    Private Sub cidrcheckbutton_Click(sender As Object, e As EventArgs) Handles cidrcheckbutton.Click 'Start of event handler when the cidrcheckbutton button is clicked

        'This block of code verify if the user entered the correct CIDR, based on the subnetmask he calculated

        If cidr = 30 And cidrTextBox.Text = "/30" Then 'This case is for where the cidr is 30
            ' Revealing this button is the pass flag that the check below reads.
            cidrnextbutton.Visible = True
        End If
        If cidr = 29 And cidrTextBox.Text = "/29" Then 'This case is for where the cidr is 29
            cidrnextbutton.Visible = True
        End If
        If cidr = 28 And cidrTextBox.Text = "/28" Then 'This case is for where the cidr is 28
            cidrnextbutton.Visible = True
        End If
        If cidr = 27 And cidrTextBox.Text = "/27" Then 'This case is for where the cidr is 27
            cidrnextbutton.Visible = True
        End If
        If cidr = 26 And cidrTextBox.Text = "/26" Then 'This case is for where the cidr is 26
            cidrnextbutton.Visible = True
        End If
        If cidr = 25 And cidrTextBox.Text = "/25" Then 'This case is for where the cidr is 25
            cidrnextbutton.Visible = True
        End If
        If cidr = 24 And cidrTextBox.Text = "/24" Then 'This case is for where the cidr is 24
            cidrnextbutton.Visible = True
        End If
        If cidr = 23 And cidrTextBox.Text = "/23" Then 'This case is for where the cidr is 23
            cidrnextbutton.Visible = True
        End If
        If cidr = 22 And cidrTextBox.Text = "/22" Then 'This case is for where the cidr is 22
            cidrnextbutton.Visible = True
        End If
        If cidr = 21 And cidrTextBox.Text = "/21" Then 'This case is for where the cidr is 21
            cidrnextbutton.Visible = True
        End If
        If cidr = 20 And cidrTextBox.Text = "/20" Then 'This case is for where the cidr is 20
            cidrnextbutton.Visible = True
        End If
        If cidr = 19 And cidrTextBox.Text = "/19" Then 'This case is for where the cidr is 19
            cidrnextbutton.Visible = True
        End If
        If cidr = 18 And cidrTextBox.Text = "/18" Then 'This case is for where the cidr is 18
            cidrnextbutton.Visible = True
        End If
        If cidr = 17 And cidrTextBox.Text = "/17" Then 'This case is for where the cidr is 17
            cidrnextbutton.Visible = True
        End If
        If cidr = 16 And cidrTextBox.Text = "/16" Then 'This case is for where the cidr is 16
            cidrnextbutton.Visible = True
        End If

        ' As with the mask check, the button stays hidden only when no case matched, and that is
        ' what marks the answer wrong.
        If cidrnextbutton.Visible = False Then 'This is where the program is notified if the user put the wrong CIDR
            MessageBox.Show("This CIDR Is Incorrect") 'warns the user
            cidrlabel1.Visible = True 'The labels are made visible to reveal the answers
            cidrlabel2.Visible = True 'The labels are made visible to reveal the answers
            cidrlabel3.Visible = True 'The labels are made visible to reveal the answers
            cidrlabel4.Visible = True 'The labels are made visible to reveal the answers
            cidrlabel5.Visible = True 'The labels are made visible to reveal the answers
            cidrlabel6.Visible = True 'The labels are made visible to reveal the answers
            cidrlabel7.Visible = True 'The labels are made visible to reveal the answers
            cidrlabel8.Visible = True 'The labels are made visible to reveal the answers
            cidrlabel9.Visible = True 'The labels are made visible to reveal the answers
            cidrlabel10.Visible = True 'The labels are made visible to reveal the answers
            cidrlabel11.Visible = True 'The labels are made visible to reveal the answers
            cidrlabel12.Visible = True 'The labels are made visible to reveal the answers
            cidrlabel13.Visible = True 'The labels are made visible to reveal the answers
            cidrlabel14.Visible = True 'The labels are made visible to reveal the answers
            cidrlabel15.Visible = True 'The labels are made visible to reveal the answers
            cidrlabel16.Visible = True 'The labels are made visible to reveal the answers
            cidrlabel17.Visible = True 'The labels are made visible to reveal the answers
            cidrlabel18.Visible = True 'The labels are made visible to reveal the answers
        Else
            ' Locks the checked prefix once the interval step can be opened.
            cidrTextBox.Enabled = False 'This is where the program disables the textbox
        End If
    End Sub 'End of event handler

    Private Sub resetButton1_Click(sender As Object, e As EventArgs) Handles resetButton1.Click 'Start of event handler when the Reboot program is clicked
        'this block of code reset the value of cidr which is used for the calculations to be done.
        cidr = 0

        'This block of code hide all the components of the program to go back to the original state after total calculation is done
        NextBitsButton.Visible = False
        ' Each check handler uses the visibility of its next button as its pass flag. These must
        ' be hidden here, or the next round would pass any answer at that step.
        NextsubnetButton.Visible = False
        checksubnetbutton.Visible = False
        SubnetMaskLabel.Visible = False
        SubnetTextBox.Visible = False
        cidrcheckbutton.Visible = False
        cidrlabel.Visible = False
        cidrnextbutton.Visible = False
        cidrTextBox.Visible = False
        ClassBRadioButton.Visible = False
        ClassCRadioButton.Visible = False
        ' Unchecking both class buttons makes the next round start without a class choice.
        ClassBRadioButton.Checked = False
        ClassCRadioButton.Checked = False
        IntervalCheckButton.Visible = False
        octetLabel.Visible = False
        IntervalTextBox.Visible = False
        IntervalLabel.Visible = False
        octetintervalListBox.Visible = False
        IntervalnextButton.Visible = False
        octetcheckButton.Visible = False
        octetnextButton.Visible = False
        CheckBitbutton.Visible = False

        'This block of code clear all the components
        IntervalTextBox.Text = ""
        ' "1" is never a correct octet for any prefix, since the answers are 2, 3 or 4. The octet
        ' check fails until the learner changes it.
        octetintervalListBox.Text = "1"
        SubnetTextBox.Text = ""
        cidrTextBox.Text = ""
        ' Emptying the box fires HostTextBox_TextChanged when it held text. That sets cidr from a
        ' host of 0 and unchecks both class buttons.
        HostTextBox.Text = ""
        bit1.Text = "0"
        bit2.Text = "0"
        bit3.Text = "0"
        bit4.Text = "0"
        bit5.Text = "0"
        bit6.Text = "0"
        bit7.Text = "0"
        bit8.Text = "0"
        bit9.Text = "0"
        bit10.Text = "0"
        bit11.Text = "0"
        bit12.Text = "0"
        bit13.Text = "0"
        bit14.Text = "0"
        bit15.Text = "0"
        bit16.Text = "0"
        Bit17.Text = "0"

        'This block of code clear all answers
        subnetlabel1.Visible = False
        subnetlabel2.Visible = False
        subnetlabel3.Visible = False
        subnetlabel4.Visible = False
        subnetlabel5.Visible = False
        subnetlabel6.Visible = False
        subnetlabel7.Visible = False
        subnetlabel8.Visible = False
        subnetlabel9.Visible = False
        subnetlabel10.Visible = False
        subnetlabel11.Visible = False
        subnetlabel12.Visible = False
        subnetlabel13.Visible = False
        subnetlabel14.Visible = False
        subnetlabel15.Visible = False
        subnetlabel16.Visible = False
        subnetlabel17.Visible = False
        subnetlabel18.Visible = False

        cidrlabel1.Visible = False
        cidrlabel2.Visible = False
        cidrlabel3.Visible = False
        cidrlabel4.Visible = False
        cidrlabel5.Visible = False
        cidrlabel6.Visible = False
        cidrlabel7.Visible = False
        cidrlabel8.Visible = False
        cidrlabel9.Visible = False
        cidrlabel10.Visible = False
        cidrlabel11.Visible = False
        cidrlabel12.Visible = False
        cidrlabel13.Visible = False
        cidrlabel14.Visible = False
        cidrlabel15.Visible = False
        cidrlabel16.Visible = False
        cidrlabel17.Visible = False
        cidrlabel18.Visible = False

        hostlabel1.Visible = False
        hostlabel2.Visible = False
        hostlabel3.Visible = False
        hostlabel4.Visible = False
        hostlabel5.Visible = False
        hostlabel6.Visible = False
        hostlabel7.Visible = False
        hostlabel8.Visible = False
        hostlabel9.Visible = False
        hostlabel10.Visible = False
        hostlabel11.Visible = False
        hostlabel12.Visible = False
        hostlabel13.Visible = False
        hostlabel14.Visible = False
        hostlabel15.Visible = False
        hostlabel16.Visible = False
        hostlabel17.Visible = False
        hostlabel18.Visible = False

        intervallabel1.Visible = False
        intervallabel2.Visible = False
        intervallabel3.Visible = False
        intervallabel4.Visible = False
        intervallabel5.Visible = False
        intervallabel6.Visible = False
        intervallabel7.Visible = False
        intervallabel8.Visible = False
        intervallabel9.Visible = False
        intervallabel10.Visible = False
        intervallabel11.Visible = False
        intervallabel12.Visible = False
        intervallabel13.Visible = False
        intervallabel14.Visible = False
        intervallabel15.Visible = False
        intervallabel16.Visible = False
        intervallabel17.Visible = False
        intervallabel18.Visible = False

        lastusable1TextBox.Visible = False
        lastusable2TextBox.Visible = False
        lastusable3TextBox.Visible = False
        lastusable4Textbox.Visible = False
        lastusablelabel.Visible = False

        lastusablecheckButton.Visible = False
        FinishButton.Visible = False


        'This block of code enables back all the components from the MainForm
        bit1.Enabled = True
        bit2.Enabled = True
        bit3.Enabled = True
        bit4.Enabled = True
        bit5.Enabled = True
        bit6.Enabled = True
        bit7.Enabled = True
        bit8.Enabled = True
        bit9.Enabled = True
        bit10.Enabled = True
        bit11.Enabled = True
        bit12.Enabled = True
        bit13.Enabled = True
        bit14.Enabled = True
        bit15.Enabled = True
        bit16.Enabled = True
        Bit17.Enabled = True
        SubnetTextBox.Enabled = True
        cidrTextBox.Enabled = True
        ClassBRadioButton.Enabled = True
        ClassCRadioButton.Enabled = True
        IntervalTextBox.Enabled = True
        octetintervalListBox.Enabled = True
        lastusable1TextBox.Enabled = True
        lastusable2TextBox.Enabled = True
        lastusable3TextBox.Enabled = True
        lastusable4Textbox.Enabled = True
        HostTextBox.Enabled = True

        'This block of code clear the components that contains the answers
        lastusable1TextBox.Text = ""
        lastusable2TextBox.Text = ""
        lastusable3TextBox.Text = ""
        lastusable4Textbox.Text = ""

        'This block of code hide the final answers
        finish_LastUseable.Visible = False
        finish_CIDR.Visible = False
        finish_Subnet.Visible = False
        finish_FirstUseable.Visible = False

        finishcidrlabel.Visible = False
        finishfirstusablelabel.Visible = False
        finishlastuseablelabel.Visible = False
        finishsubnetlabel.Visible = False

        subnet0Label.Visible = False
        solvebitButton.Visible = False
    End Sub 'End of event handler

    ''' <summary>
    ''' Recomputes cidr on every change of the text, so the prefix follows the current entry until a
    ''' class choice disables the box.
    ''' </summary>
    Private Sub HostTextBox_TextChanged(sender As Object, e As EventArgs) Handles HostTextBox.TextChanged 'Start of event handler when the input is change in the hosttextbox

        ' TryParse leaves host at 0 when the text is empty or not a whole number, which falls into
        ' the first range below and gives /30. A count too large for an Integer is held as the
        ' largest one, so both classes refuse it.
        If Not Integer.TryParse(HostTextBox.Text, host) AndAlso IsNumeric(HostTextBox.Text) Then host = Integer.MaxValue 'This is where the first step begins
        'this block of code calculates what is the cidr based on the integer the value of host had been parsed into.
        If host >= 0 And host <= 2 Then
            cidr = 30
        End If
        If host > 2 And host <= 6 Then
            cidr = 29
        End If
        If host > 6 And host <= 14 Then
            cidr = 28
        End If
        If host > 14 And host <= 30 Then
            cidr = 27
        End If
        If host > 30 And host <= 62 Then
            cidr = 26
        End If
        If host > 62 And host <= 126 Then
            cidr = 25
        End If
        If host > 126 And host <= 254 Then
            cidr = 24
        End If
        If host > 254 And host <= 510 Then
            cidr = 23
        End If
        If host > 510 And host <= 1022 Then
            cidr = 22
        End If
        If host > 1022 And host <= 2046 Then
            cidr = 21
        End If
        If host > 2046 And host <= 4094 Then
            cidr = 20
        End If
        If host > 4094 And host <= 8190 Then
            cidr = 19
        End If
        If host > 8190 And host <= 16382 Then
            cidr = 18
        End If
        If host > 16382 And host <= 32766 Then
            cidr = 17
        End If
        If host > 32766 And host <= 65534 Then
            cidr = 16
        End If
        ' No check handler has a case for /15, so with this value every answer check fails. Both
        ' class buttons also refuse a count this large.
        If host > 65534 Then
            cidr = 15
        End If

        ' Changing the host count clears any class choice, so the class must be picked again for
        ' the new count.
        ClassBRadioButton.Checked = False 'set the change on input to cancel the check selection
        ClassCRadioButton.Checked = False 'set the change on input to cancel the check selection
    End Sub 'End of event handler

    ''' <summary>
    ''' Locks the host count and both class choices before validating, so the count cannot change
    ''' once it has been tested against the class limit.
    ''' </summary>
    Private Sub ClassBRadioButton_Click(sender As Object, e As EventArgs) Handles ClassBRadioButton.Click 'Start of event handler when the ClassB type is clicked
        ClassBRadioButton.Enabled = False 'sets the ClassB type to be disabled but checked
        ClassCRadioButton.Enabled = False 'sets the ClassC type to be disabled
        HostTextBox.Enabled = False 'sets the HostTextBox to be disabled

        ' 65534 = 2^16 - 2, the most hosts with the 16 host bits of a /16. That is the shortest
        ' prefix the checks cover.
        If host > 65534 Then 'if the user input is greater that the maximum authorized
            MessageBox.Show("This number of host exceeds the maximum allowed by a class B") 'warns the user
            ClassBRadioButton.Checked = False 'cancel his choice
            ClassBRadioButton.Enabled = True 'enable to allow input
            ClassCRadioButton.Enabled = True 'enable to allow input
        Else
            CheckBitbutton.Visible = True 'sets the next button to be displayed
        End If
        ' This runs after both branches, so ClassB ends disabled even after the over-limit branch
        ' re-enabled it. HostTextBox also stays disabled on that path, so a different count needs
        ' the reset.
        ClassBRadioButton.Enabled = False 'disable to limit the user to change his input
    End Sub 'End of event handler

    Private Sub ClassCRadioButton_Click(sender As Object, e As EventArgs) Handles ClassCRadioButton.Click 'Start of event handler when the ClassC type is clicked
        ClassCRadioButton.Enabled = False 'sets the ClassC type to be disabled but checked
        ClassBRadioButton.Enabled = False 'sets the ClassB type to be disabled
        HostTextBox.Enabled = False 'sets the HostTextBox to be disabled

        ' 254 = 2^8 - 2, the most hosts in a /24. Every count up to it maps to /24 through /30.
        If host > 254 Then 'if the user input is greater that the maximum authorized
            MessageBox.Show("This number of host exceeds the maximum allowed by a class C") 'warns the user
            ' HostTextBox stays disabled on this path too, so entering a smaller count goes
            ' through the reset.
            ClassCRadioButton.Checked = False 'cancel his choice
            ClassBRadioButton.Enabled = True 'enable to allow input
            ClassCRadioButton.Enabled = True 'enable to allow input
        Else
            CheckBitbutton.Visible = True 'sets the next button to be displayed
        End If
    End Sub 'End of event handler

    Private Sub cidrnextbutton_Click(sender As Object, e As EventArgs) Handles cidrnextbutton.Click 'Start of event handler when the next CIDR is clicked
        ' Shows the interval step, which is checked against the same cidr.
        IntervalCheckButton.Visible = True 'Sets the CheckButton to be displayed
        IntervalTextBox.Visible = True 'Sets the TextBox to be displayed
        IntervalLabel.Visible = True 'Sets the Label to be displayed
    End Sub 'End of event handler

    ''' <summary>
    ''' The interval is the block size in the octet where the mask ends: 256 minus that mask octet.
    ''' For /27 the last octet is 224, so 256 - 224 = 32. For /24 and /16 the mask octet is 255,
    ''' giving 1.
    ''' </summary>
    Private Sub IntervalCheckButton_Click(sender As Object, e As EventArgs) Handles IntervalCheckButton.Click 'Start of event handler when the IntervalCheckButton is clicked
        If cidr = 30 And IntervalTextBox.Text = "4" Then 'This case is for where the cidr is 30
            ' Revealing this button is the pass flag that the check below reads.
            IntervalnextButton.Visible = True
        End If
        If cidr = 29 And IntervalTextBox.Text = "8" Then 'This case is for where the cidr is 29
            IntervalnextButton.Visible = True
        End If
        If cidr = 28 And IntervalTextBox.Text = "16" Then 'This case is for where the cidr is 28
            IntervalnextButton.Visible = True
        End If
        If cidr = 27 And IntervalTextBox.Text = "32" Then 'This case is for where the cidr is 27
            IntervalnextButton.Visible = True
        End If
        If cidr = 26 And IntervalTextBox.Text = "64" Then 'This case is for where the cidr is 26
            IntervalnextButton.Visible = True
        End If
        If cidr = 25 And IntervalTextBox.Text = "128" Then 'This case is for where the cidr is 25
            IntervalnextButton.Visible = True
        End If
        If cidr = 24 And IntervalTextBox.Text = "1" Then 'This case is for where the cidr is 24
            IntervalnextButton.Visible = True
        End If
        If cidr = 23 And IntervalTextBox.Text = "2" Then 'This case is for where the cidr is 23
            IntervalnextButton.Visible = True
        End If
        If cidr = 22 And IntervalTextBox.Text = "4" Then 'This case is for where the cidr is 22
            IntervalnextButton.Visible = True
        End If
        If cidr = 21 And IntervalTextBox.Text = "8" Then 'This case is for where the cidr is 21
            IntervalnextButton.Visible = True
        End If
        If cidr = 20 And IntervalTextBox.Text = "16" Then 'This case is for where the cidr is 20
            IntervalnextButton.Visible = True
        End If
        If cidr = 19 And IntervalTextBox.Text = "32" Then 'This case is for where the cidr is 19
            IntervalnextButton.Visible = True
        End If
        If cidr = 18 And IntervalTextBox.Text = "64" Then 'This case is for where the cidr is 18
            IntervalnextButton.Visible = True
        End If
        If cidr = 17 And IntervalTextBox.Text = "128" Then 'This case is for where the cidr is 17
            IntervalnextButton.Visible = True
        End If
        If cidr = 16 And IntervalTextBox.Text = "1" Then 'This case is for where the cidr is 16
            IntervalnextButton.Visible = True
        End If
        ' The same pass flag as the other checks: a hidden next button means no case matched.
        If IntervalnextButton.Visible = False Then 'This is where the program is notified if the user put the wrong answer
            MessageBox.Show("This interval amount is incorrect") 'warns the user
            intervallabel1.Visible = True 'The labels are made visible to reveal the answers
            intervallabel2.Visible = True 'The labels are made visible to reveal the answers
            intervallabel3.Visible = True 'The labels are made visible to reveal the answers
            intervallabel4.Visible = True 'The labels are made visible to reveal the answers
            intervallabel5.Visible = True 'The labels are made visible to reveal the answers
            intervallabel6.Visible = True 'The labels are made visible to reveal the answers
            intervallabel7.Visible = True 'The labels are made visible to reveal the answers
            intervallabel8.Visible = True 'The labels are made visible to reveal the answers
            intervallabel9.Visible = True 'The labels are made visible to reveal the answers
            intervallabel10.Visible = True 'The labels are made visible to reveal the answers
            intervallabel11.Visible = True 'The labels are made visible to reveal the answers
            intervallabel12.Visible = True 'The labels are made visible to reveal the answers
            intervallabel13.Visible = True 'The labels are made visible to reveal the answers
            intervallabel14.Visible = True 'The labels are made visible to reveal the answers
            intervallabel15.Visible = True 'The labels are made visible to reveal the answers
            intervallabel16.Visible = True 'The labels are made visible to reveal the answers
            intervallabel17.Visible = True 'The labels are made visible to reveal the answers
            intervallabel18.Visible = True 'The labels are made visible to reveal the answers
        Else
            ' Locks the checked interval once the octet step can be opened.
            IntervalTextBox.Enabled = False 'This is where the program disables the textbox
        End If
    End Sub 'End of event handler

    Private Sub IntervalnextButton_Click(sender As Object, e As EventArgs) Handles IntervalnextButton.Click 'Start of event handler when the IntervalnextButton is clicked
        ' Shows the octet step. The box keeps the value set at load or reset until the learner
        ' changes it.
        octetintervalListBox.Visible = True 'Sets the ListBox to be displayed
        octetLabel.Visible = True 'Sets the Label to be displayed
        octetcheckButton.Visible = True 'Sets the CheckButton to be displayed
    End Sub 'End of event handler

    ''' <summary>
    ''' The answer is the octet in which the interval from the previous step applies, that is, where
    ''' the mask's last one bit falls. It is the fourth for /25 to /30, the third for /17 to /24,
    ''' and the second for /16.
    ''' </summary>
    Private Sub octetcheckButton_Click(sender As Object, e As EventArgs) Handles octetcheckButton.Click 'Start of event handler when the octetcheckButton is clicked

        If cidr = 30 And octetintervalListBox.Text = "4" Then 'This case is for where the cidr is 30
            ' Revealing this button is the pass flag that the check below reads.
            octetnextButton.Visible = True
        End If
        If cidr = 29 And octetintervalListBox.Text = "4" Then 'This case is for where the cidr is 29
            octetnextButton.Visible = True
        End If
        If cidr = 28 And octetintervalListBox.Text = "4" Then 'This case is for where the cidr is 28
            octetnextButton.Visible = True
        End If
        If cidr = 27 And octetintervalListBox.Text = "4" Then 'This case is for where the cidr is 27
            octetnextButton.Visible = True
        End If
        If cidr = 26 And octetintervalListBox.Text = "4" Then 'This case is for where the cidr is 26
            octetnextButton.Visible = True
        End If
        If cidr = 25 And octetintervalListBox.Text = "4" Then 'This case is for where the cidr is 25
            octetnextButton.Visible = True
        End If
        If cidr = 24 And octetintervalListBox.Text = "3" Then 'This case is for where the cidr is 24
            octetnextButton.Visible = True
        End If
        If cidr = 23 And octetintervalListBox.Text = "3" Then 'This case is for where the cidr is 23
            octetnextButton.Visible = True
        End If
        If cidr = 22 And octetintervalListBox.Text = "3" Then 'This case is for where the cidr is 22
            octetnextButton.Visible = True
        End If
        If cidr = 21 And octetintervalListBox.Text = "3" Then 'This case is for where the cidr is 21
            octetnextButton.Visible = True
        End If
        If cidr = 20 And octetintervalListBox.Text = "3" Then 'This case is for where the cidr is 20
            octetnextButton.Visible = True
        End If
        If cidr = 19 And octetintervalListBox.Text = "3" Then 'This case is for where the cidr is 19
            octetnextButton.Visible = True
        End If
        If cidr = 18 And octetintervalListBox.Text = "3" Then 'This case is for where the cidr is 18
            octetnextButton.Visible = True
        End If
        If cidr = 17 And octetintervalListBox.Text = "3" Then 'This case is for where the cidr is 17
            octetnextButton.Visible = True
        End If
        If cidr = 16 And octetintervalListBox.Text = "2" Then 'This case is for where the cidr is 16
            octetnextButton.Visible = True
        End If

        ' A wrong octet only shows the message. No answer labels are revealed for this step.
        If octetnextButton.Visible = False Then 'This is where the program is notified if the user put the wrong answer
            MessageBox.Show("The octet selected is incorrect.") 'warns the user
        Else
            ' Locks the checked octet once the last usable host step can be opened.
            octetintervalListBox.Enabled = False 'This is where the program clears the selection and disables the box
            octetintervalListBox.ClearSelected()
        End If
    End Sub 'End of event handler


    Private Sub octetnextButton_Click(sender As Object, e As EventArgs) Handles octetnextButton.Click 'Start of event handler when the octetnextButton is clicked
        'This block of code shows the components to solve for the last usable host
        lastusable1TextBox.Visible = True
        lastusable2TextBox.Visible = True
        lastusable3TextBox.Visible = True
        lastusable4Textbox.Visible = True
        lastusablelabel.Visible = True

        lastusablecheckButton.Visible = True
    End Sub 'End of event handler

End Class

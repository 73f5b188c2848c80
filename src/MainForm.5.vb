' Checks a typed last usable host address against the chosen address class and prefix length, then
' shows a summary of the subnet. lastusablecheckButton_Click counts how many rules the four octet
' boxes satisfy. When the count is right, it reveals FinishButton and locks the boxes.
' FinishButton_Click then fills the finish labels with the accepted address, the first usable
' address for the class, and the contents of cidrTextBox and SubnetTextBox. The finish step
' depends on the check running first, because only the check makes FinishButton visible.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub lastusablecheckButton_Click(sender As Object, e As EventArgs) Handles lastusablecheckButton.Click

        ' found counts matched rules. The first two rules test the network part, one per class,
        ' and the rest test the host part, so an answer is accepted only with one network match
        ' plus one host match.
        Dim found As Integer = 0
        Dim ip As Boolean

        ' Class C network rule: the first three octets must be 192.168.0, so the class C host
        ' rules below only need to look at the fourth octet.
        ip = ClassCRadioButton.Checked And lastusable1TextBox.Text = "192" And lastusable2TextBox.Text = "168" And lastusable3TextBox.Text = "0"

        If ip = True Then
            found = found + 1                                                                                                           'all of the possibilities for last usable
        End If

        ' Class B network rule fixes only the first two octets, because the third octet depends on
        ' the prefix and each class B host rule checks it.
        ip = ClassBRadioButton.Checked And lastusable1TextBox.Text = "172" And lastusable2TextBox.Text = "16"

        If ip = True Then
            found = found + 1
        End If

        ' Class C host rules: the last usable fourth octet is 2^(32 - cidr) - 2, e.g. /27 gives
        ' 2^5 - 2 = 30 and /24 gives 254. Each rule names a different cidr, so at most one of them
        ' matches at a time.
        ip = ClassCRadioButton.Checked And cidr = 30 And lastusable4Textbox.Text = "2"

        If ip = True Then
            found = found + 1
        End If

        ip = ClassCRadioButton.Checked And cidr = 29 And lastusable4Textbox.Text = "6"

        If ip = True Then
            found = found + 1
        End If

        ip = ClassCRadioButton.Checked And cidr = 28 And lastusable4Textbox.Text = "14"

        If ip = True Then
            found = found + 1
        End If

        ip = ClassCRadioButton.Checked And cidr = 27 And lastusable4Textbox.Text = "30"

        If ip = True Then
            found = found + 1
        End If

        ip = ClassCRadioButton.Checked And cidr = 26 And lastusable4Textbox.Text = "62"

        If ip = True Then
            found = found + 1
        End If

        ip = ClassCRadioButton.Checked And cidr = 25 And lastusable4Textbox.Text = "126"

        If ip = True Then
            found = found + 1
        End If

        ip = ClassCRadioButton.Checked And cidr = 24 And lastusable4Textbox.Text = "254"

        If ip = True Then
            found = found + 1
        End If

        ' Class B rules for /24 to /30 keep the third octet at 0 and use the same fourth-octet
        ' values as the class C rules.
        ip = ClassBRadioButton.Checked And cidr = 30 And lastusable3TextBox.Text = "0" And lastusable4Textbox.Text = "2"

        If ip = True Then
            found = found + 1
        End If

        ip = ClassBRadioButton.Checked And cidr = 29 And lastusable3TextBox.Text = "0" And lastusable4Textbox.Text = "6"

        If ip = True Then
            found = found + 1
        End If

        ip = ClassBRadioButton.Checked And cidr = 28 And lastusable3TextBox.Text = "0" And lastusable4Textbox.Text = "14"

        If ip = True Then
            found = found + 1
        End If

        ip = ClassBRadioButton.Checked And cidr = 27 And lastusable3TextBox.Text = "0" And lastusable4Textbox.Text = "30"

        If ip = True Then
            found = found + 1
        End If

        ip = ClassBRadioButton.Checked And cidr = 26 And lastusable3TextBox.Text = "0" And lastusable4Textbox.Text = "62"

        If ip = True Then
            found = found + 1
        End If

        ip = ClassBRadioButton.Checked And cidr = 25 And lastusable3TextBox.Text = "0" And lastusable4Textbox.Text = "126"

        If ip = True Then
            found = found + 1
        End If

        ip = ClassBRadioButton.Checked And cidr = 24 And lastusable3TextBox.Text = "0" And lastusable4Textbox.Text = "254"

        If ip = True Then
            found = found + 1
        End If

        ' From /23 down to /16 the host part reaches into the third octet, which becomes 2^(24 -
        ' cidr) - 1 while the fourth stays 254, e.g. /20 gives 2^4 - 1 = 15, so the expected
        ' answer is 172.16.15.254.
        ip = ClassBRadioButton.Checked And cidr = 23 And lastusable3TextBox.Text = "1" And lastusable4Textbox.Text = "254"

        If ip = True Then
            found = found + 1
        End If

        ip = ClassBRadioButton.Checked And cidr = 22 And lastusable3TextBox.Text = "3" And lastusable4Textbox.Text = "254"

        If ip = True Then
            found = found + 1
        End If

        ip = ClassBRadioButton.Checked And cidr = 21 And lastusable3TextBox.Text = "7" And lastusable4Textbox.Text = "254"

        If ip = True Then
            found = found + 1
        End If

        ip = ClassBRadioButton.Checked And cidr = 20 And lastusable3TextBox.Text = "15" And lastusable4Textbox.Text = "254"

        If ip = True Then
            found = found + 1
        End If

        ip = ClassBRadioButton.Checked And cidr = 19 And lastusable3TextBox.Text = "31" And lastusable4Textbox.Text = "254"

        If ip = True Then
            found = found + 1
        End If

        ip = ClassBRadioButton.Checked And cidr = 18 And lastusable3TextBox.Text = "63" And lastusable4Textbox.Text = "254"

        If ip = True Then
            found = found + 1
        End If

        ip = ClassBRadioButton.Checked And cidr = 17 And lastusable3TextBox.Text = "127" And lastusable4Textbox.Text = "254"

        If ip = True Then
            found = found + 1
        End If

        ip = ClassBRadioButton.Checked And cidr = 16 And lastusable3TextBox.Text = "255" And lastusable4Textbox.Text = "254"

        If ip = True Then
            found = found + 1
        End If

        ' Fields are compared as exact text, so entries like "02" or " 2" never match. A correct
        ' class B /22 answer matches the class B network rule and the class B /22 host rule, which
        ' gives found = 2.
        ip = found = 2

        If ip = True Then
            FinishButton.Visible = True
        Else
            MessageBox.Show("The IP address you have entered is incorrect")         'showing whether the user in right or wrong!
        End If

        ' The boxes are disabled once FinishButton is shown, so an accepted answer can no longer
        ' be edited before the summary is built from it.
        ip = FinishButton.Visible

        If ip = True Then                                                                                     'making the box unaccessible
            lastusable1TextBox.Enabled = False
            lastusable2TextBox.Enabled = False
            lastusable3TextBox.Enabled = False
            lastusable4Textbox.Enabled = False
        End If

    End Sub

    Private Sub FinishButton_Click(sender As Object, e As EventArgs) Handles FinishButton.Click

        ' The first usable address is fixed per class as the base address plus one. Any state
        ' other than class B being checked falls through to the class C address.
        If ClassBRadioButton.Checked = True Then
            finish_FirstUseable.Text = "172.16.0.1"
        Else
            finish_FirstUseable.Text = "192.168.0.1"
        End If

        finish_CIDR.Text = cidrTextBox.Text
        finish_Subnet.Text = SubnetTextBox.Text
        finish_LastUseable.Text = lastusable1TextBox.Text & "." & lastusable2TextBox.Text & "." & lastusable3TextBox.Text & "." & lastusable4Textbox.Text


        finish_FirstUseable.Visible = True                                                      ' exporting all the data to the end label
        finish_LastUseable.Visible = True
        finish_CIDR.Visible = True
        finish_Subnet.Visible = True
        finishcidrlabel.Visible = True
        finishfirstusablelabel.Visible = True
        finishlastuseablelabel.Visible = True
        finishsubnetlabel.Visible = True
        subnet0Label.Visible = True


    End Sub

End Class

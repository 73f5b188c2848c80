Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cidrlabel18 = New System.Windows.Forms.Label()
        Me.cidrlabel17 = New System.Windows.Forms.Label()
        Me.cidrlabel16 = New System.Windows.Forms.Label()
        Me.cidrlabel15 = New System.Windows.Forms.Label()
        Me.cidrlabel14 = New System.Windows.Forms.Label()
        Me.cidrlabel13 = New System.Windows.Forms.Label()
        Me.cidrlabel12 = New System.Windows.Forms.Label()
        Me.cidrlabel11 = New System.Windows.Forms.Label()
        Me.cidrlabel10 = New System.Windows.Forms.Label()
        Me.cidrlabel9 = New System.Windows.Forms.Label()
        Me.cidrlabel8 = New System.Windows.Forms.Label()
        Me.cidrlabel7 = New System.Windows.Forms.Label()
        Me.cidrlabel6 = New System.Windows.Forms.Label()
        Me.cidrlabel5 = New System.Windows.Forms.Label()
        Me.cidrlabel3 = New System.Windows.Forms.Label()
        Me.cidrlabel4 = New System.Windows.Forms.Label()
        Me.cidrlabel2 = New System.Windows.Forms.Label()
        Me.subnetlabel18 = New System.Windows.Forms.Label()
        Me.subnetlabel17 = New System.Windows.Forms.Label()
        Me.subnetlabel16 = New System.Windows.Forms.Label()
        Me.subnetlabel15 = New System.Windows.Forms.Label()
        Me.subnetlabel14 = New System.Windows.Forms.Label()
        Me.subnetlabel13 = New System.Windows.Forms.Label()
        Me.subnetlabel12 = New System.Windows.Forms.Label()
        Me.subnetlabel11 = New System.Windows.Forms.Label()
        Me.subnetlabel3 = New System.Windows.Forms.Label()
        Me.subnetlabel4 = New System.Windows.Forms.Label()
        Me.subnetlabel5 = New System.Windows.Forms.Label()
        Me.subnetlabel6 = New System.Windows.Forms.Label()
        Me.subnetlabel7 = New System.Windows.Forms.Label()
        Me.subnetlabel8 = New System.Windows.Forms.Label()
        Me.subnetlabel9 = New System.Windows.Forms.Label()
        Me.subnetlabel10 = New System.Windows.Forms.Label()
        Me.hostlabel18 = New System.Windows.Forms.Label()
        Me.hostlabel17 = New System.Windows.Forms.Label()
        Me.hostlabel16 = New System.Windows.Forms.Label()
        Me.hostlabel15 = New System.Windows.Forms.Label()
        Me.hostlabel14 = New System.Windows.Forms.Label()
        Me.hostlabel13 = New System.Windows.Forms.Label()
        Me.hostlabel12 = New System.Windows.Forms.Label()
        Me.hostlabel11 = New System.Windows.Forms.Label()
        Me.hostlabel10 = New System.Windows.Forms.Label()
        Me.hostlabel9 = New System.Windows.Forms.Label()
        Me.hostlabel8 = New System.Windows.Forms.Label()
        Me.hostlabel7 = New System.Windows.Forms.Label()
        Me.hostlabel6 = New System.Windows.Forms.Label()
        Me.hostlabel5 = New System.Windows.Forms.Label()
        Me.hostlabel4 = New System.Windows.Forms.Label()
        Me.hostlabel3 = New System.Windows.Forms.Label()
        Me.hostlabel2 = New System.Windows.Forms.Label()
        Me.subnetlabel1 = New System.Windows.Forms.Label()
        Me.Bit17 = New System.Windows.Forms.ListBox()
        Me.bit16 = New System.Windows.Forms.ListBox()
        Me.bit15 = New System.Windows.Forms.ListBox()
        Me.bit14 = New System.Windows.Forms.ListBox()
        Me.bit13 = New System.Windows.Forms.ListBox()
        Me.bit12 = New System.Windows.Forms.ListBox()
        Me.bit11 = New System.Windows.Forms.ListBox()
        Me.bit10 = New System.Windows.Forms.ListBox()
        Me.bit9 = New System.Windows.Forms.ListBox()
        Me.bit8 = New System.Windows.Forms.ListBox()
        Me.bit7 = New System.Windows.Forms.ListBox()
        Me.bit6 = New System.Windows.Forms.ListBox()
        Me.bit5 = New System.Windows.Forms.ListBox()
        Me.bit4 = New System.Windows.Forms.ListBox()
        Me.bit3 = New System.Windows.Forms.ListBox()
        Me.bit2 = New System.Windows.Forms.ListBox()
        Me.bit1 = New System.Windows.Forms.ListBox()
        Me.hostlabel1 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.cidrlabel1 = New System.Windows.Forms.Label()
        Me.subnetlabel2 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.HostTextBox = New System.Windows.Forms.TextBox()
        Me.CheckBitbutton = New System.Windows.Forms.Button()
        Me.NextBitsButton = New System.Windows.Forms.Button()
        Me.SubnetTextBox = New System.Windows.Forms.TextBox()
        Me.SubnetMaskLabel = New System.Windows.Forms.Label()
        Me.checksubnetbutton = New System.Windows.Forms.Button()
        Me.NextsubnetButton = New System.Windows.Forms.Button()
        Me.cidrlabel = New System.Windows.Forms.Label()
        Me.ClassBRadioButton = New System.Windows.Forms.RadioButton()
        Me.ClassCRadioButton = New System.Windows.Forms.RadioButton()
        Me.cidrTextBox = New System.Windows.Forms.TextBox()
        Me.cidrcheckbutton = New System.Windows.Forms.Button()
        Me.cidrnextbutton = New System.Windows.Forms.Button()
        Me.resetButton1 = New System.Windows.Forms.Button()
        Me.IntervalLabel = New System.Windows.Forms.Label()
        Me.IntervalTextBox = New System.Windows.Forms.TextBox()
        Me.IntervalCheckButton = New System.Windows.Forms.Button()
        Me.IntervalnextButton = New System.Windows.Forms.Button()
        Me.octetLabel = New System.Windows.Forms.Label()
        Me.octetcheckButton = New System.Windows.Forms.Button()
        Me.octetnextButton = New System.Windows.Forms.Button()
        Me.octetintervalListBox = New System.Windows.Forms.ListBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.intervallabel11 = New System.Windows.Forms.Label()
        Me.intervallabel12 = New System.Windows.Forms.Label()
        Me.intervallabel13 = New System.Windows.Forms.Label()
        Me.intervallabel14 = New System.Windows.Forms.Label()
        Me.intervallabel15 = New System.Windows.Forms.Label()
        Me.intervallabel16 = New System.Windows.Forms.Label()
        Me.intervallabel17 = New System.Windows.Forms.Label()
        Me.intervallabel18 = New System.Windows.Forms.Label()
        Me.intervallabel3 = New System.Windows.Forms.Label()
        Me.intervallabel4 = New System.Windows.Forms.Label()
        Me.intervallabel5 = New System.Windows.Forms.Label()
        Me.intervallabel6 = New System.Windows.Forms.Label()
        Me.intervallabel7 = New System.Windows.Forms.Label()
        Me.intervallabel8 = New System.Windows.Forms.Label()
        Me.intervallabel9 = New System.Windows.Forms.Label()
        Me.intervallabel10 = New System.Windows.Forms.Label()
        Me.intervallabel2 = New System.Windows.Forms.Label()
        Me.intervallabel1 = New System.Windows.Forms.Label()
        Me.lastusablelabel = New System.Windows.Forms.Label()
        Me.lastusable1TextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lastusable2TextBox = New System.Windows.Forms.TextBox()
        Me.lastusable3TextBox = New System.Windows.Forms.TextBox()
        Me.lastusable4Textbox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lastusablecheckButton = New System.Windows.Forms.Button()
        Me.FinishButton = New System.Windows.Forms.Button()
        Me.finishsubnetlabel = New System.Windows.Forms.Label()
        Me.finishcidrlabel = New System.Windows.Forms.Label()
        Me.finishlastuseablelabel = New System.Windows.Forms.Label()
        Me.finishfirstusablelabel = New System.Windows.Forms.Label()
        Me.finish_FirstUseable = New System.Windows.Forms.Label()
        Me.finish_LastUseable = New System.Windows.Forms.Label()
        Me.finish_Subnet = New System.Windows.Forms.Label()
        Me.finish_CIDR = New System.Windows.Forms.Label()
        Me.subnet0Label = New System.Windows.Forms.Label()
        Me.solvebitButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cidrlabel18
        '
        Me.cidrlabel18.AutoSize = True
        Me.cidrlabel18.Location = New System.Drawing.Point(884, 71)
        Me.cidrlabel18.Name = "cidrlabel18"
        Me.cidrlabel18.Size = New System.Drawing.Size(24, 13)
        Me.cidrlabel18.TabIndex = 0
        Me.cidrlabel18.Text = "/32"
        '
        'cidrlabel17
        '
        Me.cidrlabel17.AutoSize = True
        Me.cidrlabel17.Location = New System.Drawing.Point(838, 71)
        Me.cidrlabel17.Name = "cidrlabel17"
        Me.cidrlabel17.Size = New System.Drawing.Size(24, 13)
        Me.cidrlabel17.TabIndex = 1
        Me.cidrlabel17.Text = "/31"
        '
        'cidrlabel16
        '
        Me.cidrlabel16.AutoSize = True
        Me.cidrlabel16.Location = New System.Drawing.Point(792, 71)
        Me.cidrlabel16.Name = "cidrlabel16"
        Me.cidrlabel16.Size = New System.Drawing.Size(24, 13)
        Me.cidrlabel16.TabIndex = 2
        Me.cidrlabel16.Text = "/30"
        '
        'cidrlabel15
        '
        Me.cidrlabel15.AutoSize = True
        Me.cidrlabel15.Location = New System.Drawing.Point(746, 71)
        Me.cidrlabel15.Name = "cidrlabel15"
        Me.cidrlabel15.Size = New System.Drawing.Size(24, 13)
        Me.cidrlabel15.TabIndex = 3
        Me.cidrlabel15.Text = "/29"
        '
        'cidrlabel14
        '
        Me.cidrlabel14.AutoSize = True
        Me.cidrlabel14.Location = New System.Drawing.Point(700, 71)
        Me.cidrlabel14.Name = "cidrlabel14"
        Me.cidrlabel14.Size = New System.Drawing.Size(24, 13)
        Me.cidrlabel14.TabIndex = 4
        Me.cidrlabel14.Text = "/28"
        '
        'cidrlabel13
        '
        Me.cidrlabel13.AutoSize = True
        Me.cidrlabel13.Location = New System.Drawing.Point(654, 71)
        Me.cidrlabel13.Name = "cidrlabel13"
        Me.cidrlabel13.Size = New System.Drawing.Size(24, 13)
        Me.cidrlabel13.TabIndex = 5
        Me.cidrlabel13.Text = "/27"
        '
        'cidrlabel12
        '
        Me.cidrlabel12.AutoSize = True
        Me.cidrlabel12.Location = New System.Drawing.Point(608, 71)
        Me.cidrlabel12.Name = "cidrlabel12"
        Me.cidrlabel12.Size = New System.Drawing.Size(24, 13)
        Me.cidrlabel12.TabIndex = 6
        Me.cidrlabel12.Text = "/26"
        '
        'cidrlabel11
        '
        Me.cidrlabel11.AutoSize = True
        Me.cidrlabel11.Location = New System.Drawing.Point(562, 71)
        Me.cidrlabel11.Name = "cidrlabel11"
        Me.cidrlabel11.Size = New System.Drawing.Size(24, 13)
        Me.cidrlabel11.TabIndex = 7
        Me.cidrlabel11.Text = "/25"
        '
        'cidrlabel10
        '
        Me.cidrlabel10.AutoSize = True
        Me.cidrlabel10.Location = New System.Drawing.Point(501, 71)
        Me.cidrlabel10.Name = "cidrlabel10"
        Me.cidrlabel10.Size = New System.Drawing.Size(24, 13)
        Me.cidrlabel10.TabIndex = 8
        Me.cidrlabel10.Text = "/24"
        '
        'cidrlabel9
        '
        Me.cidrlabel9.AutoSize = True
        Me.cidrlabel9.Location = New System.Drawing.Point(455, 71)
        Me.cidrlabel9.Name = "cidrlabel9"
        Me.cidrlabel9.Size = New System.Drawing.Size(24, 13)
        Me.cidrlabel9.TabIndex = 9
        Me.cidrlabel9.Text = "/23"
        '
        'cidrlabel8
        '
        Me.cidrlabel8.AutoSize = True
        Me.cidrlabel8.Location = New System.Drawing.Point(409, 71)
        Me.cidrlabel8.Name = "cidrlabel8"
        Me.cidrlabel8.Size = New System.Drawing.Size(24, 13)
        Me.cidrlabel8.TabIndex = 10
        Me.cidrlabel8.Text = "/22"
        '
        'cidrlabel7
        '
        Me.cidrlabel7.AutoSize = True
        Me.cidrlabel7.Location = New System.Drawing.Point(363, 71)
        Me.cidrlabel7.Name = "cidrlabel7"
        Me.cidrlabel7.Size = New System.Drawing.Size(24, 13)
        Me.cidrlabel7.TabIndex = 11
        Me.cidrlabel7.Text = "/21"
        '
        'cidrlabel6
        '
        Me.cidrlabel6.AutoSize = True
        Me.cidrlabel6.Location = New System.Drawing.Point(317, 71)
        Me.cidrlabel6.Name = "cidrlabel6"
        Me.cidrlabel6.Size = New System.Drawing.Size(24, 13)
        Me.cidrlabel6.TabIndex = 12
        Me.cidrlabel6.Text = "/20"
        '
        'cidrlabel5
        '
        Me.cidrlabel5.AutoSize = True
        Me.cidrlabel5.Location = New System.Drawing.Point(271, 71)
        Me.cidrlabel5.Name = "cidrlabel5"
        Me.cidrlabel5.Size = New System.Drawing.Size(24, 13)
        Me.cidrlabel5.TabIndex = 13
        Me.cidrlabel5.Text = "/19"
        '
        'cidrlabel3
        '
        Me.cidrlabel3.AutoSize = True
        Me.cidrlabel3.Location = New System.Drawing.Point(179, 71)
        Me.cidrlabel3.Name = "cidrlabel3"
        Me.cidrlabel3.Size = New System.Drawing.Size(24, 13)
        Me.cidrlabel3.TabIndex = 13
        Me.cidrlabel3.Text = "/17"
        '
        'cidrlabel4
        '
        Me.cidrlabel4.AutoSize = True
        Me.cidrlabel4.Location = New System.Drawing.Point(225, 71)
        Me.cidrlabel4.Name = "cidrlabel4"
        Me.cidrlabel4.Size = New System.Drawing.Size(24, 13)
        Me.cidrlabel4.TabIndex = 14
        Me.cidrlabel4.Text = "/18"
        '
        'cidrlabel2
        '
        Me.cidrlabel2.AutoSize = True
        Me.cidrlabel2.Location = New System.Drawing.Point(117, 72)
        Me.cidrlabel2.Name = "cidrlabel2"
        Me.cidrlabel2.Size = New System.Drawing.Size(24, 13)
        Me.cidrlabel2.TabIndex = 15
        Me.cidrlabel2.Text = "/16"
        '
        'subnetlabel18
        '
        Me.subnetlabel18.AutoSize = True
        Me.subnetlabel18.Location = New System.Drawing.Point(880, 89)
        Me.subnetlabel18.Name = "subnetlabel18"
        Me.subnetlabel18.Size = New System.Drawing.Size(28, 13)
        Me.subnetlabel18.TabIndex = 25
        Me.subnetlabel18.Text = ".255"
        '
        'subnetlabel17
        '
        Me.subnetlabel17.AutoSize = True
        Me.subnetlabel17.Location = New System.Drawing.Point(834, 89)
        Me.subnetlabel17.Name = "subnetlabel17"
        Me.subnetlabel17.Size = New System.Drawing.Size(28, 13)
        Me.subnetlabel17.TabIndex = 26
        Me.subnetlabel17.Text = ".254"
        '
        'subnetlabel16
        '
        Me.subnetlabel16.AutoSize = True
        Me.subnetlabel16.Location = New System.Drawing.Point(788, 89)
        Me.subnetlabel16.Name = "subnetlabel16"
        Me.subnetlabel16.Size = New System.Drawing.Size(28, 13)
        Me.subnetlabel16.TabIndex = 27
        Me.subnetlabel16.Text = ".252"
        '
        'subnetlabel15
        '
        Me.subnetlabel15.AutoSize = True
        Me.subnetlabel15.Location = New System.Drawing.Point(742, 89)
        Me.subnetlabel15.Name = "subnetlabel15"
        Me.subnetlabel15.Size = New System.Drawing.Size(28, 13)
        Me.subnetlabel15.TabIndex = 28
        Me.subnetlabel15.Text = ".248"
        '
        'subnetlabel14
        '
        Me.subnetlabel14.AutoSize = True
        Me.subnetlabel14.Location = New System.Drawing.Point(696, 89)
        Me.subnetlabel14.Name = "subnetlabel14"
        Me.subnetlabel14.Size = New System.Drawing.Size(28, 13)
        Me.subnetlabel14.TabIndex = 29
        Me.subnetlabel14.Text = ".240"
        '
        'subnetlabel13
        '
        Me.subnetlabel13.AutoSize = True
        Me.subnetlabel13.Location = New System.Drawing.Point(650, 89)
        Me.subnetlabel13.Name = "subnetlabel13"
        Me.subnetlabel13.Size = New System.Drawing.Size(28, 13)
        Me.subnetlabel13.TabIndex = 30
        Me.subnetlabel13.Text = ".224"
        '
        'subnetlabel12
        '
        Me.subnetlabel12.AutoSize = True
        Me.subnetlabel12.Location = New System.Drawing.Point(604, 89)
        Me.subnetlabel12.Name = "subnetlabel12"
        Me.subnetlabel12.Size = New System.Drawing.Size(28, 13)
        Me.subnetlabel12.TabIndex = 31
        Me.subnetlabel12.Text = ".192"
        '
        'subnetlabel11
        '
        Me.subnetlabel11.AutoSize = True
        Me.subnetlabel11.Location = New System.Drawing.Point(558, 89)
        Me.subnetlabel11.Name = "subnetlabel11"
        Me.subnetlabel11.Size = New System.Drawing.Size(28, 13)
        Me.subnetlabel11.TabIndex = 32
        Me.subnetlabel11.Text = ".128"
        '
        'subnetlabel3
        '
        Me.subnetlabel3.AutoSize = True
        Me.subnetlabel3.Location = New System.Drawing.Point(175, 89)
        Me.subnetlabel3.Name = "subnetlabel3"
        Me.subnetlabel3.Size = New System.Drawing.Size(28, 13)
        Me.subnetlabel3.TabIndex = 57
        Me.subnetlabel3.Text = ".128"
        '
        'subnetlabel4
        '
        Me.subnetlabel4.AutoSize = True
        Me.subnetlabel4.Location = New System.Drawing.Point(221, 89)
        Me.subnetlabel4.Name = "subnetlabel4"
        Me.subnetlabel4.Size = New System.Drawing.Size(28, 13)
        Me.subnetlabel4.TabIndex = 56
        Me.subnetlabel4.Text = ".192"
        '
        'subnetlabel5
        '
        Me.subnetlabel5.AutoSize = True
        Me.subnetlabel5.Location = New System.Drawing.Point(267, 89)
        Me.subnetlabel5.Name = "subnetlabel5"
        Me.subnetlabel5.Size = New System.Drawing.Size(28, 13)
        Me.subnetlabel5.TabIndex = 55
        Me.subnetlabel5.Text = ".224"
        '
        'subnetlabel6
        '
        Me.subnetlabel6.AutoSize = True
        Me.subnetlabel6.Location = New System.Drawing.Point(313, 89)
        Me.subnetlabel6.Name = "subnetlabel6"
        Me.subnetlabel6.Size = New System.Drawing.Size(28, 13)
        Me.subnetlabel6.TabIndex = 54
        Me.subnetlabel6.Text = ".240"
        '
        'subnetlabel7
        '
        Me.subnetlabel7.AutoSize = True
        Me.subnetlabel7.Location = New System.Drawing.Point(359, 89)
        Me.subnetlabel7.Name = "subnetlabel7"
        Me.subnetlabel7.Size = New System.Drawing.Size(28, 13)
        Me.subnetlabel7.TabIndex = 53
        Me.subnetlabel7.Text = ".248"
        '
        'subnetlabel8
        '
        Me.subnetlabel8.AutoSize = True
        Me.subnetlabel8.Location = New System.Drawing.Point(405, 89)
        Me.subnetlabel8.Name = "subnetlabel8"
        Me.subnetlabel8.Size = New System.Drawing.Size(28, 13)
        Me.subnetlabel8.TabIndex = 52
        Me.subnetlabel8.Text = ".252"
        '
        'subnetlabel9
        '
        Me.subnetlabel9.AutoSize = True
        Me.subnetlabel9.Location = New System.Drawing.Point(451, 89)
        Me.subnetlabel9.Name = "subnetlabel9"
        Me.subnetlabel9.Size = New System.Drawing.Size(28, 13)
        Me.subnetlabel9.TabIndex = 51
        Me.subnetlabel9.Text = ".254"
        '
        'subnetlabel10
        '
        Me.subnetlabel10.AutoSize = True
        Me.subnetlabel10.Location = New System.Drawing.Point(497, 89)
        Me.subnetlabel10.Name = "subnetlabel10"
        Me.subnetlabel10.Size = New System.Drawing.Size(28, 13)
        Me.subnetlabel10.TabIndex = 50
        Me.subnetlabel10.Text = ".255"
        '
        'hostlabel18
        '
        Me.hostlabel18.AutoSize = True
        Me.hostlabel18.Location = New System.Drawing.Point(896, 35)
        Me.hostlabel18.Name = "hostlabel18"
        Me.hostlabel18.Size = New System.Drawing.Size(13, 13)
        Me.hostlabel18.TabIndex = 76
        Me.hostlabel18.Text = "1"
        '
        'hostlabel17
        '
        Me.hostlabel17.AutoSize = True
        Me.hostlabel17.Location = New System.Drawing.Point(850, 35)
        Me.hostlabel17.Name = "hostlabel17"
        Me.hostlabel17.Size = New System.Drawing.Size(13, 13)
        Me.hostlabel17.TabIndex = 77
        Me.hostlabel17.Text = "2"
        '
        'hostlabel16
        '
        Me.hostlabel16.AutoSize = True
        Me.hostlabel16.Location = New System.Drawing.Point(804, 35)
        Me.hostlabel16.Name = "hostlabel16"
        Me.hostlabel16.Size = New System.Drawing.Size(13, 13)
        Me.hostlabel16.TabIndex = 78
        Me.hostlabel16.Text = "4"
        '
        'hostlabel15
        '
        Me.hostlabel15.AutoSize = True
        Me.hostlabel15.Location = New System.Drawing.Point(758, 35)
        Me.hostlabel15.Name = "hostlabel15"
        Me.hostlabel15.Size = New System.Drawing.Size(13, 13)
        Me.hostlabel15.TabIndex = 79
        Me.hostlabel15.Text = "8"
        '
        'hostlabel14
        '
        Me.hostlabel14.AutoSize = True
        Me.hostlabel14.Location = New System.Drawing.Point(706, 35)
        Me.hostlabel14.Name = "hostlabel14"
        Me.hostlabel14.Size = New System.Drawing.Size(19, 13)
        Me.hostlabel14.TabIndex = 80
        Me.hostlabel14.Text = "16"
        '
        'hostlabel13
        '
        Me.hostlabel13.AutoSize = True
        Me.hostlabel13.Location = New System.Drawing.Point(660, 35)
        Me.hostlabel13.Name = "hostlabel13"
        Me.hostlabel13.Size = New System.Drawing.Size(19, 13)
        Me.hostlabel13.TabIndex = 81
        Me.hostlabel13.Text = "32"
        '
        'hostlabel12
        '
        Me.hostlabel12.AutoSize = True
        Me.hostlabel12.Location = New System.Drawing.Point(614, 35)
        Me.hostlabel12.Name = "hostlabel12"
        Me.hostlabel12.Size = New System.Drawing.Size(19, 13)
        Me.hostlabel12.TabIndex = 82
        Me.hostlabel12.Text = "64"
        '
        'hostlabel11
        '
        Me.hostlabel11.AutoSize = True
        Me.hostlabel11.Location = New System.Drawing.Point(562, 35)
        Me.hostlabel11.Name = "hostlabel11"
        Me.hostlabel11.Size = New System.Drawing.Size(25, 13)
        Me.hostlabel11.TabIndex = 83
        Me.hostlabel11.Text = "128"
        '
        'hostlabel10
        '
        Me.hostlabel10.AutoSize = True
        Me.hostlabel10.Location = New System.Drawing.Point(501, 35)
        Me.hostlabel10.Name = "hostlabel10"
        Me.hostlabel10.Size = New System.Drawing.Size(25, 13)
        Me.hostlabel10.TabIndex = 84
        Me.hostlabel10.Text = "256"
        '
        'hostlabel9
        '
        Me.hostlabel9.AutoSize = True
        Me.hostlabel9.Location = New System.Drawing.Point(455, 35)
        Me.hostlabel9.Name = "hostlabel9"
        Me.hostlabel9.Size = New System.Drawing.Size(25, 13)
        Me.hostlabel9.TabIndex = 85
        Me.hostlabel9.Text = "512"
        '
        'hostlabel8
        '
        Me.hostlabel8.AutoSize = True
        Me.hostlabel8.Location = New System.Drawing.Point(403, 35)
        Me.hostlabel8.Name = "hostlabel8"
        Me.hostlabel8.Size = New System.Drawing.Size(31, 13)
        Me.hostlabel8.TabIndex = 86
        Me.hostlabel8.Text = "1024"
        '
        'hostlabel7
        '
        Me.hostlabel7.AutoSize = True
        Me.hostlabel7.Location = New System.Drawing.Point(357, 35)
        Me.hostlabel7.Name = "hostlabel7"
        Me.hostlabel7.Size = New System.Drawing.Size(31, 13)
        Me.hostlabel7.TabIndex = 87
        Me.hostlabel7.Text = "2048"
        '
        'hostlabel6
        '
        Me.hostlabel6.AutoSize = True
        Me.hostlabel6.Location = New System.Drawing.Point(311, 35)
        Me.hostlabel6.Name = "hostlabel6"
        Me.hostlabel6.Size = New System.Drawing.Size(31, 13)
        Me.hostlabel6.TabIndex = 88
        Me.hostlabel6.Text = "4096"
        '
        'hostlabel5
        '
        Me.hostlabel5.AutoSize = True
        Me.hostlabel5.Location = New System.Drawing.Point(265, 35)
        Me.hostlabel5.Name = "hostlabel5"
        Me.hostlabel5.Size = New System.Drawing.Size(31, 13)
        Me.hostlabel5.TabIndex = 89
        Me.hostlabel5.Text = "8192"
        '
        'hostlabel4
        '
        Me.hostlabel4.AutoSize = True
        Me.hostlabel4.Location = New System.Drawing.Point(213, 35)
        Me.hostlabel4.Name = "hostlabel4"
        Me.hostlabel4.Size = New System.Drawing.Size(37, 13)
        Me.hostlabel4.TabIndex = 90
        Me.hostlabel4.Text = "16384"
        '
        'hostlabel3
        '
        Me.hostlabel3.AutoSize = True
        Me.hostlabel3.Location = New System.Drawing.Point(167, 35)
        Me.hostlabel3.Name = "hostlabel3"
        Me.hostlabel3.Size = New System.Drawing.Size(37, 13)
        Me.hostlabel3.TabIndex = 91
        Me.hostlabel3.Text = "32768"
        '
        'hostlabel2
        '
        Me.hostlabel2.AutoSize = True
        Me.hostlabel2.Location = New System.Drawing.Point(105, 35)
        Me.hostlabel2.Name = "hostlabel2"
        Me.hostlabel2.Size = New System.Drawing.Size(37, 13)
        Me.hostlabel2.TabIndex = 92
        Me.hostlabel2.Text = "65536"
        '
        'subnetlabel1
        '
        Me.subnetlabel1.AutoSize = True
        Me.subnetlabel1.Location = New System.Drawing.Point(125, 88)
        Me.subnetlabel1.Name = "subnetlabel1"
        Me.subnetlabel1.Size = New System.Drawing.Size(16, 13)
        Me.subnetlabel1.TabIndex = 93
        Me.subnetlabel1.Text = ".0"
        '
        'Bit17
        '
        Me.Bit17.FormattingEnabled = True
        Me.Bit17.Items.AddRange(New Object() {"0", "1"})
        Me.Bit17.Location = New System.Drawing.Point(108, 51)
        Me.Bit17.Name = "Bit17"
        Me.Bit17.Size = New System.Drawing.Size(34, 17)
        Me.Bit17.TabIndex = 110
        '
        'bit16
        '
        Me.bit16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bit16.FormattingEnabled = True
        Me.bit16.Items.AddRange(New Object() {"0", "1"})
        Me.bit16.Location = New System.Drawing.Point(170, 51)
        Me.bit16.Name = "bit16"
        Me.bit16.Size = New System.Drawing.Size(34, 17)
        Me.bit16.TabIndex = 111
        '
        'bit15
        '
        Me.bit15.FormattingEnabled = True
        Me.bit15.Items.AddRange(New Object() {"0", "1"})
        Me.bit15.Location = New System.Drawing.Point(216, 51)
        Me.bit15.Name = "bit15"
        Me.bit15.Size = New System.Drawing.Size(34, 17)
        Me.bit15.TabIndex = 112
        '
        'bit14
        '
        Me.bit14.FormattingEnabled = True
        Me.bit14.Items.AddRange(New Object() {"0", "1"})
        Me.bit14.Location = New System.Drawing.Point(262, 51)
        Me.bit14.Name = "bit14"
        Me.bit14.Size = New System.Drawing.Size(34, 17)
        Me.bit14.TabIndex = 113
        '
        'bit13
        '
        Me.bit13.FormattingEnabled = True
        Me.bit13.Items.AddRange(New Object() {"0", "1"})
        Me.bit13.Location = New System.Drawing.Point(307, 51)
        Me.bit13.Name = "bit13"
        Me.bit13.Size = New System.Drawing.Size(34, 17)
        Me.bit13.TabIndex = 114
        '
        'bit12
        '
        Me.bit12.FormattingEnabled = True
        Me.bit12.Items.AddRange(New Object() {"0", "1"})
        Me.bit12.Location = New System.Drawing.Point(354, 51)
        Me.bit12.Name = "bit12"
        Me.bit12.Size = New System.Drawing.Size(34, 17)
        Me.bit12.TabIndex = 115
        '
        'bit11
        '
        Me.bit11.FormattingEnabled = True
        Me.bit11.Items.AddRange(New Object() {"0", "1"})
        Me.bit11.Location = New System.Drawing.Point(400, 51)
        Me.bit11.Name = "bit11"
        Me.bit11.Size = New System.Drawing.Size(34, 17)
        Me.bit11.TabIndex = 116
        '
        'bit10
        '
        Me.bit10.FormattingEnabled = True
        Me.bit10.Items.AddRange(New Object() {"0", "1"})
        Me.bit10.Location = New System.Drawing.Point(446, 51)
        Me.bit10.Name = "bit10"
        Me.bit10.Size = New System.Drawing.Size(34, 17)
        Me.bit10.TabIndex = 117
        '
        'bit9
        '
        Me.bit9.FormattingEnabled = True
        Me.bit9.Items.AddRange(New Object() {"0", "1"})
        Me.bit9.Location = New System.Drawing.Point(492, 51)
        Me.bit9.Name = "bit9"
        Me.bit9.Size = New System.Drawing.Size(34, 17)
        Me.bit9.TabIndex = 118
        '
        'bit8
        '
        Me.bit8.FormattingEnabled = True
        Me.bit8.Items.AddRange(New Object() {"0", "1"})
        Me.bit8.Location = New System.Drawing.Point(552, 51)
        Me.bit8.Name = "bit8"
        Me.bit8.Size = New System.Drawing.Size(34, 17)
        Me.bit8.TabIndex = 119
        '
        'bit7
        '
        Me.bit7.FormattingEnabled = True
        Me.bit7.Items.AddRange(New Object() {"0", "1"})
        Me.bit7.Location = New System.Drawing.Point(599, 51)
        Me.bit7.Name = "bit7"
        Me.bit7.Size = New System.Drawing.Size(34, 17)
        Me.bit7.TabIndex = 120
        '
        'bit6
        '
        Me.bit6.FormattingEnabled = True
        Me.bit6.Items.AddRange(New Object() {"0", "1"})
        Me.bit6.Location = New System.Drawing.Point(644, 51)
        Me.bit6.Name = "bit6"
        Me.bit6.Size = New System.Drawing.Size(34, 17)
        Me.bit6.TabIndex = 121
        '
        'bit5
        '
        Me.bit5.FormattingEnabled = True
        Me.bit5.Items.AddRange(New Object() {"0", "1"})
        Me.bit5.Location = New System.Drawing.Point(691, 51)
        Me.bit5.Name = "bit5"
        Me.bit5.Size = New System.Drawing.Size(34, 17)
        Me.bit5.TabIndex = 122
        '
        'bit4
        '
        Me.bit4.FormattingEnabled = True
        Me.bit4.Items.AddRange(New Object() {"0", "1"})
        Me.bit4.Location = New System.Drawing.Point(736, 51)
        Me.bit4.Name = "bit4"
        Me.bit4.Size = New System.Drawing.Size(34, 17)
        Me.bit4.TabIndex = 123
        '
        'bit3
        '
        Me.bit3.FormattingEnabled = True
        Me.bit3.Items.AddRange(New Object() {"0", "1"})
        Me.bit3.Location = New System.Drawing.Point(783, 51)
        Me.bit3.Name = "bit3"
        Me.bit3.Size = New System.Drawing.Size(34, 17)
        Me.bit3.TabIndex = 124
        '
        'bit2
        '
        Me.bit2.FormattingEnabled = True
        Me.bit2.Items.AddRange(New Object() {"0", "1"})
        Me.bit2.Location = New System.Drawing.Point(829, 51)
        Me.bit2.Name = "bit2"
        Me.bit2.Size = New System.Drawing.Size(34, 17)
        Me.bit2.TabIndex = 125
        '
        'bit1
        '
        Me.bit1.FormattingEnabled = True
        Me.bit1.Items.AddRange(New Object() {"0", "1"})
        Me.bit1.Location = New System.Drawing.Point(874, 51)
        Me.bit1.Name = "bit1"
        Me.bit1.Size = New System.Drawing.Size(34, 17)
        Me.bit1.TabIndex = 126
        '
        'hostlabel1
        '
        Me.hostlabel1.AutoSize = True
        Me.hostlabel1.Location = New System.Drawing.Point(12, 35)
        Me.hostlabel1.Name = "hostlabel1"
        Me.hostlabel1.Size = New System.Drawing.Size(72, 13)
        Me.hostlabel1.TabIndex = 127
        Me.hostlabel1.Text = "Multiples of 2:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(12, 55)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 13)
        Me.Label21.TabIndex = 128
        Me.Label21.Text = "Bits"
        '
        'cidrlabel1
        '
        Me.cidrlabel1.AutoSize = True
        Me.cidrlabel1.Location = New System.Drawing.Point(12, 72)
        Me.cidrlabel1.Name = "cidrlabel1"
        Me.cidrlabel1.Size = New System.Drawing.Size(33, 13)
        Me.cidrlabel1.TabIndex = 129
        Me.cidrlabel1.Text = "CIDR"
        '
        'subnetlabel2
        '
        Me.subnetlabel2.AutoSize = True
        Me.subnetlabel2.Location = New System.Drawing.Point(12, 89)
        Me.subnetlabel2.Name = "subnetlabel2"
        Me.subnetlabel2.Size = New System.Drawing.Size(67, 13)
        Me.subnetlabel2.TabIndex = 130
        Me.subnetlabel2.Text = "SubnetMask"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(43, 188)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(84, 13)
        Me.Label24.TabIndex = 131
        Me.Label24.Text = "Number of Host:"
        '
        'HostTextBox
        '
        Me.HostTextBox.Location = New System.Drawing.Point(128, 188)
        Me.HostTextBox.Name = "HostTextBox"
        Me.HostTextBox.Size = New System.Drawing.Size(100, 20)
        Me.HostTextBox.TabIndex = 132
        '
        'CheckBitbutton
        '
        Me.CheckBitbutton.Location = New System.Drawing.Point(925, 17)
        Me.CheckBitbutton.Name = "CheckBitbutton"
        Me.CheckBitbutton.Size = New System.Drawing.Size(54, 25)
        Me.CheckBitbutton.TabIndex = 133
        Me.CheckBitbutton.Text = "Check"
        Me.CheckBitbutton.UseVisualStyleBackColor = True
        Me.CheckBitbutton.Visible = False
        '
        'NextBitsButton
        '
        Me.NextBitsButton.Location = New System.Drawing.Point(925, 48)
        Me.NextBitsButton.Name = "NextBitsButton"
        Me.NextBitsButton.Size = New System.Drawing.Size(54, 25)
        Me.NextBitsButton.TabIndex = 134
        Me.NextBitsButton.Text = "Next"
        Me.NextBitsButton.UseVisualStyleBackColor = True
        Me.NextBitsButton.Visible = False
        '
        'SubnetTextBox
        '
        Me.SubnetTextBox.Location = New System.Drawing.Point(422, 134)
        Me.SubnetTextBox.Name = "SubnetTextBox"
        Me.SubnetTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SubnetTextBox.TabIndex = 135
        Me.SubnetTextBox.Visible = False
        '
        'SubnetMaskLabel
        '
        Me.SubnetMaskLabel.AutoSize = True
        Me.SubnetMaskLabel.Location = New System.Drawing.Point(335, 137)
        Me.SubnetMaskLabel.Name = "SubnetMaskLabel"
        Me.SubnetMaskLabel.Size = New System.Drawing.Size(73, 13)
        Me.SubnetMaskLabel.TabIndex = 136
        Me.SubnetMaskLabel.Text = "Subnet Mask:"
        Me.SubnetMaskLabel.Visible = False
        '
        'checksubnetbutton
        '
        Me.checksubnetbutton.Location = New System.Drawing.Point(534, 131)
        Me.checksubnetbutton.Name = "checksubnetbutton"
        Me.checksubnetbutton.Size = New System.Drawing.Size(54, 25)
        Me.checksubnetbutton.TabIndex = 137
        Me.checksubnetbutton.Text = "Check"
        Me.checksubnetbutton.UseVisualStyleBackColor = True
        Me.checksubnetbutton.Visible = False
        '
        'NextsubnetButton
        '
        Me.NextsubnetButton.Location = New System.Drawing.Point(594, 131)
        Me.NextsubnetButton.Name = "NextsubnetButton"
        Me.NextsubnetButton.Size = New System.Drawing.Size(54, 25)
        Me.NextsubnetButton.TabIndex = 138
        Me.NextsubnetButton.Text = "Next"
        Me.NextsubnetButton.UseVisualStyleBackColor = True
        Me.NextsubnetButton.Visible = False
        '
        'cidrlabel
        '
        Me.cidrlabel.AutoSize = True
        Me.cidrlabel.Location = New System.Drawing.Point(335, 184)
        Me.cidrlabel.Name = "cidrlabel"
        Me.cidrlabel.Size = New System.Drawing.Size(39, 26)
        Me.cidrlabel.TabIndex = 139
        Me.cidrlabel.Text = " CIDR:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " "
        Me.cidrlabel.Visible = False
        '
        'ClassBRadioButton
        '
        Me.ClassBRadioButton.AutoSize = True
        Me.ClassBRadioButton.Location = New System.Drawing.Point(46, 116)
        Me.ClassBRadioButton.Name = "ClassBRadioButton"
        Me.ClassBRadioButton.Size = New System.Drawing.Size(120, 17)
        Me.ClassBRadioButton.TabIndex = 140
        Me.ClassBRadioButton.TabStop = True
        Me.ClassBRadioButton.Text = "Class B   172.16.0.0"
        Me.ClassBRadioButton.UseVisualStyleBackColor = True
        Me.ClassBRadioButton.Visible = False
        '
        'ClassCRadioButton
        '
        Me.ClassCRadioButton.AutoSize = True
        Me.ClassCRadioButton.Location = New System.Drawing.Point(46, 139)
        Me.ClassCRadioButton.Name = "ClassCRadioButton"
        Me.ClassCRadioButton.Size = New System.Drawing.Size(123, 17)
        Me.ClassCRadioButton.TabIndex = 141
        Me.ClassCRadioButton.TabStop = True
        Me.ClassCRadioButton.Text = "Class C  192.168.0.0"
        Me.ClassCRadioButton.UseVisualStyleBackColor = True
        Me.ClassCRadioButton.Visible = False
        '
        'cidrTextBox
        '
        Me.cidrTextBox.Location = New System.Drawing.Point(422, 181)
        Me.cidrTextBox.Name = "cidrTextBox"
        Me.cidrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.cidrTextBox.TabIndex = 142
        Me.cidrTextBox.Visible = False
        '
        'cidrcheckbutton
        '
        Me.cidrcheckbutton.Location = New System.Drawing.Point(534, 181)
        Me.cidrcheckbutton.Name = "cidrcheckbutton"
        Me.cidrcheckbutton.Size = New System.Drawing.Size(54, 25)
        Me.cidrcheckbutton.TabIndex = 143
        Me.cidrcheckbutton.Text = "Check"
        Me.cidrcheckbutton.UseVisualStyleBackColor = True
        Me.cidrcheckbutton.Visible = False
        '
        'cidrnextbutton
        '
        Me.cidrnextbutton.Location = New System.Drawing.Point(594, 181)
        Me.cidrnextbutton.Name = "cidrnextbutton"
        Me.cidrnextbutton.Size = New System.Drawing.Size(54, 25)
        Me.cidrnextbutton.TabIndex = 144
        Me.cidrnextbutton.Text = "Next"
        Me.cidrnextbutton.UseVisualStyleBackColor = True
        Me.cidrnextbutton.Visible = False
        '
        'resetButton1
        '
        Me.resetButton1.Location = New System.Drawing.Point(46, 272)
        Me.resetButton1.Name = "resetButton1"
        Me.resetButton1.Size = New System.Drawing.Size(75, 23)
        Me.resetButton1.TabIndex = 145
        Me.resetButton1.Text = "Reset"
        Me.resetButton1.UseVisualStyleBackColor = True
        '
        'IntervalLabel
        '
        Me.IntervalLabel.AutoSize = True
        Me.IntervalLabel.Location = New System.Drawing.Point(335, 231)
        Me.IntervalLabel.Name = "IntervalLabel"
        Me.IntervalLabel.Size = New System.Drawing.Size(81, 13)
        Me.IntervalLabel.TabIndex = 146
        Me.IntervalLabel.Text = "Interval Amount"
        Me.IntervalLabel.Visible = False
        '
        'IntervalTextBox
        '
        Me.IntervalTextBox.Location = New System.Drawing.Point(422, 228)
        Me.IntervalTextBox.Name = "IntervalTextBox"
        Me.IntervalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IntervalTextBox.TabIndex = 147
        Me.IntervalTextBox.Visible = False
        '
        'IntervalCheckButton
        '
        Me.IntervalCheckButton.Location = New System.Drawing.Point(534, 225)
        Me.IntervalCheckButton.Name = "IntervalCheckButton"
        Me.IntervalCheckButton.Size = New System.Drawing.Size(54, 25)
        Me.IntervalCheckButton.TabIndex = 148
        Me.IntervalCheckButton.Text = "Check"
        Me.IntervalCheckButton.UseVisualStyleBackColor = True
        Me.IntervalCheckButton.Visible = False
        '
        'IntervalnextButton
        '
        Me.IntervalnextButton.Location = New System.Drawing.Point(594, 225)
        Me.IntervalnextButton.Name = "IntervalnextButton"
        Me.IntervalnextButton.Size = New System.Drawing.Size(54, 25)
        Me.IntervalnextButton.TabIndex = 149
        Me.IntervalnextButton.Text = "Next"
        Me.IntervalnextButton.UseVisualStyleBackColor = True
        Me.IntervalnextButton.Visible = False
        '
        'octetLabel
        '
        Me.octetLabel.AutoSize = True
        Me.octetLabel.Location = New System.Drawing.Point(335, 272)
        Me.octetLabel.Name = "octetLabel"
        Me.octetLabel.Size = New System.Drawing.Size(74, 13)
        Me.octetLabel.TabIndex = 150
        Me.octetLabel.Text = "Interval Octet:"
        Me.octetLabel.Visible = False
        '
        'octetcheckButton
        '
        Me.octetcheckButton.Location = New System.Drawing.Point(534, 266)
        Me.octetcheckButton.Name = "octetcheckButton"
        Me.octetcheckButton.Size = New System.Drawing.Size(54, 25)
        Me.octetcheckButton.TabIndex = 152
        Me.octetcheckButton.Text = "Check"
        Me.octetcheckButton.UseVisualStyleBackColor = True
        Me.octetcheckButton.Visible = False
        '
        'octetnextButton
        '
        Me.octetnextButton.Location = New System.Drawing.Point(594, 266)
        Me.octetnextButton.Name = "octetnextButton"
        Me.octetnextButton.Size = New System.Drawing.Size(54, 25)
        Me.octetnextButton.TabIndex = 153
        Me.octetnextButton.Text = "Next"
        Me.octetnextButton.UseVisualStyleBackColor = True
        Me.octetnextButton.Visible = False
        '
        'octetintervalListBox
        '
        Me.octetintervalListBox.FormattingEnabled = True
        Me.octetintervalListBox.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.octetintervalListBox.Location = New System.Drawing.Point(422, 272)
        Me.octetintervalListBox.Name = "octetintervalListBox"
        Me.octetintervalListBox.Size = New System.Drawing.Size(77, 17)
        Me.octetintervalListBox.TabIndex = 154
        Me.octetintervalListBox.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(529, 40)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(22, 31)
        Me.Label25.TabIndex = 155
        Me.Label25.Text = "."
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(145, 39)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(22, 31)
        Me.Label26.TabIndex = 156
        Me.Label26.Text = "."
        '
        'intervallabel11
        '
        Me.intervallabel11.AutoSize = True
        Me.intervallabel11.Location = New System.Drawing.Point(561, 17)
        Me.intervallabel11.Name = "intervallabel11"
        Me.intervallabel11.Size = New System.Drawing.Size(25, 13)
        Me.intervallabel11.TabIndex = 164
        Me.intervallabel11.Text = "128"
        '
        'intervallabel12
        '
        Me.intervallabel12.AutoSize = True
        Me.intervallabel12.Location = New System.Drawing.Point(613, 17)
        Me.intervallabel12.Name = "intervallabel12"
        Me.intervallabel12.Size = New System.Drawing.Size(19, 13)
        Me.intervallabel12.TabIndex = 163
        Me.intervallabel12.Text = "64"
        '
        'intervallabel13
        '
        Me.intervallabel13.AutoSize = True
        Me.intervallabel13.Location = New System.Drawing.Point(659, 17)
        Me.intervallabel13.Name = "intervallabel13"
        Me.intervallabel13.Size = New System.Drawing.Size(19, 13)
        Me.intervallabel13.TabIndex = 162
        Me.intervallabel13.Text = "32"
        '
        'intervallabel14
        '
        Me.intervallabel14.AutoSize = True
        Me.intervallabel14.Location = New System.Drawing.Point(705, 17)
        Me.intervallabel14.Name = "intervallabel14"
        Me.intervallabel14.Size = New System.Drawing.Size(19, 13)
        Me.intervallabel14.TabIndex = 161
        Me.intervallabel14.Text = "16"
        '
        'intervallabel15
        '
        Me.intervallabel15.AutoSize = True
        Me.intervallabel15.Location = New System.Drawing.Point(757, 17)
        Me.intervallabel15.Name = "intervallabel15"
        Me.intervallabel15.Size = New System.Drawing.Size(13, 13)
        Me.intervallabel15.TabIndex = 160
        Me.intervallabel15.Text = "8"
        '
        'intervallabel16
        '
        Me.intervallabel16.AutoSize = True
        Me.intervallabel16.Location = New System.Drawing.Point(803, 17)
        Me.intervallabel16.Name = "intervallabel16"
        Me.intervallabel16.Size = New System.Drawing.Size(13, 13)
        Me.intervallabel16.TabIndex = 159
        Me.intervallabel16.Text = "4"
        '
        'intervallabel17
        '
        Me.intervallabel17.AutoSize = True
        Me.intervallabel17.Location = New System.Drawing.Point(849, 17)
        Me.intervallabel17.Name = "intervallabel17"
        Me.intervallabel17.Size = New System.Drawing.Size(13, 13)
        Me.intervallabel17.TabIndex = 158
        Me.intervallabel17.Text = "2"
        '
        'intervallabel18
        '
        Me.intervallabel18.AutoSize = True
        Me.intervallabel18.Location = New System.Drawing.Point(895, 17)
        Me.intervallabel18.Name = "intervallabel18"
        Me.intervallabel18.Size = New System.Drawing.Size(13, 13)
        Me.intervallabel18.TabIndex = 157
        Me.intervallabel18.Text = "1"
        '
        'intervallabel3
        '
        Me.intervallabel3.AutoSize = True
        Me.intervallabel3.Location = New System.Drawing.Point(175, 17)
        Me.intervallabel3.Name = "intervallabel3"
        Me.intervallabel3.Size = New System.Drawing.Size(25, 13)
        Me.intervallabel3.TabIndex = 172
        Me.intervallabel3.Text = "128"
        '
        'intervallabel4
        '
        Me.intervallabel4.AutoSize = True
        Me.intervallabel4.Location = New System.Drawing.Point(227, 17)
        Me.intervallabel4.Name = "intervallabel4"
        Me.intervallabel4.Size = New System.Drawing.Size(19, 13)
        Me.intervallabel4.TabIndex = 171
        Me.intervallabel4.Text = "64"
        '
        'intervallabel5
        '
        Me.intervallabel5.AutoSize = True
        Me.intervallabel5.Location = New System.Drawing.Point(273, 17)
        Me.intervallabel5.Name = "intervallabel5"
        Me.intervallabel5.Size = New System.Drawing.Size(19, 13)
        Me.intervallabel5.TabIndex = 170
        Me.intervallabel5.Text = "32"
        '
        'intervallabel6
        '
        Me.intervallabel6.AutoSize = True
        Me.intervallabel6.Location = New System.Drawing.Point(319, 17)
        Me.intervallabel6.Name = "intervallabel6"
        Me.intervallabel6.Size = New System.Drawing.Size(19, 13)
        Me.intervallabel6.TabIndex = 169
        Me.intervallabel6.Text = "16"
        '
        'intervallabel7
        '
        Me.intervallabel7.AutoSize = True
        Me.intervallabel7.Location = New System.Drawing.Point(371, 17)
        Me.intervallabel7.Name = "intervallabel7"
        Me.intervallabel7.Size = New System.Drawing.Size(13, 13)
        Me.intervallabel7.TabIndex = 168
        Me.intervallabel7.Text = "8"
        '
        'intervallabel8
        '
        Me.intervallabel8.AutoSize = True
        Me.intervallabel8.Location = New System.Drawing.Point(417, 17)
        Me.intervallabel8.Name = "intervallabel8"
        Me.intervallabel8.Size = New System.Drawing.Size(13, 13)
        Me.intervallabel8.TabIndex = 167
        Me.intervallabel8.Text = "4"
        '
        'intervallabel9
        '
        Me.intervallabel9.AutoSize = True
        Me.intervallabel9.Location = New System.Drawing.Point(463, 17)
        Me.intervallabel9.Name = "intervallabel9"
        Me.intervallabel9.Size = New System.Drawing.Size(13, 13)
        Me.intervallabel9.TabIndex = 166
        Me.intervallabel9.Text = "2"
        '
        'intervallabel10
        '
        Me.intervallabel10.AutoSize = True
        Me.intervallabel10.Location = New System.Drawing.Point(509, 17)
        Me.intervallabel10.Name = "intervallabel10"
        Me.intervallabel10.Size = New System.Drawing.Size(13, 13)
        Me.intervallabel10.TabIndex = 165
        Me.intervallabel10.Text = "1"
        '
        'intervallabel2
        '
        Me.intervallabel2.AutoSize = True
        Me.intervallabel2.Location = New System.Drawing.Point(125, 17)
        Me.intervallabel2.Name = "intervallabel2"
        Me.intervallabel2.Size = New System.Drawing.Size(13, 13)
        Me.intervallabel2.TabIndex = 173
        Me.intervallabel2.Text = "1"
        '
        'intervallabel1
        '
        Me.intervallabel1.AutoSize = True
        Me.intervallabel1.Location = New System.Drawing.Point(12, 17)
        Me.intervallabel1.Name = "intervallabel1"
        Me.intervallabel1.Size = New System.Drawing.Size(84, 13)
        Me.intervallabel1.TabIndex = 174
        Me.intervallabel1.Text = "Interval Amount:"
        Me.intervallabel1.Visible = False
        '
        'lastusablelabel
        '
        Me.lastusablelabel.AutoSize = True
        Me.lastusablelabel.Location = New System.Drawing.Point(335, 316)
        Me.lastusablelabel.Name = "lastusablelabel"
        Me.lastusablelabel.Size = New System.Drawing.Size(88, 13)
        Me.lastusablelabel.TabIndex = 175
        Me.lastusablelabel.Text = "Last Useable IP: "
        Me.lastusablelabel.Visible = False
        '
        'lastusable1TextBox
        '
        Me.lastusable1TextBox.Location = New System.Drawing.Point(422, 313)
        Me.lastusable1TextBox.Name = "lastusable1TextBox"
        Me.lastusable1TextBox.Size = New System.Drawing.Size(33, 20)
        Me.lastusable1TextBox.TabIndex = 176
        Me.lastusable1TextBox.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(455, 314)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 20)
        Me.Label1.TabIndex = 177
        Me.Label1.Text = "."
        '
        'lastusable2TextBox
        '
        Me.lastusable2TextBox.Location = New System.Drawing.Point(465, 313)
        Me.lastusable2TextBox.Name = "lastusable2TextBox"
        Me.lastusable2TextBox.Size = New System.Drawing.Size(33, 20)
        Me.lastusable2TextBox.TabIndex = 178
        Me.lastusable2TextBox.Visible = False
        '
        'lastusable3TextBox
        '
        Me.lastusable3TextBox.Location = New System.Drawing.Point(511, 313)
        Me.lastusable3TextBox.Name = "lastusable3TextBox"
        Me.lastusable3TextBox.Size = New System.Drawing.Size(33, 20)
        Me.lastusable3TextBox.TabIndex = 179
        Me.lastusable3TextBox.Visible = False
        '
        'lastusable4Textbox
        '
        Me.lastusable4Textbox.Location = New System.Drawing.Point(557, 313)
        Me.lastusable4Textbox.Name = "lastusable4Textbox"
        Me.lastusable4Textbox.Size = New System.Drawing.Size(33, 20)
        Me.lastusable4Textbox.TabIndex = 180
        Me.lastusable4Textbox.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(498, 314)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 20)
        Me.Label2.TabIndex = 181
        Me.Label2.Text = "."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(544, 314)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 20)
        Me.Label3.TabIndex = 182
        Me.Label3.Text = "."
        '
        'lastusablecheckButton
        '
        Me.lastusablecheckButton.Location = New System.Drawing.Point(599, 309)
        Me.lastusablecheckButton.Name = "lastusablecheckButton"
        Me.lastusablecheckButton.Size = New System.Drawing.Size(54, 25)
        Me.lastusablecheckButton.TabIndex = 183
        Me.lastusablecheckButton.Text = "Check"
        Me.lastusablecheckButton.UseVisualStyleBackColor = True
        Me.lastusablecheckButton.Visible = False
        '
        'FinishButton
        '
        Me.FinishButton.Location = New System.Drawing.Point(659, 309)
        Me.FinishButton.Name = "FinishButton"
        Me.FinishButton.Size = New System.Drawing.Size(54, 25)
        Me.FinishButton.TabIndex = 184
        Me.FinishButton.Text = "Finish"
        Me.FinishButton.UseVisualStyleBackColor = True
        Me.FinishButton.Visible = False
        '
        'finishsubnetlabel
        '
        Me.finishsubnetlabel.AutoSize = True
        Me.finishsubnetlabel.Location = New System.Drawing.Point(779, 211)
        Me.finishsubnetlabel.Name = "finishsubnetlabel"
        Me.finishsubnetlabel.Size = New System.Drawing.Size(47, 13)
        Me.finishsubnetlabel.TabIndex = 185
        Me.finishsubnetlabel.Text = "Subnet: "
        Me.finishsubnetlabel.Visible = False
        '
        'finishcidrlabel
        '
        Me.finishcidrlabel.AutoSize = True
        Me.finishcidrlabel.Location = New System.Drawing.Point(779, 240)
        Me.finishcidrlabel.Name = "finishcidrlabel"
        Me.finishcidrlabel.Size = New System.Drawing.Size(36, 13)
        Me.finishcidrlabel.TabIndex = 186
        Me.finishcidrlabel.Text = "CIDR:"
        Me.finishcidrlabel.Visible = False
        '
        'finishlastuseablelabel
        '
        Me.finishlastuseablelabel.AutoSize = True
        Me.finishlastuseablelabel.Location = New System.Drawing.Point(779, 183)
        Me.finishlastuseablelabel.Name = "finishlastuseablelabel"
        Me.finishlastuseablelabel.Size = New System.Drawing.Size(88, 13)
        Me.finishlastuseablelabel.TabIndex = 187
        Me.finishlastuseablelabel.Text = "Last Useable IP: "
        Me.finishlastuseablelabel.Visible = False
        '
        'finishfirstusablelabel
        '
        Me.finishfirstusablelabel.AutoSize = True
        Me.finishfirstusablelabel.Location = New System.Drawing.Point(780, 157)
        Me.finishfirstusablelabel.Name = "finishfirstusablelabel"
        Me.finishfirstusablelabel.Size = New System.Drawing.Size(87, 13)
        Me.finishfirstusablelabel.TabIndex = 188
        Me.finishfirstusablelabel.Text = "First Useable IP: "
        Me.finishfirstusablelabel.Visible = False
        '
        'finish_FirstUseable
        '
        Me.finish_FirstUseable.AutoSize = True
        Me.finish_FirstUseable.Location = New System.Drawing.Point(871, 157)
        Me.finish_FirstUseable.Name = "finish_FirstUseable"
        Me.finish_FirstUseable.Size = New System.Drawing.Size(95, 13)
        Me.finish_FirstUseable.TabIndex = 189
        Me.finish_FirstUseable.Text = "finish_FirstUseable"
        Me.finish_FirstUseable.Visible = False
        '
        'finish_LastUseable
        '
        Me.finish_LastUseable.AutoSize = True
        Me.finish_LastUseable.Location = New System.Drawing.Point(871, 183)
        Me.finish_LastUseable.Name = "finish_LastUseable"
        Me.finish_LastUseable.Size = New System.Drawing.Size(96, 13)
        Me.finish_LastUseable.TabIndex = 190
        Me.finish_LastUseable.Text = "finish_LastUseable"
        Me.finish_LastUseable.Visible = False
        '
        'finish_Subnet
        '
        Me.finish_Subnet.AutoSize = True
        Me.finish_Subnet.Location = New System.Drawing.Point(826, 211)
        Me.finish_Subnet.Name = "finish_Subnet"
        Me.finish_Subnet.Size = New System.Drawing.Size(71, 13)
        Me.finish_Subnet.TabIndex = 191
        Me.finish_Subnet.Text = "finish_Subnet"
        Me.finish_Subnet.Visible = False
        '
        'finish_CIDR
        '
        Me.finish_CIDR.AutoSize = True
        Me.finish_CIDR.Location = New System.Drawing.Point(820, 240)
        Me.finish_CIDR.Name = "finish_CIDR"
        Me.finish_CIDR.Size = New System.Drawing.Size(63, 13)
        Me.finish_CIDR.TabIndex = 192
        Me.finish_CIDR.Text = "finish_CIDR"
        Me.finish_CIDR.Visible = False
        '
        'subnet0Label
        '
        Me.subnet0Label.AutoSize = True
        Me.subnet0Label.Location = New System.Drawing.Point(826, 131)
        Me.subnet0Label.Name = "subnet0Label"
        Me.subnet0Label.Size = New System.Drawing.Size(50, 13)
        Me.subnet0Label.TabIndex = 193
        Me.subnet0Label.Text = "Subnet 0"
        Me.subnet0Label.Visible = False
        '
        'solvebitButton
        '
        Me.solvebitButton.Location = New System.Drawing.Point(985, 17)
        Me.solvebitButton.Name = "solvebitButton"
        Me.solvebitButton.Size = New System.Drawing.Size(58, 23)
        Me.solvebitButton.TabIndex = 194
        Me.solvebitButton.Text = "Solve"
        Me.solvebitButton.UseVisualStyleBackColor = True
        Me.solvebitButton.Visible = False
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1063, 388)
        Me.Controls.Add(Me.solvebitButton)
        Me.Controls.Add(Me.subnet0Label)
        Me.Controls.Add(Me.finish_CIDR)
        Me.Controls.Add(Me.finish_Subnet)
        Me.Controls.Add(Me.finish_LastUseable)
        Me.Controls.Add(Me.finish_FirstUseable)
        Me.Controls.Add(Me.finishfirstusablelabel)
        Me.Controls.Add(Me.finishlastuseablelabel)
        Me.Controls.Add(Me.finishcidrlabel)
        Me.Controls.Add(Me.finishsubnetlabel)
        Me.Controls.Add(Me.FinishButton)
        Me.Controls.Add(Me.lastusablecheckButton)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lastusable4Textbox)
        Me.Controls.Add(Me.lastusable3TextBox)
        Me.Controls.Add(Me.lastusable2TextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lastusable1TextBox)
        Me.Controls.Add(Me.lastusablelabel)
        Me.Controls.Add(Me.intervallabel1)
        Me.Controls.Add(Me.intervallabel2)
        Me.Controls.Add(Me.intervallabel3)
        Me.Controls.Add(Me.intervallabel4)
        Me.Controls.Add(Me.intervallabel5)
        Me.Controls.Add(Me.intervallabel6)
        Me.Controls.Add(Me.intervallabel7)
        Me.Controls.Add(Me.intervallabel8)
        Me.Controls.Add(Me.intervallabel9)
        Me.Controls.Add(Me.intervallabel10)
        Me.Controls.Add(Me.intervallabel11)
        Me.Controls.Add(Me.intervallabel12)
        Me.Controls.Add(Me.intervallabel13)
        Me.Controls.Add(Me.intervallabel14)
        Me.Controls.Add(Me.intervallabel15)
        Me.Controls.Add(Me.intervallabel16)
        Me.Controls.Add(Me.intervallabel17)
        Me.Controls.Add(Me.intervallabel18)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.octetintervalListBox)
        Me.Controls.Add(Me.octetnextButton)
        Me.Controls.Add(Me.octetcheckButton)
        Me.Controls.Add(Me.octetLabel)
        Me.Controls.Add(Me.IntervalnextButton)
        Me.Controls.Add(Me.IntervalCheckButton)
        Me.Controls.Add(Me.IntervalTextBox)
        Me.Controls.Add(Me.IntervalLabel)
        Me.Controls.Add(Me.resetButton1)
        Me.Controls.Add(Me.cidrnextbutton)
        Me.Controls.Add(Me.cidrcheckbutton)
        Me.Controls.Add(Me.cidrTextBox)
        Me.Controls.Add(Me.ClassCRadioButton)
        Me.Controls.Add(Me.ClassBRadioButton)
        Me.Controls.Add(Me.cidrlabel)
        Me.Controls.Add(Me.NextsubnetButton)
        Me.Controls.Add(Me.checksubnetbutton)
        Me.Controls.Add(Me.SubnetMaskLabel)
        Me.Controls.Add(Me.SubnetTextBox)
        Me.Controls.Add(Me.NextBitsButton)
        Me.Controls.Add(Me.CheckBitbutton)
        Me.Controls.Add(Me.HostTextBox)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.subnetlabel2)
        Me.Controls.Add(Me.cidrlabel1)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.hostlabel1)
        Me.Controls.Add(Me.bit1)
        Me.Controls.Add(Me.bit2)
        Me.Controls.Add(Me.bit3)
        Me.Controls.Add(Me.bit4)
        Me.Controls.Add(Me.bit5)
        Me.Controls.Add(Me.bit6)
        Me.Controls.Add(Me.bit7)
        Me.Controls.Add(Me.bit8)
        Me.Controls.Add(Me.bit9)
        Me.Controls.Add(Me.bit10)
        Me.Controls.Add(Me.bit11)
        Me.Controls.Add(Me.bit12)
        Me.Controls.Add(Me.bit13)
        Me.Controls.Add(Me.bit14)
        Me.Controls.Add(Me.bit15)
        Me.Controls.Add(Me.bit16)
        Me.Controls.Add(Me.Bit17)
        Me.Controls.Add(Me.subnetlabel1)
        Me.Controls.Add(Me.hostlabel2)
        Me.Controls.Add(Me.hostlabel3)
        Me.Controls.Add(Me.hostlabel4)
        Me.Controls.Add(Me.hostlabel5)
        Me.Controls.Add(Me.hostlabel6)
        Me.Controls.Add(Me.hostlabel7)
        Me.Controls.Add(Me.hostlabel8)
        Me.Controls.Add(Me.hostlabel9)
        Me.Controls.Add(Me.hostlabel10)
        Me.Controls.Add(Me.hostlabel11)
        Me.Controls.Add(Me.hostlabel12)
        Me.Controls.Add(Me.hostlabel13)
        Me.Controls.Add(Me.hostlabel14)
        Me.Controls.Add(Me.hostlabel15)
        Me.Controls.Add(Me.hostlabel16)
        Me.Controls.Add(Me.hostlabel17)
        Me.Controls.Add(Me.hostlabel18)
        Me.Controls.Add(Me.subnetlabel3)
        Me.Controls.Add(Me.subnetlabel4)
        Me.Controls.Add(Me.subnetlabel5)
        Me.Controls.Add(Me.subnetlabel6)
        Me.Controls.Add(Me.subnetlabel7)
        Me.Controls.Add(Me.subnetlabel8)
        Me.Controls.Add(Me.subnetlabel9)
        Me.Controls.Add(Me.subnetlabel10)
        Me.Controls.Add(Me.subnetlabel11)
        Me.Controls.Add(Me.subnetlabel12)
        Me.Controls.Add(Me.subnetlabel13)
        Me.Controls.Add(Me.subnetlabel14)
        Me.Controls.Add(Me.subnetlabel15)
        Me.Controls.Add(Me.subnetlabel16)
        Me.Controls.Add(Me.subnetlabel17)
        Me.Controls.Add(Me.subnetlabel18)
        Me.Controls.Add(Me.cidrlabel2)
        Me.Controls.Add(Me.cidrlabel4)
        Me.Controls.Add(Me.cidrlabel3)
        Me.Controls.Add(Me.cidrlabel5)
        Me.Controls.Add(Me.cidrlabel6)
        Me.Controls.Add(Me.cidrlabel7)
        Me.Controls.Add(Me.cidrlabel8)
        Me.Controls.Add(Me.cidrlabel9)
        Me.Controls.Add(Me.cidrlabel10)
        Me.Controls.Add(Me.cidrlabel11)
        Me.Controls.Add(Me.cidrlabel12)
        Me.Controls.Add(Me.cidrlabel13)
        Me.Controls.Add(Me.cidrlabel14)
        Me.Controls.Add(Me.cidrlabel15)
        Me.Controls.Add(Me.cidrlabel16)
        Me.Controls.Add(Me.cidrlabel17)
        Me.Controls.Add(Me.cidrlabel18)
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Subnet Helper"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

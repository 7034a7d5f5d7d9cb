Partial Public Class MadMinute
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MadMinute))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.cmdStop = New System.Windows.Forms.Button
        Me.cmdDone = New System.Windows.Forms.Button
        Me.txtTestActiveStat = New System.Windows.Forms.TextBox
        Me.lblTopNumOne = New System.Windows.Forms.Label
        Me.lblTopNumTwo = New System.Windows.Forms.Label
        Me.lblBtmNumTwo = New System.Windows.Forms.Label
        Me.lblTopNumThree = New System.Windows.Forms.Label
        Me.lblBtmNumThree = New System.Windows.Forms.Label
        Me.lblTopNumFour = New System.Windows.Forms.Label
        Me.lblBtmNumFour = New System.Windows.Forms.Label
        Me.lblBtmNumFive = New System.Windows.Forms.Label
        Me.lblTopNumEleven = New System.Windows.Forms.Label
        Me.lblBtmNumEleven = New System.Windows.Forms.Label
        Me.lblTopNumTwelve = New System.Windows.Forms.Label
        Me.lblBtmNumSix = New System.Windows.Forms.Label
        Me.lblTopNumFive = New System.Windows.Forms.Label
        Me.lblTopNumSix = New System.Windows.Forms.Label
        Me.lblTopNumSeven = New System.Windows.Forms.Label
        Me.lblBtmNumSeven = New System.Windows.Forms.Label
        Me.lblTopNumEight = New System.Windows.Forms.Label
        Me.lblTopNumNine = New System.Windows.Forms.Label
        Me.lblTopNumFourteen = New System.Windows.Forms.Label
        Me.lblBtmNumThirteen = New System.Windows.Forms.Label
        Me.lblBtmNumTwelve = New System.Windows.Forms.Label
        Me.lblTopNumThirteen = New System.Windows.Forms.Label
        Me.lblBtmNumTen = New System.Windows.Forms.Label
        Me.lblTopNumTen = New System.Windows.Forms.Label
        Me.lblBtmNumEight = New System.Windows.Forms.Label
        Me.lblBtmNumNine = New System.Windows.Forms.Label
        Me.lblTopNumFifteen = New System.Windows.Forms.Label
        Me.lblBtmNumFifteen = New System.Windows.Forms.Label
        Me.lblBtmNumFourteen = New System.Windows.Forms.Label
        Me.lblBtmNumOne = New System.Windows.Forms.Label
        Me.txtAnswerOne = New System.Windows.Forms.TextBox
        Me.txtAnswerTwo = New System.Windows.Forms.TextBox
        Me.txtAnswerThree = New System.Windows.Forms.TextBox
        Me.txtAnswerFour = New System.Windows.Forms.TextBox
        Me.txtAnswerFive = New System.Windows.Forms.TextBox
        Me.lblTestActive = New System.Windows.Forms.Label
        Me.txtAnswerSix = New System.Windows.Forms.TextBox
        Me.txtAnswerSeven = New System.Windows.Forms.TextBox
        Me.txtAnswerEight = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtAnswerNine = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtAnswerTen = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtAnswerEleven = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtAnswerTwelve = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtAnswerThirteen = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtAnswerFourteen = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtAnswerFifteen = New System.Windows.Forms.TextBox
        Me.lblBtmNumSixteen = New System.Windows.Forms.Label
        Me.lblTopNumSeventeen = New System.Windows.Forms.Label
        Me.lblBtmNumSeventeen = New System.Windows.Forms.Label
        Me.lblTopNumEighteen = New System.Windows.Forms.Label
        Me.lblBtmNumEighteen = New System.Windows.Forms.Label
        Me.lblBtmNumNineteen = New System.Windows.Forms.Label
        Me.lblTopNumTwenty = New System.Windows.Forms.Label
        Me.lblTopNumNineteen = New System.Windows.Forms.Label
        Me.lblBtmNumTwentysix = New System.Windows.Forms.Label
        Me.lblTopNumTwentyseven = New System.Windows.Forms.Label
        Me.lblBtmNumTwentyfive = New System.Windows.Forms.Label
        Me.lblBtmNumTwenty = New System.Windows.Forms.Label
        Me.lblTopNumTwentyfive = New System.Windows.Forms.Label
        Me.lblBtmNumTwentyfour = New System.Windows.Forms.Label
        Me.lblBtmNumTwentythree = New System.Windows.Forms.Label
        Me.lblTopNumTwentythree = New System.Windows.Forms.Label
        Me.lblTopNumTwentyfour = New System.Windows.Forms.Label
        Me.lblTopNumTwentyeight = New System.Windows.Forms.Label
        Me.lblBtmNumTwentyseven = New System.Windows.Forms.Label
        Me.lblTopNumTwentysix = New System.Windows.Forms.Label
        Me.lblTopNumTwentytwo = New System.Windows.Forms.Label
        Me.lblBtmNumTwentytwo = New System.Windows.Forms.Label
        Me.lblBtmNumTwentyeight = New System.Windows.Forms.Label
        Me.lblTopNumTwentynine = New System.Windows.Forms.Label
        Me.lblBtmNumTwentynine = New System.Windows.Forms.Label
        Me.lblBtmNumThirty = New System.Windows.Forms.Label
        Me.lblTopNumThirty = New System.Windows.Forms.Label
        Me.lblTopNumTwentyone = New System.Windows.Forms.Label
        Me.lblBtmNumTwentyone = New System.Windows.Forms.Label
        Me.lblTopNumSixteen = New System.Windows.Forms.Label
        Me.txtAnswerSixteen = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtAnswerSeventeen = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtAnswerEighteen = New System.Windows.Forms.TextBox
        Me.txtAnswerNineteen = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtAnswerTwenty = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtAnswerTwentyone = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtAnswerTwentytwo = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtAnswerTwentythree = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtAnswerTwentyfour = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtAnswerTwentyfive = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtAnswerTwentysix = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtAnswerTwentyseven = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtAnswerTwentyeight = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtAnswerTwentynine = New System.Windows.Forms.TextBox
        Me.txtAnswerThirty = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuTimer = New System.Windows.Forms.MenuItem
        Me.mnuOff = New System.Windows.Forms.MenuItem
        Me.mnuOn = New System.Windows.Forms.MenuItem
        Me.mnuFinish = New System.Windows.Forms.MenuItem
        Me.mnuDone = New System.Windows.Forms.MenuItem
        Me.mnuStop = New System.Windows.Forms.MenuItem
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 60000
        '
        'cmdStop
        '
        Me.cmdStop.BackColor = System.Drawing.Color.Red
        Me.cmdStop.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStop.Location = New System.Drawing.Point(8, 336)
        Me.cmdStop.Name = "cmdStop"
        Me.cmdStop.Size = New System.Drawing.Size(96, 48)
        Me.cmdStop.TabIndex = 0
        Me.cmdStop.TabStop = False
        Me.cmdStop.Text = "Stop Test"
        '
        'cmdDone
        '
        Me.cmdDone.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdDone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDone.Location = New System.Drawing.Point(344, 336)
        Me.cmdDone.Name = "cmdDone"
        Me.cmdDone.Size = New System.Drawing.Size(160, 48)
        Me.cmdDone.TabIndex = 0
        Me.cmdDone.TabStop = False
        Me.cmdDone.Text = "I'm Done!"
        '
        'txtTestActiveStat
        '
        Me.txtTestActiveStat.Location = New System.Drawing.Point(720, 336)
        Me.txtTestActiveStat.Name = "txtTestActiveStat"
        Me.txtTestActiveStat.ReadOnly = True
        Me.txtTestActiveStat.Size = New System.Drawing.Size(112, 20)
        Me.txtTestActiveStat.TabIndex = 0
        Me.txtTestActiveStat.TabStop = False
        Me.txtTestActiveStat.Text = ""
        '
        'lblTopNumOne
        '
        Me.lblTopNumOne.Location = New System.Drawing.Point(88, 27)
        Me.lblTopNumOne.Name = "lblTopNumOne"
        Me.lblTopNumOne.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumOne.TabIndex = 0
        '
        'lblTopNumTwo
        '
        Me.lblTopNumTwo.Location = New System.Drawing.Point(165, 27)
        Me.lblTopNumTwo.Name = "lblTopNumTwo"
        Me.lblTopNumTwo.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumTwo.TabIndex = 0
        '
        'lblBtmNumTwo
        '
        Me.lblBtmNumTwo.Location = New System.Drawing.Point(165, 39)
        Me.lblBtmNumTwo.Name = "lblBtmNumTwo"
        Me.lblBtmNumTwo.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumTwo.TabIndex = 0
        '
        'lblTopNumThree
        '
        Me.lblTopNumThree.Location = New System.Drawing.Point(240, 27)
        Me.lblTopNumThree.Name = "lblTopNumThree"
        Me.lblTopNumThree.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumThree.TabIndex = 0
        '
        'lblBtmNumThree
        '
        Me.lblBtmNumThree.Location = New System.Drawing.Point(240, 39)
        Me.lblBtmNumThree.Name = "lblBtmNumThree"
        Me.lblBtmNumThree.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumThree.TabIndex = 0
        '
        'lblTopNumFour
        '
        Me.lblTopNumFour.Location = New System.Drawing.Point(315, 27)
        Me.lblTopNumFour.Name = "lblTopNumFour"
        Me.lblTopNumFour.Size = New System.Drawing.Size(15, 18)
        Me.lblTopNumFour.TabIndex = 0
        '
        'lblBtmNumFour
        '
        Me.lblBtmNumFour.Location = New System.Drawing.Point(315, 39)
        Me.lblBtmNumFour.Name = "lblBtmNumFour"
        Me.lblBtmNumFour.Size = New System.Drawing.Size(15, 16)
        Me.lblBtmNumFour.TabIndex = 0
        '
        'lblBtmNumFive
        '
        Me.lblBtmNumFive.Location = New System.Drawing.Point(390, 39)
        Me.lblBtmNumFive.Name = "lblBtmNumFive"
        Me.lblBtmNumFive.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumFive.TabIndex = 0
        '
        'lblTopNumEleven
        '
        Me.lblTopNumEleven.Location = New System.Drawing.Point(90, 135)
        Me.lblTopNumEleven.Name = "lblTopNumEleven"
        Me.lblTopNumEleven.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumEleven.TabIndex = 0
        '
        'lblBtmNumEleven
        '
        Me.lblBtmNumEleven.Location = New System.Drawing.Point(90, 150)
        Me.lblBtmNumEleven.Name = "lblBtmNumEleven"
        Me.lblBtmNumEleven.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumEleven.TabIndex = 0
        '
        'lblTopNumTwelve
        '
        Me.lblTopNumTwelve.Location = New System.Drawing.Point(166, 135)
        Me.lblTopNumTwelve.Name = "lblTopNumTwelve"
        Me.lblTopNumTwelve.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumTwelve.TabIndex = 0
        '
        'lblBtmNumSix
        '
        Me.lblBtmNumSix.Location = New System.Drawing.Point(468, 39)
        Me.lblBtmNumSix.Name = "lblBtmNumSix"
        Me.lblBtmNumSix.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumSix.TabIndex = 0
        '
        'lblTopNumFive
        '
        Me.lblTopNumFive.Location = New System.Drawing.Point(390, 27)
        Me.lblTopNumFive.Name = "lblTopNumFive"
        Me.lblTopNumFive.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumFive.TabIndex = 0
        '
        'lblTopNumSix
        '
        Me.lblTopNumSix.Location = New System.Drawing.Point(468, 27)
        Me.lblTopNumSix.Name = "lblTopNumSix"
        Me.lblTopNumSix.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumSix.TabIndex = 0
        '
        'lblTopNumSeven
        '
        Me.lblTopNumSeven.Location = New System.Drawing.Point(543, 27)
        Me.lblTopNumSeven.Name = "lblTopNumSeven"
        Me.lblTopNumSeven.Size = New System.Drawing.Size(14, 16)
        Me.lblTopNumSeven.TabIndex = 0
        '
        'lblBtmNumSeven
        '
        Me.lblBtmNumSeven.Location = New System.Drawing.Point(543, 39)
        Me.lblBtmNumSeven.Name = "lblBtmNumSeven"
        Me.lblBtmNumSeven.Size = New System.Drawing.Size(15, 16)
        Me.lblBtmNumSeven.TabIndex = 0
        '
        'lblTopNumEight
        '
        Me.lblTopNumEight.Location = New System.Drawing.Point(615, 27)
        Me.lblTopNumEight.Name = "lblTopNumEight"
        Me.lblTopNumEight.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumEight.TabIndex = 0
        '
        'lblTopNumNine
        '
        Me.lblTopNumNine.Location = New System.Drawing.Point(690, 27)
        Me.lblTopNumNine.Name = "lblTopNumNine"
        Me.lblTopNumNine.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumNine.TabIndex = 0
        '
        'lblTopNumFourteen
        '
        Me.lblTopNumFourteen.Location = New System.Drawing.Point(313, 135)
        Me.lblTopNumFourteen.Name = "lblTopNumFourteen"
        Me.lblTopNumFourteen.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumFourteen.TabIndex = 0
        '
        'lblBtmNumThirteen
        '
        Me.lblBtmNumThirteen.Location = New System.Drawing.Point(241, 150)
        Me.lblBtmNumThirteen.Name = "lblBtmNumThirteen"
        Me.lblBtmNumThirteen.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumThirteen.TabIndex = 0
        '
        'lblBtmNumTwelve
        '
        Me.lblBtmNumTwelve.Location = New System.Drawing.Point(166, 150)
        Me.lblBtmNumTwelve.Name = "lblBtmNumTwelve"
        Me.lblBtmNumTwelve.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumTwelve.TabIndex = 0
        '
        'lblTopNumThirteen
        '
        Me.lblTopNumThirteen.Location = New System.Drawing.Point(241, 135)
        Me.lblTopNumThirteen.Name = "lblTopNumThirteen"
        Me.lblTopNumThirteen.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumThirteen.TabIndex = 0
        '
        'lblBtmNumTen
        '
        Me.lblBtmNumTen.Location = New System.Drawing.Point(762, 39)
        Me.lblBtmNumTen.Name = "lblBtmNumTen"
        Me.lblBtmNumTen.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumTen.TabIndex = 0
        '
        'lblTopNumTen
        '
        Me.lblTopNumTen.Location = New System.Drawing.Point(762, 27)
        Me.lblTopNumTen.Name = "lblTopNumTen"
        Me.lblTopNumTen.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumTen.TabIndex = 0
        '
        'lblBtmNumEight
        '
        Me.lblBtmNumEight.Location = New System.Drawing.Point(615, 39)
        Me.lblBtmNumEight.Name = "lblBtmNumEight"
        Me.lblBtmNumEight.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumEight.TabIndex = 0
        '
        'lblBtmNumNine
        '
        Me.lblBtmNumNine.Location = New System.Drawing.Point(690, 39)
        Me.lblBtmNumNine.Name = "lblBtmNumNine"
        Me.lblBtmNumNine.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumNine.TabIndex = 0
        '
        'lblTopNumFifteen
        '
        Me.lblTopNumFifteen.Location = New System.Drawing.Point(388, 135)
        Me.lblTopNumFifteen.Name = "lblTopNumFifteen"
        Me.lblTopNumFifteen.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumFifteen.TabIndex = 0
        '
        'lblBtmNumFifteen
        '
        Me.lblBtmNumFifteen.Location = New System.Drawing.Point(388, 150)
        Me.lblBtmNumFifteen.Name = "lblBtmNumFifteen"
        Me.lblBtmNumFifteen.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumFifteen.TabIndex = 0
        '
        'lblBtmNumFourteen
        '
        Me.lblBtmNumFourteen.Location = New System.Drawing.Point(313, 150)
        Me.lblBtmNumFourteen.Name = "lblBtmNumFourteen"
        Me.lblBtmNumFourteen.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumFourteen.TabIndex = 0
        '
        'lblBtmNumOne
        '
        Me.lblBtmNumOne.Location = New System.Drawing.Point(88, 39)
        Me.lblBtmNumOne.Name = "lblBtmNumOne"
        Me.lblBtmNumOne.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumOne.TabIndex = 0
        '
        'txtAnswerOne
        '
        Me.txtAnswerOne.Location = New System.Drawing.Point(76, 54)
        Me.txtAnswerOne.MaxLength = 2
        Me.txtAnswerOne.Name = "txtAnswerOne"
        Me.txtAnswerOne.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerOne.TabIndex = 1
        Me.txtAnswerOne.Text = ""
        '
        'txtAnswerTwo
        '
        Me.txtAnswerTwo.Location = New System.Drawing.Point(153, 54)
        Me.txtAnswerTwo.MaxLength = 2
        Me.txtAnswerTwo.Name = "txtAnswerTwo"
        Me.txtAnswerTwo.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerTwo.TabIndex = 2
        Me.txtAnswerTwo.Text = ""
        '
        'txtAnswerThree
        '
        Me.txtAnswerThree.Location = New System.Drawing.Point(228, 54)
        Me.txtAnswerThree.MaxLength = 2
        Me.txtAnswerThree.Name = "txtAnswerThree"
        Me.txtAnswerThree.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerThree.TabIndex = 3
        Me.txtAnswerThree.Text = ""
        '
        'txtAnswerFour
        '
        Me.txtAnswerFour.Location = New System.Drawing.Point(303, 54)
        Me.txtAnswerFour.MaxLength = 2
        Me.txtAnswerFour.Name = "txtAnswerFour"
        Me.txtAnswerFour.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerFour.TabIndex = 4
        Me.txtAnswerFour.Text = ""
        '
        'txtAnswerFive
        '
        Me.txtAnswerFive.Location = New System.Drawing.Point(378, 54)
        Me.txtAnswerFive.MaxLength = 2
        Me.txtAnswerFive.Name = "txtAnswerFive"
        Me.txtAnswerFive.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerFive.TabIndex = 5
        Me.txtAnswerFive.Text = ""
        '
        'lblTestActive
        '
        Me.lblTestActive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestActive.Location = New System.Drawing.Point(579, 336)
        Me.lblTestActive.Name = "lblTestActive"
        Me.lblTestActive.Size = New System.Drawing.Size(138, 15)
        Me.lblTestActive.TabIndex = 0
        Me.lblTestActive.Text = "The test is currently :"
        '
        'txtAnswerSix
        '
        Me.txtAnswerSix.Location = New System.Drawing.Point(453, 54)
        Me.txtAnswerSix.MaxLength = 2
        Me.txtAnswerSix.Name = "txtAnswerSix"
        Me.txtAnswerSix.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerSix.TabIndex = 6
        Me.txtAnswerSix.Text = ""
        '
        'txtAnswerSeven
        '
        Me.txtAnswerSeven.Location = New System.Drawing.Point(528, 54)
        Me.txtAnswerSeven.MaxLength = 2
        Me.txtAnswerSeven.Name = "txtAnswerSeven"
        Me.txtAnswerSeven.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerSeven.TabIndex = 7
        Me.txtAnswerSeven.Text = ""
        '
        'txtAnswerEight
        '
        Me.txtAnswerEight.Location = New System.Drawing.Point(603, 54)
        Me.txtAnswerEight.MaxLength = 2
        Me.txtAnswerEight.Name = "txtAnswerEight"
        Me.txtAnswerEight.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerEight.TabIndex = 8
        Me.txtAnswerEight.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(76, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(12, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "X"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(153, 39)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(12, 15)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "X"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(303, 39)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(12, 15)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "X"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(603, 39)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(12, 15)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "X"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(456, 39)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(12, 15)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "X"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(378, 39)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(12, 15)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "X"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(531, 39)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(12, 15)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "X"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(228, 39)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(12, 15)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "X"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(678, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(12, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "X"
        '
        'txtAnswerNine
        '
        Me.txtAnswerNine.Location = New System.Drawing.Point(678, 54)
        Me.txtAnswerNine.MaxLength = 2
        Me.txtAnswerNine.Name = "txtAnswerNine"
        Me.txtAnswerNine.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerNine.TabIndex = 9
        Me.txtAnswerNine.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(750, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(12, 15)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "X"
        '
        'txtAnswerTen
        '
        Me.txtAnswerTen.Location = New System.Drawing.Point(750, 54)
        Me.txtAnswerTen.MaxLength = 2
        Me.txtAnswerTen.Name = "txtAnswerTen"
        Me.txtAnswerTen.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerTen.TabIndex = 10
        Me.txtAnswerTen.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(79, 150)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(12, 15)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "X"
        '
        'txtAnswerEleven
        '
        Me.txtAnswerEleven.Location = New System.Drawing.Point(76, 165)
        Me.txtAnswerEleven.MaxLength = 2
        Me.txtAnswerEleven.Name = "txtAnswerEleven"
        Me.txtAnswerEleven.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerEleven.TabIndex = 11
        Me.txtAnswerEleven.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(154, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(12, 15)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "X"
        '
        'txtAnswerTwelve
        '
        Me.txtAnswerTwelve.Location = New System.Drawing.Point(151, 165)
        Me.txtAnswerTwelve.MaxLength = 2
        Me.txtAnswerTwelve.Name = "txtAnswerTwelve"
        Me.txtAnswerTwelve.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerTwelve.TabIndex = 12
        Me.txtAnswerTwelve.Text = ""
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(229, 150)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(12, 15)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "X"
        '
        'txtAnswerThirteen
        '
        Me.txtAnswerThirteen.Location = New System.Drawing.Point(226, 165)
        Me.txtAnswerThirteen.MaxLength = 2
        Me.txtAnswerThirteen.Name = "txtAnswerThirteen"
        Me.txtAnswerThirteen.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerThirteen.TabIndex = 13
        Me.txtAnswerThirteen.Text = ""
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(301, 150)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(12, 15)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "X"
        '
        'txtAnswerFourteen
        '
        Me.txtAnswerFourteen.Location = New System.Drawing.Point(301, 165)
        Me.txtAnswerFourteen.MaxLength = 2
        Me.txtAnswerFourteen.Name = "txtAnswerFourteen"
        Me.txtAnswerFourteen.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerFourteen.TabIndex = 14
        Me.txtAnswerFourteen.Text = ""
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(376, 150)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(12, 15)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "X"
        '
        'txtAnswerFifteen
        '
        Me.txtAnswerFifteen.Location = New System.Drawing.Point(376, 165)
        Me.txtAnswerFifteen.MaxLength = 2
        Me.txtAnswerFifteen.Name = "txtAnswerFifteen"
        Me.txtAnswerFifteen.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerFifteen.TabIndex = 15
        Me.txtAnswerFifteen.Text = ""
        '
        'lblBtmNumSixteen
        '
        Me.lblBtmNumSixteen.Location = New System.Drawing.Point(466, 150)
        Me.lblBtmNumSixteen.Name = "lblBtmNumSixteen"
        Me.lblBtmNumSixteen.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumSixteen.TabIndex = 0
        '
        'lblTopNumSeventeen
        '
        Me.lblTopNumSeventeen.Location = New System.Drawing.Point(538, 135)
        Me.lblTopNumSeventeen.Name = "lblTopNumSeventeen"
        Me.lblTopNumSeventeen.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumSeventeen.TabIndex = 0
        '
        'lblBtmNumSeventeen
        '
        Me.lblBtmNumSeventeen.Location = New System.Drawing.Point(538, 150)
        Me.lblBtmNumSeventeen.Name = "lblBtmNumSeventeen"
        Me.lblBtmNumSeventeen.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumSeventeen.TabIndex = 0
        '
        'lblTopNumEighteen
        '
        Me.lblTopNumEighteen.Location = New System.Drawing.Point(615, 135)
        Me.lblTopNumEighteen.Name = "lblTopNumEighteen"
        Me.lblTopNumEighteen.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumEighteen.TabIndex = 0
        '
        'lblBtmNumEighteen
        '
        Me.lblBtmNumEighteen.Location = New System.Drawing.Point(615, 150)
        Me.lblBtmNumEighteen.Name = "lblBtmNumEighteen"
        Me.lblBtmNumEighteen.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumEighteen.TabIndex = 0
        '
        'lblBtmNumNineteen
        '
        Me.lblBtmNumNineteen.Location = New System.Drawing.Point(690, 150)
        Me.lblBtmNumNineteen.Name = "lblBtmNumNineteen"
        Me.lblBtmNumNineteen.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumNineteen.TabIndex = 0
        '
        'lblTopNumTwenty
        '
        Me.lblTopNumTwenty.Location = New System.Drawing.Point(763, 135)
        Me.lblTopNumTwenty.Name = "lblTopNumTwenty"
        Me.lblTopNumTwenty.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumTwenty.TabIndex = 0
        '
        'lblTopNumNineteen
        '
        Me.lblTopNumNineteen.Location = New System.Drawing.Point(690, 135)
        Me.lblTopNumNineteen.Name = "lblTopNumNineteen"
        Me.lblTopNumNineteen.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumNineteen.TabIndex = 0
        '
        'lblBtmNumTwentysix
        '
        Me.lblBtmNumTwentysix.Location = New System.Drawing.Point(463, 261)
        Me.lblBtmNumTwentysix.Name = "lblBtmNumTwentysix"
        Me.lblBtmNumTwentysix.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumTwentysix.TabIndex = 0
        '
        'lblTopNumTwentyseven
        '
        Me.lblTopNumTwentyseven.Location = New System.Drawing.Point(541, 246)
        Me.lblTopNumTwentyseven.Name = "lblTopNumTwentyseven"
        Me.lblTopNumTwentyseven.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumTwentyseven.TabIndex = 0
        '
        'lblBtmNumTwentyfive
        '
        Me.lblBtmNumTwentyfive.Location = New System.Drawing.Point(388, 261)
        Me.lblBtmNumTwentyfive.Name = "lblBtmNumTwentyfive"
        Me.lblBtmNumTwentyfive.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumTwentyfive.TabIndex = 0
        '
        'lblBtmNumTwenty
        '
        Me.lblBtmNumTwenty.Location = New System.Drawing.Point(763, 150)
        Me.lblBtmNumTwenty.Name = "lblBtmNumTwenty"
        Me.lblBtmNumTwenty.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumTwenty.TabIndex = 0
        '
        'lblTopNumTwentyfive
        '
        Me.lblTopNumTwentyfive.Location = New System.Drawing.Point(388, 246)
        Me.lblTopNumTwentyfive.Name = "lblTopNumTwentyfive"
        Me.lblTopNumTwentyfive.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumTwentyfive.TabIndex = 0
        '
        'lblBtmNumTwentyfour
        '
        Me.lblBtmNumTwentyfour.Location = New System.Drawing.Point(313, 261)
        Me.lblBtmNumTwentyfour.Name = "lblBtmNumTwentyfour"
        Me.lblBtmNumTwentyfour.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumTwentyfour.TabIndex = 0
        '
        'lblBtmNumTwentythree
        '
        Me.lblBtmNumTwentythree.Location = New System.Drawing.Point(238, 261)
        Me.lblBtmNumTwentythree.Name = "lblBtmNumTwentythree"
        Me.lblBtmNumTwentythree.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumTwentythree.TabIndex = 0
        '
        'lblTopNumTwentythree
        '
        Me.lblTopNumTwentythree.Location = New System.Drawing.Point(238, 246)
        Me.lblTopNumTwentythree.Name = "lblTopNumTwentythree"
        Me.lblTopNumTwentythree.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumTwentythree.TabIndex = 0
        '
        'lblTopNumTwentyfour
        '
        Me.lblTopNumTwentyfour.Location = New System.Drawing.Point(313, 246)
        Me.lblTopNumTwentyfour.Name = "lblTopNumTwentyfour"
        Me.lblTopNumTwentyfour.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumTwentyfour.TabIndex = 0
        '
        'lblTopNumTwentyeight
        '
        Me.lblTopNumTwentyeight.Location = New System.Drawing.Point(616, 246)
        Me.lblTopNumTwentyeight.Name = "lblTopNumTwentyeight"
        Me.lblTopNumTwentyeight.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumTwentyeight.TabIndex = 0
        '
        'lblBtmNumTwentyseven
        '
        Me.lblBtmNumTwentyseven.Location = New System.Drawing.Point(541, 261)
        Me.lblBtmNumTwentyseven.Name = "lblBtmNumTwentyseven"
        Me.lblBtmNumTwentyseven.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumTwentyseven.TabIndex = 0
        '
        'lblTopNumTwentysix
        '
        Me.lblTopNumTwentysix.Location = New System.Drawing.Point(463, 246)
        Me.lblTopNumTwentysix.Name = "lblTopNumTwentysix"
        Me.lblTopNumTwentysix.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumTwentysix.TabIndex = 0
        '
        'lblTopNumTwentytwo
        '
        Me.lblTopNumTwentytwo.Location = New System.Drawing.Point(163, 246)
        Me.lblTopNumTwentytwo.Name = "lblTopNumTwentytwo"
        Me.lblTopNumTwentytwo.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumTwentytwo.TabIndex = 0
        '
        'lblBtmNumTwentytwo
        '
        Me.lblBtmNumTwentytwo.Location = New System.Drawing.Point(163, 261)
        Me.lblBtmNumTwentytwo.Name = "lblBtmNumTwentytwo"
        Me.lblBtmNumTwentytwo.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumTwentytwo.TabIndex = 0
        '
        'lblBtmNumTwentyeight
        '
        Me.lblBtmNumTwentyeight.Location = New System.Drawing.Point(616, 261)
        Me.lblBtmNumTwentyeight.Name = "lblBtmNumTwentyeight"
        Me.lblBtmNumTwentyeight.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumTwentyeight.TabIndex = 38
        '
        'lblTopNumTwentynine
        '
        Me.lblTopNumTwentynine.Location = New System.Drawing.Point(691, 246)
        Me.lblTopNumTwentynine.Name = "lblTopNumTwentynine"
        Me.lblTopNumTwentynine.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumTwentynine.TabIndex = 0
        '
        'lblBtmNumTwentynine
        '
        Me.lblBtmNumTwentynine.Location = New System.Drawing.Point(691, 261)
        Me.lblBtmNumTwentynine.Name = "lblBtmNumTwentynine"
        Me.lblBtmNumTwentynine.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumTwentynine.TabIndex = 0
        '
        'lblBtmNumThirty
        '
        Me.lblBtmNumThirty.Location = New System.Drawing.Point(766, 261)
        Me.lblBtmNumThirty.Name = "lblBtmNumThirty"
        Me.lblBtmNumThirty.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumThirty.TabIndex = 0
        '
        'lblTopNumThirty
        '
        Me.lblTopNumThirty.Location = New System.Drawing.Point(766, 246)
        Me.lblTopNumThirty.Name = "lblTopNumThirty"
        Me.lblTopNumThirty.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumThirty.TabIndex = 0
        '
        'lblTopNumTwentyone
        '
        Me.lblTopNumTwentyone.Location = New System.Drawing.Point(88, 246)
        Me.lblTopNumTwentyone.Name = "lblTopNumTwentyone"
        Me.lblTopNumTwentyone.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumTwentyone.TabIndex = 0
        '
        'lblBtmNumTwentyone
        '
        Me.lblBtmNumTwentyone.Location = New System.Drawing.Point(88, 261)
        Me.lblBtmNumTwentyone.Name = "lblBtmNumTwentyone"
        Me.lblBtmNumTwentyone.Size = New System.Drawing.Size(18, 16)
        Me.lblBtmNumTwentyone.TabIndex = 44
        '
        'lblTopNumSixteen
        '
        Me.lblTopNumSixteen.Location = New System.Drawing.Point(466, 135)
        Me.lblTopNumSixteen.Name = "lblTopNumSixteen"
        Me.lblTopNumSixteen.Size = New System.Drawing.Size(18, 16)
        Me.lblTopNumSixteen.TabIndex = 0
        '
        'txtAnswerSixteen
        '
        Me.txtAnswerSixteen.Location = New System.Drawing.Point(451, 165)
        Me.txtAnswerSixteen.MaxLength = 2
        Me.txtAnswerSixteen.Name = "txtAnswerSixteen"
        Me.txtAnswerSixteen.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerSixteen.TabIndex = 16
        Me.txtAnswerSixteen.Text = ""
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(454, 150)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(12, 15)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "X"
        '
        'txtAnswerSeventeen
        '
        Me.txtAnswerSeventeen.Location = New System.Drawing.Point(526, 165)
        Me.txtAnswerSeventeen.MaxLength = 2
        Me.txtAnswerSeventeen.Name = "txtAnswerSeventeen"
        Me.txtAnswerSeventeen.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerSeventeen.TabIndex = 17
        Me.txtAnswerSeventeen.Text = ""
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(526, 150)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(12, 15)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "X"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(603, 150)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(12, 15)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "X"
        '
        'txtAnswerEighteen
        '
        Me.txtAnswerEighteen.Location = New System.Drawing.Point(603, 165)
        Me.txtAnswerEighteen.MaxLength = 2
        Me.txtAnswerEighteen.Name = "txtAnswerEighteen"
        Me.txtAnswerEighteen.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerEighteen.TabIndex = 18
        Me.txtAnswerEighteen.Text = ""
        '
        'txtAnswerNineteen
        '
        Me.txtAnswerNineteen.Location = New System.Drawing.Point(678, 165)
        Me.txtAnswerNineteen.MaxLength = 2
        Me.txtAnswerNineteen.Name = "txtAnswerNineteen"
        Me.txtAnswerNineteen.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerNineteen.TabIndex = 19
        Me.txtAnswerNineteen.Text = ""
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(678, 150)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(12, 15)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "X"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(751, 150)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(12, 15)
        Me.Label14.TabIndex = 45
        Me.Label14.Text = "X"
        '
        'txtAnswerTwenty
        '
        Me.txtAnswerTwenty.Location = New System.Drawing.Point(751, 165)
        Me.txtAnswerTwenty.MaxLength = 2
        Me.txtAnswerTwenty.Name = "txtAnswerTwenty"
        Me.txtAnswerTwenty.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerTwenty.TabIndex = 20
        Me.txtAnswerTwenty.Text = ""
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(76, 261)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(12, 15)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "X"
        '
        'txtAnswerTwentyone
        '
        Me.txtAnswerTwentyone.Location = New System.Drawing.Point(73, 276)
        Me.txtAnswerTwentyone.MaxLength = 2
        Me.txtAnswerTwentyone.Name = "txtAnswerTwentyone"
        Me.txtAnswerTwentyone.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerTwentyone.TabIndex = 21
        Me.txtAnswerTwentyone.Text = ""
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(151, 261)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(12, 15)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "X"
        '
        'txtAnswerTwentytwo
        '
        Me.txtAnswerTwentytwo.Location = New System.Drawing.Point(148, 276)
        Me.txtAnswerTwentytwo.MaxLength = 2
        Me.txtAnswerTwentytwo.Name = "txtAnswerTwentytwo"
        Me.txtAnswerTwentytwo.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerTwentytwo.TabIndex = 22
        Me.txtAnswerTwentytwo.Text = ""
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(226, 261)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(12, 15)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "X"
        '
        'txtAnswerTwentythree
        '
        Me.txtAnswerTwentythree.Location = New System.Drawing.Point(223, 276)
        Me.txtAnswerTwentythree.MaxLength = 2
        Me.txtAnswerTwentythree.Name = "txtAnswerTwentythree"
        Me.txtAnswerTwentythree.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerTwentythree.TabIndex = 23
        Me.txtAnswerTwentythree.Text = ""
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(301, 261)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(12, 15)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "X"
        '
        'txtAnswerTwentyfour
        '
        Me.txtAnswerTwentyfour.Location = New System.Drawing.Point(298, 276)
        Me.txtAnswerTwentyfour.MaxLength = 2
        Me.txtAnswerTwentyfour.Name = "txtAnswerTwentyfour"
        Me.txtAnswerTwentyfour.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerTwentyfour.TabIndex = 24
        Me.txtAnswerTwentyfour.Text = ""
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(376, 261)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(12, 15)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "X"
        '
        'txtAnswerTwentyfive
        '
        Me.txtAnswerTwentyfive.Location = New System.Drawing.Point(373, 276)
        Me.txtAnswerTwentyfive.MaxLength = 2
        Me.txtAnswerTwentyfive.Name = "txtAnswerTwentyfive"
        Me.txtAnswerTwentyfive.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerTwentyfive.TabIndex = 25
        Me.txtAnswerTwentyfive.Text = ""
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(451, 261)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(12, 15)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "X"
        '
        'txtAnswerTwentysix
        '
        Me.txtAnswerTwentysix.Location = New System.Drawing.Point(448, 276)
        Me.txtAnswerTwentysix.MaxLength = 2
        Me.txtAnswerTwentysix.Name = "txtAnswerTwentysix"
        Me.txtAnswerTwentysix.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerTwentysix.TabIndex = 26
        Me.txtAnswerTwentysix.Text = ""
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(529, 261)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(12, 15)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "X"
        '
        'txtAnswerTwentyseven
        '
        Me.txtAnswerTwentyseven.Location = New System.Drawing.Point(523, 276)
        Me.txtAnswerTwentyseven.MaxLength = 2
        Me.txtAnswerTwentyseven.Name = "txtAnswerTwentyseven"
        Me.txtAnswerTwentyseven.Size = New System.Drawing.Size(33, 20)
        Me.txtAnswerTwentyseven.TabIndex = 27
        Me.txtAnswerTwentyseven.Text = ""
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(604, 261)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(12, 15)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "X"
        '
        'txtAnswerTwentyeight
        '
        Me.txtAnswerTwentyeight.Location = New System.Drawing.Point(601, 276)
        Me.txtAnswerTwentyeight.MaxLength = 2
        Me.txtAnswerTwentyeight.Name = "txtAnswerTwentyeight"
        Me.txtAnswerTwentyeight.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerTwentyeight.TabIndex = 28
        Me.txtAnswerTwentyeight.Text = ""
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(679, 261)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(12, 15)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "X"
        '
        'txtAnswerTwentynine
        '
        Me.txtAnswerTwentynine.Location = New System.Drawing.Point(676, 276)
        Me.txtAnswerTwentynine.MaxLength = 2
        Me.txtAnswerTwentynine.Name = "txtAnswerTwentynine"
        Me.txtAnswerTwentynine.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerTwentynine.TabIndex = 29
        Me.txtAnswerTwentynine.Text = ""
        '
        'txtAnswerThirty
        '
        Me.txtAnswerThirty.Location = New System.Drawing.Point(751, 276)
        Me.txtAnswerThirty.MaxLength = 2
        Me.txtAnswerThirty.Name = "txtAnswerThirty"
        Me.txtAnswerThirty.Size = New System.Drawing.Size(30, 20)
        Me.txtAnswerThirty.TabIndex = 30
        Me.txtAnswerThirty.Text = ""
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(754, 261)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(12, 15)
        Me.Label24.TabIndex = 46
        Me.Label24.Text = "X"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuTimer, Me.mnuFinish})
        '
        'mnuTimer
        '
        Me.mnuTimer.Index = 0
        Me.mnuTimer.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuOn, Me.mnuOff})
        Me.mnuTimer.Text = "&Timer"
        '
        'mnuOff
        '
        Me.mnuOff.Index = 1
        Me.mnuOff.Shortcut = System.Windows.Forms.Shortcut.CtrlF
        Me.mnuOff.Text = "O&ff"
        '
        'mnuOn
        '
        Me.mnuOn.Index = 0
        Me.mnuOn.Shortcut = System.Windows.Forms.Shortcut.CtrlO
        Me.mnuOn.Text = "&On"
        '
        'mnuFinish
        '
        Me.mnuFinish.Index = 1
        Me.mnuFinish.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuDone, Me.mnuStop})
        Me.mnuFinish.Text = "&Finish"
        '
        'mnuDone
        '
        Me.mnuDone.Index = 0
        Me.mnuDone.Shortcut = System.Windows.Forms.Shortcut.CtrlD
        Me.mnuDone.Text = "I'm &Done!"
        '
        'mnuStop
        '
        Me.mnuStop.Index = 1
        Me.mnuStop.Shortcut = System.Windows.Forms.Shortcut.CtrlS
        Me.mnuStop.Text = "&Stop Test"
        '
        'MadMinute
        '
        Me.AcceptButton = Me.cmdDone
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.cmdStop
        Me.ClientSize = New System.Drawing.Size(844, 404)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label24, Me.txtAnswerThirty, Me.txtAnswerTwentynine, Me.Label23, Me.txtAnswerTwentyeight, Me.Label22, Me.txtAnswerTwentyseven, Me.Label19, Me.txtAnswerTwentysix, Me.Label18, Me.txtAnswerTwentyfive, Me.Label20, Me.txtAnswerTwentyfour, Me.Label21, Me.txtAnswerTwentythree, Me.Label17, Me.txtAnswerTwentytwo, Me.Label16, Me.txtAnswerTwentyone, Me.Label15, Me.txtAnswerTwenty, Me.Label14, Me.Label13, Me.txtAnswerNineteen, Me.txtAnswerEighteen, Me.Label12, Me.Label11, Me.txtAnswerSeventeen, Me.Label9, Me.txtAnswerSixteen, Me.lblTopNumSixteen, Me.lblBtmNumTwentyone, Me.lblTopNumTwentyone, Me.lblTopNumThirty, Me.lblBtmNumThirty, Me.lblBtmNumTwentynine, Me.lblTopNumTwentynine, Me.lblBtmNumTwentyeight, Me.lblBtmNumTwentytwo, Me.lblTopNumTwentytwo, Me.lblTopNumTwentysix, Me.lblBtmNumTwentyseven, Me.lblTopNumTwentyeight, Me.lblTopNumTwentyfour, Me.lblTopNumTwentythree, Me.lblBtmNumTwentythree, Me.lblBtmNumTwentyfour, Me.lblTopNumTwentyfive, Me.lblBtmNumTwenty, Me.lblBtmNumTwentyfive, Me.lblTopNumTwentyseven, Me.lblBtmNumTwentysix, Me.lblTopNumNineteen, Me.lblTopNumTwenty, Me.lblBtmNumNineteen, Me.lblBtmNumEighteen, Me.lblTopNumEighteen, Me.lblBtmNumSeventeen, Me.lblTopNumSeventeen, Me.lblBtmNumSixteen, Me.txtAnswerFifteen, Me.Label10, Me.txtAnswerFourteen, Me.Label8, Me.txtAnswerThirteen, Me.Label7, Me.txtAnswerTwelve, Me.Label5, Me.txtAnswerEleven, Me.Label4, Me.txtAnswerTen, Me.Label3, Me.txtAnswerNine, Me.Label2, Me.Label36, Me.Label35, Me.Label34, Me.Label33, Me.Label32, Me.Label31, Me.Label6, Me.Label1, Me.txtAnswerEight, Me.txtAnswerSeven, Me.txtAnswerSix, Me.lblTestActive, Me.txtAnswerFive, Me.txtAnswerFour, Me.txtAnswerThree, Me.txtAnswerTwo, Me.txtAnswerOne, Me.lblTopNumFive, Me.lblBtmNumOne, Me.lblBtmNumFourteen, Me.lblBtmNumFifteen, Me.lblTopNumFifteen, Me.lblBtmNumNine, Me.lblBtmNumEight, Me.lblTopNumTen, Me.lblBtmNumTen, Me.lblTopNumThirteen, Me.lblBtmNumTwelve, Me.lblBtmNumThirteen, Me.lblTopNumFourteen, Me.lblTopNumNine, Me.lblTopNumEight, Me.lblBtmNumSeven, Me.lblTopNumSeven, Me.lblTopNumSix, Me.lblBtmNumSix, Me.lblTopNumTwelve, Me.lblBtmNumEleven, Me.lblTopNumEleven, Me.lblBtmNumFive, Me.lblBtmNumFour, Me.lblTopNumFour, Me.lblBtmNumThree, Me.lblTopNumThree, Me.lblBtmNumTwo, Me.lblTopNumTwo, Me.lblTopNumOne, Me.txtTestActiveStat, Me.cmdDone, Me.cmdStop})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.MinimizeBox = False
        Me.Name = "MadMinute"
        Me.Text = "Mad Minute"
        Me.ResumeLayout(False)

    End Sub

End Class

Option Explicit On 

Partial Public Class MadMinute
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the form first loads, before the form is visible, so the start prompt is the first
    ''' thing the student sees.
    ''' </summary>
    Private Sub MadMinute_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs before the prompt, so it runs even when the student answers No.
        CreateNumbers()
        Me.Hide()
        If MessageBox.Show("Do you want to start?", "Mad Minute", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Timer1.Enabled = True
        Else
            ' End stops the whole process at once; the form is never shown.
            End
        End If
        ' Turns the timer state into the status text in two steps. An enabled timer gives
        ' "Active!" and a disabled one gives "Paused.".
        Dim EParse As String
        If Timer1.Enabled = True Then
            EParse = "Enabled"
        Else
            EParse = "Disabled"
        End If
        Dim LParse As String
        If EParse = "Enabled" Then
            LParse = "Active!"
        Else
            LParse = "Paused."
        End If
        txtTestActiveStat.Text = LParse
    End Sub

    ''' <summary>
    ''' Timer > On and Timer > Off start and stop the minute, and the status box shows its state.
    ''' </summary>
    Private Sub mnuOnOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOn.Click, mnuOff.Click
        Timer1.Enabled = sender Is mnuOn
        If Timer1.Enabled = True Then
            txtTestActiveStat.Text = "Active!"
        Else
            txtTestActiveStat.Text = "Paused."
        End If
    End Sub


    ''' <summary>
    ''' Recomputes all thirty products from the label text at the moment it is called. Each label
    ''' must hold a number.
    ''' </summary>
    Sub DoMath()
        ' Option Strict is not on, so both label strings are converted to numbers before
        ' multiplying. For example, "7" * "8" gives 56. Text that is not numeric throws
        ' InvalidCastException here.
        AnsOne = lblTopNumOne.Text * lblBtmNumOne.Text
        AnsTwo = lblTopNumTwo.Text * lblBtmNumTwo.Text
        AnsThree = lblTopNumThree.Text * lblBtmNumThree.Text
        AnsFour = lblTopNumFour.Text * lblBtmNumFour.Text
        AnsFive = lblTopNumFive.Text * lblBtmNumFive.Text
        AnsSix = lblTopNumSix.Text * lblBtmNumSix.Text
        AnsSeven = lblTopNumSeven.Text * lblBtmNumSeven.Text
        AnsEight = lblTopNumEight.Text * lblBtmNumEight.Text
        AnsNine = lblTopNumNine.Text * lblBtmNumNine.Text
        AnsTen = lblTopNumTen.Text * lblBtmNumTen.Text
        AnsEleven = lblTopNumEleven.Text * lblBtmNumEleven.Text
        AnsTwelve = lblTopNumTwelve.Text * lblBtmNumTwelve.Text
        AnsThirteen = lblTopNumThirteen.Text * lblBtmNumThirteen.Text
        AnsFourteen = lblTopNumFourteen.Text * lblBtmNumFourteen.Text
        AnsFifteen = lblTopNumFifteen.Text * lblBtmNumFifteen.Text
        AnsSixteen = lblTopNumSixteen.Text * lblBtmNumSixteen.Text
        AnsSeventeen = lblTopNumSeventeen.Text * lblBtmNumSeventeen.Text
        AnsEighteen = lblTopNumEighteen.Text * lblBtmNumEighteen.Text
        AnsNineteen = lblTopNumNineteen.Text * lblBtmNumNineteen.Text
        AnsTwenty = lblTopNumTwenty.Text * lblBtmNumTwenty.Text
        AnsTwentyone = lblTopNumTwentyone.Text * lblBtmNumTwentyone.Text
        AnsTwentytwo = lblTopNumTwentytwo.Text * lblBtmNumTwentytwo.Text
        AnsTwentythree = lblTopNumTwentythree.Text * lblBtmNumTwentythree.Text
        AnsTwentyfour = lblTopNumTwentyfour.Text * lblBtmNumTwentyfour.Text
        AnsTwentyfive = lblTopNumTwentyfive.Text * lblBtmNumTwentyfive.Text
        AnsTwentysix = lblTopNumTwentysix.Text * lblBtmNumTwentysix.Text
        AnsTwentyseven = lblTopNumTwentyseven.Text * lblBtmNumTwentyseven.Text
        AnsTwentyeight = lblTopNumTwentyeight.Text * lblBtmNumTwentyeight.Text
        AnsTwentynine = lblTopNumTwentynine.Text * lblBtmNumTwentynine.Text
        AnsThirty = lblTopNumThirty.Text * lblBtmNumThirty.Text
    End Sub

    Private Sub cmdDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDone.Click, mnuDone.Click
        ' The timer is stopped before the status is derived below, so the box always reads
        ' "Paused." from here on.
        Timer1.Enabled = False
        ' The box waits for OK. Because the title is empty, it shows the application title.
        MsgBox("Done? Let's see how you did...", MsgBoxStyle.OkOnly, vbNullString)

        Dim EParse As String
        If Timer1.Enabled = True Then
            EParse = "Enabled"
        Else
            EParse = "Disabled"
        End If
        Dim LParse As String
        If EParse = "Enabled" Then
            LParse = "Active!"
        Else
            LParse = "Paused."
        End If
        txtTestActiveStat.Text = LParse
        ' Must stay before the Byte conversions below, which cannot accept empty text.
        HandleNull()
        ' Each answer is converted to a Byte (0 to 255). Text that is not numeric throws
        ' InvalidCastException, and a value above 255 throws OverflowException. Either one leaves
        ' the handler before any scoring.
        Dim StuAnsOne As Byte = txtAnswerOne.Text
        Dim StuAnsTwo As Byte = txtAnswerTwo.Text
        Dim StuAnsThree As Byte = txtAnswerThree.Text
        Dim StuAnsFour As Byte = txtAnswerFour.Text
        Dim StuAnsFive As Byte = txtAnswerFive.Text
        Dim StuAnsSix As Byte = txtAnswerSix.Text
        Dim StuAnsSeven As Byte = txtAnswerSeven.Text
        Dim StuAnsEight As Byte = txtAnswerEight.Text
        Dim StuAnsNine As Byte = txtAnswerNine.Text
        Dim StuAnsTen As Byte = txtAnswerTen.Text
        Dim StuAnsEleven As Byte = txtAnswerEleven.Text
        Dim StuAnsTwelve As Byte = txtAnswerTwelve.Text
        Dim StuAnsThirteen As Byte = txtAnswerThirteen.Text
        Dim StuAnsFourteen As Byte = txtAnswerFourteen.Text
        Dim StuAnsfifteen As Byte = txtAnswerfifteen.Text
        Dim StuAnsSixteen As Byte = txtAnswerSixteen.Text
        Dim StuAnsSeventeen As Byte = txtAnswerSeventeen.Text
        Dim StuAnsEighteen As Byte = txtAnswerEighteen.Text
        Dim StuAnsNineteen As Byte = txtAnswerNineteen.Text
        Dim StuAnsTwenty As Byte = txtAnswerTwenty.Text
        Dim StuAnsTwentyone As Byte = txtAnswerTwentyone.Text
        Dim StuAnsTwentytwo As Byte = txtAnswerTwentytwo.Text
        Dim StuAnsTwentythree As Byte = txtAnswerTwentythree.Text
        Dim StuAnsTwentyfour As Byte = txtAnswerTwentyfour.Text
        Dim StuAnsTwentyfive As Byte = txtAnswerTwentyfive.Text
        Dim StuAnsTwentysix As Byte = txtAnswerTwentysix.Text
        Dim StuAnsTwentyseven As Byte = txtAnswerTwentyseven.Text
        Dim StuAnsTwentyeight As Byte = txtAnswerTwentyeight.Text
        Dim StuAnsTwentynine As Byte = txtAnswerTwentynine.Text
        Dim StuAnsThirty As Byte = txtAnswerThirty.Text
        ' Products are taken only now, after the timer stops, so they match the problems on screen
        ' when Done was pressed.
        DoMath()
        ' Scoring compares against the text as typed, not against the Byte copies above. Each
        ' match adds one, so each problem counts at most once.
        If AnsOne = txtAnswerOne.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsTwo = txtAnswerTwo.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsThree = txtAnswerThree.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsFour = txtAnswerFour.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsFive = txtAnswerFive.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsSix = txtAnswerSix.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsSeven = txtAnswerSeven.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsEight = txtAnswerEight.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsNine = txtAnswerNine.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsTen = txtAnswerTen.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsEleven = txtAnswerEleven.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsTwelve = txtAnswerTwelve.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsThirteen = txtAnswerThirteen.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsFourteen = txtAnswerFourteen.Text Then
            TotalScore = TotalScore + 1
        End If
        ' This text box's name uses a lower-case "fifteen" and the answer field uses "Fifteen", so
        ' a rename has to follow each spelling.
        If AnsFifteen = txtAnswerfifteen.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsSixteen = txtAnswerSixteen.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsSeventeen = txtAnswerSeventeen.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsEighteen = txtAnswerEighteen.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsNineteen = txtAnswerNineteen.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsTwenty = txtAnswerTwenty.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsTwentyone = txtAnswerTwentyone.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsTwentytwo = txtAnswerTwentytwo.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsTwentythree = txtAnswerTwentythree.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsTwentyfour = txtAnswerTwentyfour.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsTwentyfive = txtAnswerTwentyfive.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsTwentysix = txtAnswerTwentysix.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsTwentyseven = txtAnswerTwentyseven.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsTwentyeight = txtAnswerTwentyeight.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsTwentynine = txtAnswerTwentynine.Text Then
            TotalScore = TotalScore + 1
        End If
        If AnsThirty = txtAnswerThirty.Text Then
            TotalScore = TotalScore + 1
        End If
        ' This handler is never reset, so TotalScore holds the running total. Starting from 0 it
        ' can only end between 0 and 30, and exactly one of these thirty-one checks matches. For
        ' example, 27 correct shows only the 27 message.
        If TotalScore = 30 Then
            MsgBox("Wow! You got 30 out of thirty! Perfect!")
        End If
        If TotalScore = 29 Then
            MsgBox("You got 29 out of 30! Almost there! Keep trying!")
        End If
        If TotalScore = 28 Then
            MsgBox("You got 28 out of 30! Really close!")
        End If
        If TotalScore = 27 Then
            MsgBox("You got 27 out of 30! You're getting really good!")
        End If
        If TotalScore = 26 Then
            MsgBox("You got 26 out of 30! Nice score!")
        End If
        If TotalScore = 25 Then
            MsgBox("You got 25 out of 30! You're doing great!")
        End If
        If TotalScore = 24 Then
            MsgBox("You got 24 out of 30! You're coming along well!")
        End If
        If TotalScore = 23 Then
            MsgBox("You got 23 out of 30! Going good!")
        End If
        If TotalScore = 22 Then
            MsgBox("You got 22 out of 30! Good score!")
        End If
        If TotalScore = 21 Then
            MsgBox("You got 21 out of 30! You're getting there!")
        End If
        If TotalScore = 20 Then
            MsgBox("You got 20 out of 30! You can do it!")
        End If
        If TotalScore = 19 Then
            MsgBox("You got 19 out of 30! Don't worry, you'll get 30!")
        End If
        If TotalScore = 18 Then
            MsgBox("You got 18 out of 30! Doing well!")
        End If
        If TotalScore = 17 Then
            MsgBox("You got 17 out of 30! Keep trying!")
        End If
        If TotalScore = 16 Then
            MsgBox("You got 16 out of 30! Keep practicing!")
        End If
        If TotalScore = 15 Then
            MsgBox("You got 15 out of 30! Keep on going!")
        End If
        If TotalScore = 14 Then
            MsgBox("You got 14 out of 30! Good!")
        End If
        If TotalScore = 13 Then
            MsgBox("You got 13 out of 30! Keep it up!")
        End If
        If TotalScore = 12 Then
            MsgBox("You got 12 out of 30! You can do it, just keep practicing!")
        End If
        If TotalScore = 11 Then
            MsgBox("You got 11 out of 30! Going well!")
        End If
        If TotalScore = 10 Then
            MsgBox("You got 10 out of 30! Remember to practice!")
        End If
        If TotalScore = 9 Then
            MsgBox("You got 9 out of 30! Good start!")
        End If
        If TotalScore = 8 Then
            MsgBox("You got 8 out of 30! Keep it up and practice!")
        End If
        If TotalScore = 7 Then
            MsgBox("You got 7 out of 30! Practice!")
        End If
        If TotalScore = 6 Then
            MsgBox("You got 6 out of 30! Start practicing!")
        End If
        If TotalScore = 5 Then
            MsgBox("You got 5 out of 30! Practice!")
        End If
        If TotalScore = 4 Then
            MsgBox("You got 4 out of 30! Keep on going!")
        End If
        If TotalScore = 3 Then
            MsgBox("You got 3 out of 30! Practice every day!")
        End If
        If TotalScore = 2 Then
            MsgBox("You got 2 out of 30! Don't be disappointed, just practice!")
        End If
        If TotalScore = 1 Then
            MsgBox("You got 1 out of 30! Practice!")
        End If
        If TotalScore = 0 Then
            MsgBox("You got 0 out of 30! You need to practice!")
        End If
        ' End stops the whole process at once, right after this box. No form closing events run.
        MsgBox("The test is over.")
        End
    End Sub

End Class

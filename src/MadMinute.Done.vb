' Runs a timed multiplication test with thirty problems, each read from a top and bottom label
' with a typed answer box. On load the problems are filled in and the user is asked whether to
' start; answering No ends the program. The Timer menu items turn Timer1 on or off and update the
' status box. Done stops the timer, computes each expected product into the Ans fields, counts the
' typed answers that match into TotalScore, shows one message for that score and ends the program.
' The blank-box fill step must run before the products are computed and compared.
Option Explicit On 

Partial Public Class MadMinute
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills in the problems before asking the question, so they are already set when the timer
    ''' first starts.
    ''' </summary>
    Private Sub MadMinute_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CreateNumbers()
        Me.Hide()
        ' Only the Yes answer lets execution continue past this If, because the Else branch ends
        ' the process.
        If MessageBox.Show("Do you want to start?", "Mad Minute", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Timer1.Enabled = True
        Else
            ' End stops the whole process at once; the form is never shown.
            End
        End If
        ' The status is worked out in two steps: timer state to a word, then word to display text.
        ' The No branch never gets here, so this always ends with "Enabled" and "Active!".
        Dim TimerState As String
        If Timer1.Enabled = True Then
            TimerState = "Enabled"
        Else
            TimerState = "Disabled"
        End If
        Dim StatusText As String
        If TimerState = "Enabled" Then
            StatusText = "Active!"
        Else
            StatusText = "Paused."
        End If
        txtTestActiveStat.Text = StatusText
    End Sub

    ''' <summary>
    ''' Timer > On and Timer > Off start and stop the minute, and the status box shows its state.
    ''' </summary>
    Private Sub mnuOnOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOn.Click, mnuOff.Click
        ' One handler serves both menu items: the timer is on only when mnuOn raised the click.
        ' Clicking mnuOff disables it, so the status then reads "Paused.".
        Timer1.Enabled = sender Is mnuOn
        If Timer1.Enabled = True Then
            txtTestActiveStat.Text = "Active!"
        Else
            txtTestActiveStat.Text = "Paused."
        End If
    End Sub


    ''' <summary>
    ''' Recomputes all thirty expected answers from the labels as they read now, one Ans field per
    ''' row. The label text is converted to numbers by the multiplication, so a label of "7" over
    ''' "8" stores 56. A label that is not numeric would make that conversion throw.
    ''' </summary>
    Sub DoMath()
        ' Row one pairs lblTopNumOne with lblBtmNumOne. Every later line follows the same pattern
        ' for its own row, up to thirty.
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
        ' The last pair. Adding a row means adding a label pair here, an answer check in the Done
        ' handler, and updating the fixed count of 30 used in the messages.
        AnsThirty = lblTopNumThirty.Text * lblBtmNumThirty.Text
    End Sub

    ''' <summary>
    ''' Done can come from the button or the menu item, and both run the same scoring. Because it
    ''' finishes with End, scoring happens at most once per run.
    ''' </summary>
    Private Sub cmdDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDone.Click, mnuDone.Click
        ' The timer is stopped before the message box appears, so it does not keep running while
        ' the user reads it.
        Timer1.Enabled = False
        MsgBox("Done? Let's see how you did...", MsgBoxStyle.OkOnly, vbNullString)

        ' Timer1 was disabled just above, so this check always finds it off and the status box
        ' always shows "Paused.".
        Dim TimerState As String
        If Timer1.Enabled = True Then
            TimerState = "Enabled"
        Else
            TimerState = "Disabled"
        End If
        Dim StatusText As String
        If TimerState = "Enabled" Then
            StatusText = "Active!"
        Else
            StatusText = "Paused."
        End If
        txtTestActiveStat.Text = StatusText
        ' Fills the blank boxes before they are scored below.
        HandleNull()
        ' Products are taken here, after HandleNull, so they reflect the label values at the
        ' moment Done is pressed.
        DoMath()
        ' Scoring compares against the text as typed. Text that is not a number counts as wrong.
        ' Each match adds one, so each problem counts at most once.
        If IsNumeric(txtAnswerOne.Text) AndAlso AnsOne = txtAnswerOne.Text Then
            ' TotalScore is added to and is not set to zero in this handler, so the total builds
            ' on whatever value it already held.
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerTwo.Text) AndAlso AnsTwo = txtAnswerTwo.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerThree.Text) AndAlso AnsThree = txtAnswerThree.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerFour.Text) AndAlso AnsFour = txtAnswerFour.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerFive.Text) AndAlso AnsFive = txtAnswerFive.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerSix.Text) AndAlso AnsSix = txtAnswerSix.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerSeven.Text) AndAlso AnsSeven = txtAnswerSeven.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerEight.Text) AndAlso AnsEight = txtAnswerEight.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerNine.Text) AndAlso AnsNine = txtAnswerNine.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerTen.Text) AndAlso AnsTen = txtAnswerTen.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerEleven.Text) AndAlso AnsEleven = txtAnswerEleven.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerTwelve.Text) AndAlso AnsTwelve = txtAnswerTwelve.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerThirteen.Text) AndAlso AnsThirteen = txtAnswerThirteen.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerFourteen.Text) AndAlso AnsFourteen = txtAnswerFourteen.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerFifteen.Text) AndAlso AnsFifteen = txtAnswerFifteen.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerSixteen.Text) AndAlso AnsSixteen = txtAnswerSixteen.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerSeventeen.Text) AndAlso AnsSeventeen = txtAnswerSeventeen.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerEighteen.Text) AndAlso AnsEighteen = txtAnswerEighteen.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerNineteen.Text) AndAlso AnsNineteen = txtAnswerNineteen.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerTwenty.Text) AndAlso AnsTwenty = txtAnswerTwenty.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerTwentyone.Text) AndAlso AnsTwentyone = txtAnswerTwentyone.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerTwentytwo.Text) AndAlso AnsTwentytwo = txtAnswerTwentytwo.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerTwentythree.Text) AndAlso AnsTwentythree = txtAnswerTwentythree.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerTwentyfour.Text) AndAlso AnsTwentyfour = txtAnswerTwentyfour.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerTwentyfive.Text) AndAlso AnsTwentyfive = txtAnswerTwentyfive.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerTwentysix.Text) AndAlso AnsTwentysix = txtAnswerTwentysix.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerTwentyseven.Text) AndAlso AnsTwentyseven = txtAnswerTwentyseven.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerTwentyeight.Text) AndAlso AnsTwentyeight = txtAnswerTwentyeight.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerTwentynine.Text) AndAlso AnsTwentynine = txtAnswerTwentynine.Text Then
            TotalScore = TotalScore + 1
        End If
        ' With AndAlso, the comparison is skipped when IsNumeric fails, so text such as "abc" is
        ' never converted and simply scores nothing.
        If IsNumeric(txtAnswerThirty.Text) AndAlso AnsThirty = txtAnswerThirty.Text Then
            TotalScore = TotalScore + 1
        End If
        ' Each score from 0 to 30 matches exactly one of these checks, so exactly one message
        ' appears for it. A total outside that range matches none, and only the closing message is
        ' shown.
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
        ' End closes the whole application right after this last message, so the user cannot
        ' review the answers or start a new round.
        MsgBox("The test is over.")
        End
    End Sub

End Class

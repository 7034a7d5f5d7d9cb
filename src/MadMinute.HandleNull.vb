Option Explicit On 
Imports VB = Microsoft.VisualBasic
Partial Public Class MadMinute
    Inherits System.Windows.Forms.Form

#Region " Handle Null Values "
    ''' <summary>
    ''' Fills every blank answer box of the thirty problems so that grading finds no empty text. A
    ''' box holding any text, even only spaces, is left as typed. Each pass writes only to boxes
    ''' that are still blank, so calling this again changes nothing.
    ''' </summary>
    Public Sub HandleNull()
        ' First pass: a blank answer gets "0" when both numbers of its problem are non-zero.
        ' Comparing label text with 0 converts the text to a number, so every number label must
        ' hold numeric text; text that is not a number, such as "x", throws InvalidCastException.
        ' And does not short-circuit, so both labels are converted even when the answer is already
        ' filled in.
        If txtAnswerOne.Text = "" And lblTopNumOne.Text <> 0 And lblBtmNumOne.Text <> 0 Then
            ' CStr(0) gives the one-character text "0". Each write in this pass sits behind its
            ' own blank test, so text the user typed is never replaced here, and a box that gets
            ' "0" now fails the blank test of the second pass. Example: top "4", bottom "9", blank
            ' answer: all three tests are True, so the box becomes "0".
            txtAnswerOne.Text = CStr(0)
        End If
        ' Each test reads only its own answer box and its own two labels, so the thirty tests do
        ' not depend on one another and reordering them within a pass changes no result. Example:
        ' top "8", bottom "0", blank answer: 0 <> 0 is False, so this line writes nothing and the
        ' problem is left for the second pass.
        If txtAnswerTwo.Text = "" And lblTopNumTwo.Text <> 0 And lblBtmNumTwo.Text <> 0 Then
            txtAnswerTwo.Text = CStr(0)
        End If
        If txtAnswerThree.Text = "" And lblTopNumThree.Text <> 0 And lblBtmNumThree.Text <> 0 Then
            txtAnswerThree.Text = CStr(0)
        End If
        If txtAnswerFour.Text = "" And lblTopNumFour.Text <> 0 And lblBtmNumFour.Text <> 0 Then
            txtAnswerFour.Text = CStr(0)
        End If
        If txtAnswerFive.Text = "" And lblTopNumFive.Text <> 0 And lblBtmNumFive.Text <> 0 Then
            txtAnswerFive.Text = CStr(0)
        End If
        ' A number label that is still empty also makes this line throw, because "" does not
        ' convert to a number. HandleNull therefore needs all sixty top and bottom labels to hold
        ' numeric text before it is called, including the labels of problems whose answers are
        ' already typed.
        If txtAnswerSix.Text = "" And lblTopNumSix.Text <> 0 And lblBtmNumSix.Text <> 0 Then
            txtAnswerSix.Text = CStr(0)
        End If
        If txtAnswerSeven.Text = "" And lblTopNumSeven.Text <> 0 And lblBtmNumSeven.Text <> 0 Then
            txtAnswerSeven.Text = CStr(0)
        End If
        If txtAnswerEight.Text = "" And lblTopNumEight.Text <> 0 And lblBtmNumEight.Text <> 0 Then
            txtAnswerEight.Text = CStr(0)
        End If
        If txtAnswerNine.Text = "" And lblTopNumNine.Text <> 0 And lblBtmNumNine.Text <> 0 Then
            txtAnswerNine.Text = CStr(0)
        End If
        If txtAnswerTen.Text = "" And lblTopNumTen.Text <> 0 And lblBtmNumTen.Text <> 0 Then
            txtAnswerTen.Text = CStr(0)
        End If
        ' Negative numbers count as non-zero here: top "-2" and bottom "5" convert to -2 and 5,
        ' neither equals 0, so a blank answer becomes "0". The conversion drops leading zeros, so
        ' "07" is 7 and passes, while "00" is 0 and leaves the problem to the second pass.
        If txtAnswerEleven.Text = "" And lblTopNumEleven.Text <> 0 And lblBtmNumEleven.Text <> 0 Then
            txtAnswerEleven.Text = CStr(0)
        End If
        If txtAnswerTwelve.Text = "" And lblTopNumTwelve.Text <> 0 And lblBtmNumTwelve.Text <> 0 Then
            txtAnswerTwelve.Text = CStr(0)
        End If
        If txtAnswerThirteen.Text = "" And lblTopNumThirteen.Text <> 0 And lblBtmNumThirteen.Text <> 0 Then
            txtAnswerThirteen.Text = CStr(0)
        End If
        If txtAnswerFourteen.Text = "" And lblTopNumFourteen.Text <> 0 And lblBtmNumFourteen.Text <> 0 Then
            txtAnswerFourteen.Text = CStr(0)
        End If
        If txtAnswerFifteen.Text = "" And lblTopNumFifteen.Text <> 0 And lblBtmNumFifteen.Text <> 0 Then
            txtAnswerFifteen.Text = CStr(0)
        End If
        ' If a conversion throws, the method stops at that test. Boxes tested earlier keep any "0"
        ' already written, and no box gets "99", since the whole first pass runs before the second
        ' starts. Example: a non-numeric top number in problem sixteen leaves problems sixteen to
        ' thirty untouched by both passes.
        If txtAnswerSixteen.Text = "" And lblTopNumSixteen.Text <> 0 And lblBtmNumSixteen.Text <> 0 Then
            txtAnswerSixteen.Text = CStr(0)
        End If
        If txtAnswerSeventeen.Text = "" And lblTopNumSeventeen.Text <> 0 And lblBtmNumSeventeen.Text <> 0 Then
            txtAnswerSeventeen.Text = CStr(0)
        End If
        If txtAnswerEighteen.Text = "" And lblTopNumEighteen.Text <> 0 And lblBtmNumEighteen.Text <> 0 Then
            txtAnswerEighteen.Text = CStr(0)
        End If
        If txtAnswerNineteen.Text = "" And lblTopNumNineteen.Text <> 0 And lblBtmNumNineteen.Text <> 0 Then
            txtAnswerNineteen.Text = CStr(0)
        End If
        If txtAnswerTwenty.Text = "" And lblTopNumTwenty.Text <> 0 And lblBtmNumTwenty.Text <> 0 Then
            txtAnswerTwenty.Text = CStr(0)
        End If
        If txtAnswerTwentyone.Text = "" And lblTopNumTwentyone.Text <> 0 And lblBtmNumTwentyone.Text <> 0 Then
            txtAnswerTwentyone.Text = CStr(0)
        End If
        If txtAnswerTwentytwo.Text = "" And lblTopNumTwentytwo.Text <> 0 And lblBtmNumTwentytwo.Text <> 0 Then
            txtAnswerTwentytwo.Text = CStr(0)
        End If
        If txtAnswerTwentythree.Text = "" And lblTopNumTwentythree.Text <> 0 And lblBtmNumTwentythree.Text <> 0 Then
            txtAnswerTwentythree.Text = CStr(0)
        End If
        If txtAnswerTwentyfour.Text = "" And lblTopNumTwentyfour.Text <> 0 And lblBtmNumTwentyfour.Text <> 0 Then
            txtAnswerTwentyfour.Text = CStr(0)
        End If
        If txtAnswerTwentyfive.Text = "" And lblTopNumTwentyfive.Text <> 0 And lblBtmNumTwentyfive.Text <> 0 Then
            txtAnswerTwentyfive.Text = CStr(0)
        End If
        If txtAnswerTwentysix.Text = "" And lblTopNumTwentysix.Text <> 0 And lblBtmNumTwentysix.Text <> 0 Then
            txtAnswerTwentysix.Text = CStr(0)
        End If
        If txtAnswerTwentyseven.Text = "" And lblTopNumTwentyseven.Text <> 0 And lblBtmNumTwentyseven.Text <> 0 Then
            txtAnswerTwentyseven.Text = CStr(0)
        End If
        If txtAnswerTwentyeight.Text = "" And lblTopNumTwentyeight.Text <> 0 And lblBtmNumTwentyeight.Text <> 0 Then
            txtAnswerTwentyeight.Text = CStr(0)
        End If
        If txtAnswerTwentynine.Text = "" And lblTopNumTwentynine.Text <> 0 And lblBtmNumTwentynine.Text <> 0 Then
            txtAnswerTwentynine.Text = CStr(0)
        End If
        ' Each problem needs one test in this pass and one in the pass below. A problem left out
        ' of either pass keeps a blank answer in that case.
        If txtAnswerThirty.Text = "" And lblTopNumThirty.Text <> 0 And lblBtmNumThirty.Text <> 0 Then
            ' After this last first-pass write, the only boxes still blank are those whose top or
            ' bottom number is zero.
            txtAnswerThirty.Text = CStr(0)
        End If

        ' Second pass: a blank answer gets "99" when either number is zero. And binds tighter than
        ' Or, so each test reads as blank And (top = 0 Or bottom = 0). For numeric labels this is
        ' the exact complement of the first pass, so each blank box is written by one pass only,
        ' and after both passes none is blank. Example: top 0, bottom 7, blank answer: the first
        ' pass skips it because one number is zero, and this pass writes "99". Top 3, bottom 7 got
        ' "0" above and is skipped here because it is no longer blank.
        If txtAnswerOne.Text = "" And lblTopNumOne.Text = 0 Or txtAnswerOne.Text = "" And lblBtmNumOne.Text = 0 Then
            ' "99" is two characters, within the MaxLength of 2 set on every answer box; MaxLength
            ' limits only typing, not values set from code. Example: top 0, bottom 0, blank
            ' answer: the first pass found 0 <> 0 False, and here both halves are True, so the box
            ' becomes "99".
            txtAnswerOne.Text = CStr(99)
        End If
        ' Or does not short-circuit either, so both halves run for every problem. Both labels are
        ' converted again and the box is read twice, even when the first half is already True or
        ' the box was filled in the first pass.
        If txtAnswerTwo.Text = "" And lblTopNumTwo.Text = 0 Or txtAnswerTwo.Text = "" And lblBtmNumTwo.Text = 0 Then
            txtAnswerTwo.Text = CStr(99)
        End If
        If txtAnswerThree.Text = "" And lblTopNumThree.Text = 0 Or txtAnswerThree.Text = "" And lblBtmNumThree.Text = 0 Then
            txtAnswerThree.Text = CStr(99)
        End If
        If txtAnswerFour.Text = "" And lblTopNumFour.Text = 0 Or txtAnswerFour.Text = "" And lblBtmNumFour.Text = 0 Then
            txtAnswerFour.Text = CStr(99)
        End If
        If txtAnswerFive.Text = "" And lblTopNumFive.Text = 0 Or txtAnswerFive.Text = "" And lblBtmNumFive.Text = 0 Then
            txtAnswerFive.Text = CStr(99)
        End If
        If txtAnswerSix.Text = "" And lblTopNumSix.Text = 0 Or txtAnswerSix.Text = "" And lblBtmNumSix.Text = 0 Then
            txtAnswerSix.Text = CStr(99)
        End If
        If txtAnswerSeven.Text = "" And lblTopNumSeven.Text = 0 Or txtAnswerSeven.Text = "" And lblBtmNumSeven.Text = 0 Then
            txtAnswerSeven.Text = CStr(99)
        End If
        If txtAnswerEight.Text = "" And lblTopNumEight.Text = 0 Or txtAnswerEight.Text = "" And lblBtmNumEight.Text = 0 Then
            txtAnswerEight.Text = CStr(99)
        End If
        If txtAnswerNine.Text = "" And lblTopNumNine.Text = 0 Or txtAnswerNine.Text = "" And lblBtmNumNine.Text = 0 Then
            txtAnswerNine.Text = CStr(99)
        End If
        If txtAnswerTen.Text = "" And lblTopNumTen.Text = 0 Or txtAnswerTen.Text = "" And lblBtmNumTen.Text = 0 Then
            txtAnswerTen.Text = CStr(99)
        End If
        ' A typed answer is kept even when a number is zero. Example: top 6, bottom 0, answer "0":
        ' the blank test is False in both halves, so the condition is False and the typed "0"
        ' stays as entered.
        If txtAnswerEleven.Text = "" And lblTopNumEleven.Text = 0 Or txtAnswerEleven.Text = "" And lblBtmNumEleven.Text = 0 Then
            txtAnswerEleven.Text = CStr(99)
        End If
        If txtAnswerTwelve.Text = "" And lblTopNumTwelve.Text = 0 Or txtAnswerTwelve.Text = "" And lblBtmNumTwelve.Text = 0 Then
            txtAnswerTwelve.Text = CStr(99)
        End If
        If txtAnswerThirteen.Text = "" And lblTopNumThirteen.Text = 0 Or txtAnswerThirteen.Text = "" And lblBtmNumThirteen.Text = 0 Then
            txtAnswerThirteen.Text = CStr(99)
        End If
        If txtAnswerFourteen.Text = "" And lblTopNumFourteen.Text = 0 Or txtAnswerFourteen.Text = "" And lblBtmNumFourteen.Text = 0 Then
            txtAnswerFourteen.Text = CStr(99)
        End If
        If txtAnswerFifteen.Text = "" And lblTopNumFifteen.Text = 0 Or txtAnswerFifteen.Text = "" And lblBtmNumFifteen.Text = 0 Then
            txtAnswerFifteen.Text = CStr(99)
        End If
        If txtAnswerSixteen.Text = "" And lblTopNumSixteen.Text = 0 Or txtAnswerSixteen.Text = "" And lblBtmNumSixteen.Text = 0 Then
            txtAnswerSixteen.Text = CStr(99)
        End If
        If txtAnswerSeventeen.Text = "" And lblTopNumSeventeen.Text = 0 Or txtAnswerSeventeen.Text = "" And lblBtmNumSeventeen.Text = 0 Then
            txtAnswerSeventeen.Text = CStr(99)
        End If
        If txtAnswerEighteen.Text = "" And lblTopNumEighteen.Text = 0 Or txtAnswerEighteen.Text = "" And lblBtmNumEighteen.Text = 0 Then
            txtAnswerEighteen.Text = CStr(99)
        End If
        If txtAnswerNineteen.Text = "" And lblTopNumNineteen.Text = 0 Or txtAnswerNineteen.Text = "" And lblBtmNumNineteen.Text = 0 Then
            txtAnswerNineteen.Text = CStr(99)
        End If
        ' For numeric labels the two passes could run in either order with the same outcome, since
        ' each blank box meets exactly one of the two tests. Order matters only when a conversion
        ' throws, because it decides which boxes were written before the stop.
        If txtAnswerTwenty.Text = "" And lblTopNumTwenty.Text = 0 Or txtAnswerTwenty.Text = "" And lblBtmNumTwenty.Text = 0 Then
            txtAnswerTwenty.Text = CStr(99)
        End If
        If txtAnswerTwentyone.Text = "" And lblTopNumTwentyone.Text = 0 Or txtAnswerTwentyone.Text = "" And lblBtmNumTwentyone.Text = 0 Then
            txtAnswerTwentyone.Text = CStr(99)
        End If
        If txtAnswerTwentytwo.Text = "" And lblTopNumTwentytwo.Text = 0 Or txtAnswerTwentytwo.Text = "" And lblBtmNumTwentytwo.Text = 0 Then
            txtAnswerTwentytwo.Text = CStr(99)
        End If
        If txtAnswerTwentythree.Text = "" And lblTopNumTwentythree.Text = 0 Or txtAnswerTwentythree.Text = "" And lblBtmNumTwentythree.Text = 0 Then
            txtAnswerTwentythree.Text = CStr(99)
        End If
        If txtAnswerTwentyfour.Text = "" And lblTopNumTwentyfour.Text = 0 Or txtAnswerTwentyfour.Text = "" And lblBtmNumTwentyfour.Text = 0 Then
            txtAnswerTwentyfour.Text = CStr(99)
        End If
        If txtAnswerTwentyfive.Text = "" And lblTopNumTwentyfive.Text = 0 Or txtAnswerTwentyfive.Text = "" And lblBtmNumTwentyfive.Text = 0 Then
            txtAnswerTwentyfive.Text = CStr(99)
        End If
        If txtAnswerTwentysix.Text = "" And lblTopNumTwentysix.Text = 0 Or txtAnswerTwentysix.Text = "" And lblBtmNumTwentysix.Text = 0 Then
            txtAnswerTwentysix.Text = CStr(99)
        End If
        If txtAnswerTwentyseven.Text = "" And lblTopNumTwentyseven.Text = 0 Or txtAnswerTwentyseven.Text = "" And lblBtmNumTwentyseven.Text = 0 Then
            txtAnswerTwentyseven.Text = CStr(99)
        End If
        If txtAnswerTwentyeight.Text = "" And lblTopNumTwentyeight.Text = 0 Or txtAnswerTwentyeight.Text = "" And lblBtmNumTwentyeight.Text = 0 Then
            txtAnswerTwentyeight.Text = CStr(99)
        End If
        If txtAnswerTwentynine.Text = "" And lblTopNumTwentynine.Text = 0 Or txtAnswerTwentynine.Text = "" And lblBtmNumTwentynine.Text = 0 Then
            txtAnswerTwentynine.Text = CStr(99)
        End If
        If txtAnswerThirty.Text = "" And lblTopNumThirty.Text = 0 Or txtAnswerThirty.Text = "" And lblBtmNumThirty.Text = 0 Then
            ' Setting Text raises the TextChanged event of the box, as every write in both passes
            ' does, so any handler attached to these boxes runs from inside HandleNull, once for
            ' each box written.
            txtAnswerThirty.Text = CStr(99)
        End If
    End Sub
#End Region

End Class

Partial Public Class MadMinute
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the drill time ends. It fills in blank answers, scores all thirty problems, shows
    ''' the result and ends the program. Every number label must hold numeric text, because the
    ''' comparisons and products below convert it implicitly and non-numeric text throws.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
#Region "Variables"
        ' Holds the timer's state as a word, so the status choice below goes through text instead
        ' of the Boolean. It starts empty, but the next If assigns it on both paths before it is
        ' read.
        Dim TimerState As String = ""
        ' Receives one of two fixed status strings below. The empty start value is never shown,
        ' because both branches of the second If overwrite it.
        Dim StatusText As String = ""

        ' Disabling the timer before the first MsgBox keeps it from firing again while the modal
        ' box is processing messages. Another tick would run the whole scoring a second time on
        ' top of this one.
        Timer1.Enabled = False


        ' This box appears before any answer box is changed, so the student's own entries are
        ' still on screen while it is up.
        MsgBox("Time's up! Let's see how you did...")
        ' Timer1 was just set to False, so this test always takes the Else branch and the status
        ' box always reads "Paused."
        If Timer1.Enabled = True Then
            ' The next If compares this word with the literal "Enabled" as a plain string, so the
            ' two spellings must match exactly. If they differ, the status falls to "Paused."
            ' whatever the timer's real state.
            TimerState = "Enabled"
        Else
            TimerState = "Disabled"
        End If
        ' Maps the state word to the text the student sees. "Enabled" gives "Active!", and any
        ' other word, including the empty start value, gives "Paused."
        If TimerState = "Enabled" Then
            StatusText = "Active!"
        Else
            ' This is the text the status box receives from this method. Nothing later in the
            ' method writes to txtTestActiveStat again before End stops the program.
            StatusText = "Paused."
        End If

        ' Written after the first message box is closed and before any answer box changes. The
        ' status therefore updates while the student's entries are still untouched on screen.
        txtTestActiveStat.Text = StatusText

        'Put a 0 in the textboxes if the user hasn't put anything in them
        If txtAnswerOne.Text = "" And lblTopNumOne.Text <> 0 And lblBtmNumOne.Text <> 0 Then
            ' Both factors are non-zero here, so their product is non-zero and a filled-in 0 can
            ' never score. For example, 3 and 4 give 12, and the blank becomes 0, which is marked
            ' wrong. VB's And evaluates all three tests, so both labels are converted even when
            ' the answer box is not blank.
            txtAnswerOne.Text = 0
        End If
        ' Problem two follows the same rule as problem one. Each block reads and writes only its
        ' own box and labels, so the thirty blocks don't depend on each other's order. A label
        ' reading 0 makes the whole test false. A blank box beside 0 and 5 therefore stays blank
        ' here and is handled by the 99 pass below.
        If txtAnswerTwo.Text = "" And lblTopNumTwo.Text <> 0 And lblBtmNumTwo.Text <> 0 Then
            ' Assigning the Integer 0 to Text stores the string "0". That string later passes
            ' IsNumeric and converts back to 0 when compared with the product.
            txtAnswerTwo.Text = 0
        End If
        ' The label tests convert the text to a number before comparing. A label reading "00" or
        ' "0.0" therefore counts as zero just like "0", and leaves its box for the 99 pass.
        If txtAnswerThree.Text = "" And lblTopNumThree.Text <> 0 And lblBtmNumThree.Text <> 0 Then
            txtAnswerThree.Text = 0
        End If
        If txtAnswerFour.Text = "" And lblTopNumFour.Text <> 0 And lblBtmNumFour.Text <> 0 Then
            txtAnswerFour.Text = 0
        End If
        If txtAnswerFive.Text = "" And lblTopNumFive.Text <> 0 And lblBtmNumFive.Text <> 0 Then
            txtAnswerFive.Text = 0
        End If
        If txtAnswerSix.Text = "" And lblTopNumSix.Text <> 0 And lblBtmNumSix.Text <> 0 Then
            txtAnswerSix.Text = 0
        End If
        If txtAnswerSeven.Text = "" And lblTopNumSeven.Text <> 0 And lblBtmNumSeven.Text <> 0 Then
            txtAnswerSeven.Text = 0
        End If
        If txtAnswerEight.Text = "" And lblTopNumEight.Text <> 0 And lblBtmNumEight.Text <> 0 Then
            txtAnswerEight.Text = 0
        End If
        If txtAnswerNine.Text = "" And lblTopNumNine.Text <> 0 And lblBtmNumNine.Text <> 0 Then
            txtAnswerNine.Text = 0
        End If
        If txtAnswerTen.Text = "" And lblTopNumTen.Text <> 0 And lblBtmNumTen.Text <> 0 Then
            txtAnswerTen.Text = 0
        End If
        If txtAnswerEleven.Text = "" And lblTopNumEleven.Text <> 0 And lblBtmNumEleven.Text <> 0 Then
            txtAnswerEleven.Text = 0
        End If
        If txtAnswerTwelve.Text = "" And lblTopNumTwelve.Text <> 0 And lblBtmNumTwelve.Text <> 0 Then
            txtAnswerTwelve.Text = 0
        End If
        If txtAnswerThirteen.Text = "" And lblTopNumThirteen.Text <> 0 And lblBtmNumThirteen.Text <> 0 Then
            txtAnswerThirteen.Text = 0
        End If
        If txtAnswerFourteen.Text = "" And lblTopNumFourteen.Text <> 0 And lblBtmNumFourteen.Text <> 0 Then
            txtAnswerFourteen.Text = 0
        End If
        If txtAnswerFifteen.Text = "" And lblTopNumFifteen.Text <> 0 And lblBtmNumFifteen.Text <> 0 Then
            txtAnswerFifteen.Text = 0
        End If
        If txtAnswerSixteen.Text = "" And lblTopNumSixteen.Text <> 0 And lblBtmNumSixteen.Text <> 0 Then
            txtAnswerSixteen.Text = 0
        End If
        If txtAnswerSeventeen.Text = "" And lblTopNumSeventeen.Text <> 0 And lblBtmNumSeventeen.Text <> 0 Then
            txtAnswerSeventeen.Text = 0
        End If
        If txtAnswerEighteen.Text = "" And lblTopNumEighteen.Text <> 0 And lblBtmNumEighteen.Text <> 0 Then
            txtAnswerEighteen.Text = 0
        End If
        If txtAnswerNineteen.Text = "" And lblTopNumNineteen.Text <> 0 And lblBtmNumNineteen.Text <> 0 Then
            txtAnswerNineteen.Text = 0
        End If
        ' Like every block in this pass, the answer box counts as blank only when it is exactly
        ' "". Anything the student typed, even text that is not a number or only spaces, is left
        ' as it is for the scoring checks.
        If txtAnswerTwenty.Text = "" And lblTopNumTwenty.Text <> 0 And lblBtmNumTwenty.Text <> 0 Then
            txtAnswerTwenty.Text = 0
        End If
        If txtAnswerTwentyone.Text = "" And lblTopNumTwentyone.Text <> 0 And lblBtmNumTwentyone.Text <> 0 Then
            txtAnswerTwentyone.Text = 0
        End If
        If txtAnswerTwentytwo.Text = "" And lblTopNumTwentytwo.Text <> 0 And lblBtmNumTwentytwo.Text <> 0 Then
            txtAnswerTwentytwo.Text = 0
        End If
        If txtAnswerTwentythree.Text = "" And lblTopNumTwentythree.Text <> 0 And lblBtmNumTwentythree.Text <> 0 Then
            txtAnswerTwentythree.Text = 0
        End If
        If txtAnswerTwentyfour.Text = "" And lblTopNumTwentyfour.Text <> 0 And lblBtmNumTwentyfour.Text <> 0 Then
            txtAnswerTwentyfour.Text = 0
        End If
        If txtAnswerTwentyfive.Text = "" And lblTopNumTwentyfive.Text <> 0 And lblBtmNumTwentyfive.Text <> 0 Then
            txtAnswerTwentyfive.Text = 0
        End If
        If txtAnswerTwentysix.Text = "" And lblTopNumTwentysix.Text <> 0 And lblBtmNumTwentysix.Text <> 0 Then
            txtAnswerTwentysix.Text = 0
        End If
        If txtAnswerTwentyseven.Text = "" And lblTopNumTwentyseven.Text <> 0 And lblBtmNumTwentyseven.Text <> 0 Then
            txtAnswerTwentyseven.Text = 0
        End If
        If txtAnswerTwentyeight.Text = "" And lblTopNumTwentyeight.Text <> 0 And lblBtmNumTwentyeight.Text <> 0 Then
            txtAnswerTwentyeight.Text = 0
        End If
        If txtAnswerTwentynine.Text = "" And lblTopNumTwentynine.Text <> 0 And lblBtmNumTwentynine.Text <> 0 Then
            txtAnswerTwentynine.Text = 0
        End If
        ' Last block of the first pass. After it, each box that was blank and has two non-zero
        ' factors reads "0". The only boxes still blank are those with at least one zero factor.
        If txtAnswerThirty.Text = "" And lblTopNumThirty.Text <> 0 And lblBtmNumThirty.Text <> 0 Then
            txtAnswerThirty.Text = 0
        End If

        ' Make each answer 99 if not filled
        If txtAnswerOne.Text = "" And lblTopNumOne.Text = 0 Or txtAnswerOne.Text = "" And lblBtmNumOne.Text = 0 Then
            ' After the first block, the only blanks left are those with a zero factor, and their
            ' product is 0. Filling them with 0 would give a free point, but 99 can never equal a
            ' product with a zero factor. And binds tighter than Or, so this reads as (blank And
            ' top is 0) Or (blank And bottom is 0). This block must stay after the first one;
            ' together the two blocks leave no answer box empty.
            txtAnswerOne.Text = 99
        End If
        ' Problem two's second pass. The blank test appears in both halves of the Or, so a box
        ' that already holds text is never replaced, whether it was typed (even a typed 0) or
        ' filled by the first pass. With labels 0 and 6 and a blank box, the first half is true
        ' and the box becomes 99.
        If txtAnswerTwo.Text = "" And lblTopNumTwo.Text = 0 Or txtAnswerTwo.Text = "" And lblBtmNumTwo.Text = 0 Then
            ' The Integer 99 is stored as the string "99". The scoring check treats it as a
            ' number, and 99 against a product of 0 is a mismatch, never a point.
            txtAnswerTwo.Text = 99
        End If
        ' Or here also evaluates both halves. Both labels are converted even when the top label
        ' alone already decided the result.
        If txtAnswerThree.Text = "" And lblTopNumThree.Text = 0 Or txtAnswerThree.Text = "" And lblBtmNumThree.Text = 0 Then
            txtAnswerThree.Text = 99
        End If
        If txtAnswerFour.Text = "" And lblTopNumFour.Text = 0 Or txtAnswerFour.Text = "" And lblBtmNumFour.Text = 0 Then
            txtAnswerFour.Text = 99
        End If
        ' A problem with both factors 0 satisfies both halves at once. The box still receives 99
        ' just once, since the assignment runs a single time per If.
        If txtAnswerFive.Text = "" And lblTopNumFive.Text = 0 Or txtAnswerFive.Text = "" And lblBtmNumFive.Text = 0 Then
            txtAnswerFive.Text = 99
        End If
        If txtAnswerSix.Text = "" And lblTopNumSix.Text = 0 Or txtAnswerSix.Text = "" And lblBtmNumSix.Text = 0 Then
            txtAnswerSix.Text = 99
        End If
        If txtAnswerSeven.Text = "" And lblTopNumSeven.Text = 0 Or txtAnswerSeven.Text = "" And lblBtmNumSeven.Text = 0 Then
            txtAnswerSeven.Text = 99
        End If
        If txtAnswerEight.Text = "" And lblTopNumEight.Text = 0 Or txtAnswerEight.Text = "" And lblBtmNumEight.Text = 0 Then
            txtAnswerEight.Text = 99
        End If
        If txtAnswerNine.Text = "" And lblTopNumNine.Text = 0 Or txtAnswerNine.Text = "" And lblBtmNumNine.Text = 0 Then
            txtAnswerNine.Text = 99
        End If
        If txtAnswerTen.Text = "" And lblTopNumTen.Text = 0 Or txtAnswerTen.Text = "" And lblBtmNumTen.Text = 0 Then
            txtAnswerTen.Text = 99
        End If
        If txtAnswerEleven.Text = "" And lblTopNumEleven.Text = 0 Or txtAnswerEleven.Text = "" And lblBtmNumEleven.Text = 0 Then
            txtAnswerEleven.Text = 99
        End If
        If txtAnswerTwelve.Text = "" And lblTopNumTwelve.Text = 0 Or txtAnswerTwelve.Text = "" And lblBtmNumTwelve.Text = 0 Then
            txtAnswerTwelve.Text = 99
        End If
        If txtAnswerThirteen.Text = "" And lblTopNumThirteen.Text = 0 Or txtAnswerThirteen.Text = "" And lblBtmNumThirteen.Text = 0 Then
            txtAnswerThirteen.Text = 99
        End If
        If txtAnswerFourteen.Text = "" And lblTopNumFourteen.Text = 0 Or txtAnswerFourteen.Text = "" And lblBtmNumFourteen.Text = 0 Then
            txtAnswerFourteen.Text = 99
        End If
        If txtAnswerFifteen.Text = "" And lblTopNumFifteen.Text = 0 Or txtAnswerFifteen.Text = "" And lblBtmNumFifteen.Text = 0 Then
            txtAnswerFifteen.Text = 99
        End If
        If txtAnswerSixteen.Text = "" And lblTopNumSixteen.Text = 0 Or txtAnswerSixteen.Text = "" And lblBtmNumSixteen.Text = 0 Then
            txtAnswerSixteen.Text = 99
        End If
        If txtAnswerSeventeen.Text = "" And lblTopNumSeventeen.Text = 0 Or txtAnswerSeventeen.Text = "" And lblBtmNumSeventeen.Text = 0 Then
            txtAnswerSeventeen.Text = 99
        End If
        If txtAnswerEighteen.Text = "" And lblTopNumEighteen.Text = 0 Or txtAnswerEighteen.Text = "" And lblBtmNumEighteen.Text = 0 Then
            txtAnswerEighteen.Text = 99
        End If
        If txtAnswerNineteen.Text = "" And lblTopNumNineteen.Text = 0 Or txtAnswerNineteen.Text = "" And lblBtmNumNineteen.Text = 0 Then
            txtAnswerNineteen.Text = 99
        End If
        If txtAnswerTwenty.Text = "" And lblTopNumTwenty.Text = 0 Or txtAnswerTwenty.Text = "" And lblBtmNumTwenty.Text = 0 Then
            txtAnswerTwenty.Text = 99
        End If
        If txtAnswerTwentyone.Text = "" And lblTopNumTwentyone.Text = 0 Or txtAnswerTwentyone.Text = "" And lblBtmNumTwentyone.Text = 0 Then
            txtAnswerTwentyone.Text = 99
        End If
        If txtAnswerTwentytwo.Text = "" And lblTopNumTwentytwo.Text = 0 Or txtAnswerTwentytwo.Text = "" And lblBtmNumTwentytwo.Text = 0 Then
            txtAnswerTwentytwo.Text = 99
        End If
        If txtAnswerTwentythree.Text = "" And lblTopNumTwentythree.Text = 0 Or txtAnswerTwentythree.Text = "" And lblBtmNumTwentythree.Text = 0 Then
            txtAnswerTwentythree.Text = 99
        End If
        If txtAnswerTwentyfour.Text = "" And lblTopNumTwentyfour.Text = 0 Or txtAnswerTwentyfour.Text = "" And lblBtmNumTwentyfour.Text = 0 Then
            txtAnswerTwentyfour.Text = 99
        End If
        If txtAnswerTwentyfive.Text = "" And lblTopNumTwentyfive.Text = 0 Or txtAnswerTwentyfive.Text = "" And lblBtmNumTwentyfive.Text = 0 Then
            txtAnswerTwentyfive.Text = 99
        End If
        If txtAnswerTwentysix.Text = "" And lblTopNumTwentysix.Text = 0 Or txtAnswerTwentysix.Text = "" And lblBtmNumTwentysix.Text = 0 Then
            txtAnswerTwentysix.Text = 99
        End If
        If txtAnswerTwentyseven.Text = "" And lblTopNumTwentyseven.Text = 0 Or txtAnswerTwentyseven.Text = "" And lblBtmNumTwentyseven.Text = 0 Then
            txtAnswerTwentyseven.Text = 99
        End If
        If txtAnswerTwentyeight.Text = "" And lblTopNumTwentyeight.Text = 0 Or txtAnswerTwentyeight.Text = "" And lblBtmNumTwentyeight.Text = 0 Then
            txtAnswerTwentyeight.Text = 99
        End If
        If txtAnswerTwentynine.Text = "" And lblTopNumTwentynine.Text = 0 Or txtAnswerTwentynine.Text = "" And lblBtmNumTwentynine.Text = 0 Then
            txtAnswerTwentynine.Text = 99
        End If
        ' Last block of the second pass. Together with the first pass it leaves no box blank. Each
        ' answer box reaches scoring holding the student's text, "0" or "99".
        If txtAnswerThirty.Text = "" And lblTopNumThirty.Text = 0 Or txtAnswerThirty.Text = "" And lblBtmNumThirty.Text = 0 Then
            txtAnswerThirty.Text = 99
        End If

#End Region

#Region "Add answers"
        ' Each label pair is converted to numbers and multiplied, so 7 and 8 give 56. The
        ' comparisons below check the typed text against this product, and count text that is
        ' not a number as wrong.
        AnsOne = lblTopNumOne.Text * lblBtmNumOne.Text
        ' Problem two's product. All thirty products are computed before any scoring check runs. A
        ' non-numeric label throws here, and then no point is counted for any problem.
        AnsTwo = lblTopNumTwo.Text * lblBtmNumTwo.Text
        AnsThree = lblTopNumThree.Text * lblBtmNumThree.Text
        AnsFour = lblTopNumFour.Text * lblBtmNumFour.Text
        ' The fill passes wrote only to answer boxes, never to labels. These products therefore
        ' use the same label text the fill tests read.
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
        ' Last product. Each Ans field pairs with the labels and answer box that share its number
        ' word, so the scoring check for a problem must use the field and box with the same word.
        AnsThirty = lblTopNumThirty.Text * lblBtmNumThirty.Text

        ' Each match adds exactly one, so after all thirty checks TotalScore ends between its
        ' starting value and that value plus 30. It is not reset in this method, so it must be 0
        ' on entry for the messages below to describe this test.
        If IsNumeric(txtAnswerOne.Text) AndAlso AnsOne = txtAnswerOne.Text Then
            ' One point for problem one. Only these thirty checks change TotalScore in this
            ' method, so the score counts matching boxes and nothing else.
            TotalScore = TotalScore + 1
        End If
        ' AndAlso stops at a false IsNumeric, so the comparison runs only on numeric text;
        ' converting text such as "abc" would throw. The fill passes use And, but here the order
        ' and the short-circuit matter. Putting the comparison first would make a non-numeric
        ' answer throw instead of scoring as wrong.
        If IsNumeric(txtAnswerTwo.Text) AndAlso AnsTwo = txtAnswerTwo.Text Then
            TotalScore = TotalScore + 1
        End If
        ' The comparison is numeric, not textual. With labels 7 and 8, a typed "56" and a typed
        ' "56.0" both convert to 56 and score, while "57" does not.
        If IsNumeric(txtAnswerThree.Text) AndAlso AnsThree = txtAnswerThree.Text Then
            TotalScore = TotalScore + 1
        End If
        ' A box the first pass filled with "0" passes IsNumeric. It can only match a product of 0,
        ' which that pass never allowed, so a box left blank never earns a point here.
        If IsNumeric(txtAnswerFour.Text) AndAlso AnsFour = txtAnswerFour.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerFive.Text) AndAlso AnsFive = txtAnswerFive.Text Then
            TotalScore = TotalScore + 1
        End If
        If IsNumeric(txtAnswerSix.Text) AndAlso AnsSix = txtAnswerSix.Text Then
            TotalScore = TotalScore + 1
        End If
        ' Scoring reads only the box text and the stored product. The labels are not read again,
        ' so label text can't change a result once the products above are taken.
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
        ' Last check. Each of the thirty checks runs once whatever the earlier results were, so
        ' the final TotalScore is its starting value plus the number of matches.
        If IsNumeric(txtAnswerThirty.Text) AndAlso AnsThirty = txtAnswerThirty.Text Then
            TotalScore = TotalScore + 1
        End If

#End Region

#Region "After Questions"

        'Comment on grade
        If TotalScore = 30 Then
            ' Exactly one message matches a score from 0 to 30. Any other value shows no score
            ' message and goes straight to the closing box.
            MsgBox("Wow! You got 30 out of 30! Perfect!")
        End If
        ' These are separate If blocks, not ElseIf, so every test is still evaluated after a
        ' match. Since the tested values are all different, at most one can be true. The number
        ' inside each message is typed by hand and must agree with the value its If tests.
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
        ' Each score from 1 to 29 has its own wording, so changing one message affects only that
        ' exact score.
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
        ' The messages are for display only. None of them changes TotalScore or the answer boxes,
        ' and each box is modal, so the next test runs only after the student dismisses it.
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
        ' Reached when nothing matched, including the case where every box was blank and was
        ' filled with "0" or "99" by the passes above.
        If TotalScore = 0 Then
            ' Like the other score boxes, this one waits for the student to dismiss it before the
            ' closing box below appears.
            MsgBox("You got 0 out of 30! You need to practice!")
        End If

        ' After this box is dismissed, End stops the whole program at once without raising the
        ' form's closing events. Nothing after it runs, and the timer never ticks again.
        MsgBox("The test is over.")
        End

#End Region

    End Sub


End Class

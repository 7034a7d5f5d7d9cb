Partial Public Class MadMinute
    Inherits System.Windows.Forms.Form

    'Sub to create the random numbers to be displayed at the start of the game
    Public Sub CreateNumbers()
        ' Randomize reseeds Rnd from the system timer at the start of every round, so each round
        ' and each run gets a fresh sequence. Without it, Rnd repeats the same series of values
        ' every time the program starts. All sixty draws are made before any label is touched, so
        ' the labels and the public fields agree once this sub returns.
        Randomize()                                                         'Generate the next sequence of random numbers
        'Random Numbers 1 to 60
        RandomNumberOne = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberOne
        ' Rnd returns a Single that is at least 0 and below 1, so 9 * Rnd() + 1 runs from 1 up to
        ' but not including 10, and Int drops the fraction. The result is a whole number from 1 to
        ' 9, each with equal odds. For example, Rnd() = 0.42 gives 3.78 + 1 = 4.78, which Int
        ' turns into 4. Rnd() = 0.999 gives 9.991, which becomes 9, and Rnd() = 0 gives exactly 1,
        ' so 0 and 10 can never come out.
        RandomNumberTwo = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberTwo
        ' Every draw is independent of the others. The two numbers of one problem may be equal,
        ' and the same problem may show up more than once in a round.
        RandomNumberThree = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberThree
        ' Int hands back a Single, and storing it in a Byte is an implicit narrowing that only
        ' compiles with Option Strict Off. The value is already whole and lies from 1 to 9, well
        ' inside the Byte range of 0 to 255, so the conversion never rounds it or overflows.
        RandomNumberFour = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberFour
        RandomNumberFive = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberFive
        RandomNumberSix = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberSix
        RandomNumberSeven = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberSeven
        RandomNumberEight = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberEight
        RandomNumberNine = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberNine
        RandomNumberTen = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberTen
        RandomNumberEleven = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberEleven
        RandomNumberTwelve = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberTwelve
        RandomNumberThirteen = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberThirteen
        RandomNumberFourteen = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberFourteen
        RandomNumberFifteen = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberFifteen
        RandomNumberSixteen = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberSixteen
        RandomNumberSeventeen = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberSeventeen
        RandomNumberEighteen = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberEighteen
        RandomNumberNineteen = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberNineteen
        RandomNumberTwenty = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberTwenty
        RandomNumberTwentyone = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberTwentyone
        RandomNumberTwentytwo = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberTwentytwo
        RandomNumberTwentythree = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberTwentythree
        RandomNumberTwentyfour = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberTwentyfour
        RandomNumberTwentyfive = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberTwentyfive
        RandomNumberTwentysix = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberTwentysix
        RandomNumberTwentyseven = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberTwentyseven
        RandomNumberTwentyeight = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberTwentyeight
        RandomNumberTwentynine = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberTwentynine
        RandomNumberThirty = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberThirty
        RandomNumberThirtyone = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberThirtyone
        RandomNumberThirtytwo = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberThirtytwo
        RandomNumberThirtythree = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberThirtythree
        RandomNumberThirtyfour = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberThirtyfour
        RandomNumberThirtyfive = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberThirtyfive
        RandomNumberThirtysix = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberThirtysix
        RandomNumberThirtyseven = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberThirtyseven
        RandomNumberThirtyeight = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberThirtyeight
        RandomNumberThirtynine = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberThirtynine
        RandomNumberFourty = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberFourty
        RandomNumberFourtyone = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberFourtyone
        RandomNumberFourtytwo = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberFourtytwo
        RandomNumberFourtythree = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberFourtythree
        RandomNumberFourtyfour = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberFourtyfour
        RandomNumberFourtyfive = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberFourtyfive
        RandomNumberFourtysix = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberFourtysix
        RandomNumberFourtyseven = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberFourtyseven
        RandomNumberFourtyeight = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberFourtyeight
        RandomNumberFourtynine = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberFourtynine
        RandomNumberFifty = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberFifty
        RandomNumberFiftyone = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberFiftyone
        RandomNumberFiftytwo = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberFiftytwo
        RandomNumberFiftythree = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberFiftythree
        RandomNumberFiftyfour = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberFiftyfour
        RandomNumberFiftyfive = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberFiftyfive
        RandomNumberFiftysix = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberFiftysix
        RandomNumberFiftyseven = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberFiftyseven
        RandomNumberFiftyeight = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberFiftyeight
        RandomNumberFiftynine = Int(9 * Rnd() + 1)                                'A random number is generated for the variable RandomNumberFiftynine
        ' Sixty draws give exactly two numbers for each of the thirty problems. Adding or removing
        ' a problem means changing a field pair, a draw pair and a label pair together, or the
        ' later problems would show the wrong values.
        RandomNumberSixty = Int(9 * Rnd() + 1)                                 'A random number is generated for the variable RandomNumberSixty

        ' Fields go to labels in consecutive pairs. The odd-numbered draw goes to the top label
        ' and the next even-numbered draw to the bottom label of the same problem, so problem k
        ' shows draws 2k minus 1 and 2k. For example, problem 7 shows RandomNumberThirteen over
        ' RandomNumberFourteen. Assigning a Byte to Text turns it into its decimal string, "1" to
        ' "9", through another implicit conversion that needs Option Strict Off.
        lblTopNumOne.Text = RandomNumberOne                                    'The text for the control lblTopNumOne will be set to the number generated by the random number generator for RandomNumberOne
        lblBtmNumOne.Text = RandomNumberTwo                                    'The text for the control lblBtmNumOne will be set to the number generated by the random number generator for RandomNumberTwo
        lblTopNumTwo.Text = RandomNumberThree                                    'The text for the control lblTopNumTwo will be set to the number generated by the random number generator for RandomNumberThree
        lblBtmNumTwo.Text = RandomNumberFour                                    'The text for the control lblBtmNumTwo will be set to the number generated by the random number generator for RandomNumberFour
        lblTopNumThree.Text = RandomNumberFive                                    'The text for the control lblTopNumThree will be set to the number generated by the random number generator for RandomNumberFive
        lblBtmNumThree.Text = RandomNumberSix                                    'The text for the control lblBtmNumThree will be set to the number generated by the random number generator for RandomNumberSix
        lblTopNumFour.Text = RandomNumberSeven                                    'The text for the control lblTopNumFour will be set to the number generated by the random number generator for RandomNumberSeven
        lblBtmNumFour.Text = RandomNumberEight                                    'The text for the control lblBtmNumFour will be set to the number generated by the random number generator for RandomNumberEight
        lblTopNumFive.Text = RandomNumberNine                                    'The text for the control lblTopNumFive will be set to the number generated by the random number generator for RandomNumberNine
        lblBtmNumFive.Text = RandomNumberTen                                    'The text for the control lblBtmNumFive will be set to the number generated by the random number generator for RandomNumberTen
        lblTopNumSix.Text = RandomNumberEleven                                    'The text for the control lblTopNumSix will be set to the number generated by the random number generator for RandomNumberEleven
        lblBtmNumSix.Text = RandomNumberTwelve                                    'The text for the control lblBtmNumSix will be set to the number generated by the random number generator for RandomNumberTwelve
        lblTopNumSeven.Text = RandomNumberThirteen                                    'The text for the control lblTopNumSeven will be set to the number generated by the random number generator for RandomNumberThirteen
        lblBtmNumSeven.Text = RandomNumberFourteen                                    'The text for the control lblBtmNumSeven will be set to the number generated by the random number generator for RandomNumberFourteen
        lblTopNumEight.Text = RandomNumberFifteen                                    'The text for the control lblTopNumEight will be set to the number generated by the random number generator for RandomNumberFifteen
        lblBtmNumEight.Text = RandomNumberSixteen                                     'The text for the control lblBtmNumEight will be set to the number generated by the random number generator for RandomNumberSixteen
        lblTopNumNine.Text = RandomNumberSeventeen                                    'The text for the control lblTopNumNine will be set to the number generated by the random number generator for RandomNumberSeventeen
        lblBtmNumNine.Text = RandomNumberEighteen                                    'The text for the control lblBtmNumNine will be set to the number generated by the random number generator for RandomNumberEighteen
        lblTopNumTen.Text = RandomNumberNineteen                                    'The text for the control lblTopNumTen will be set to the number generated by the random number generator for RandomNumberNineteen
        lblBtmNumTen.Text = RandomNumberTwenty                                    'The text for the control lblBtmNumTen will be set to the number generated by the random number generator for RandomNumberTwenty
        lblTopNumEleven.Text = RandomNumberTwentyone                                    'The text for the control lblTopNumEleven will be set to the number generated by the random number generator for RandomNumberTwentyone
        lblBtmNumEleven.Text = RandomNumberTwentytwo                                    'The text for the control lblBtmNumEleven will be set to the number generated by the random number generator for RandomNumberTwentytwo
        lblTopNumTwelve.Text = RandomNumberTwentythree                                    'The text for the control lblTopNumTwelve will be set to the number generated by the random number generator for RandomNumberTwentythree
        lblBtmNumTwelve.Text = RandomNumberTwentyfour                                    'The text for the control lblBtmNumTwelve will be set to the number generated by the random number generator for RandomNumberTwentyfour
        lblTopNumThirteen.Text = RandomNumberTwentyfive                                   'The text for the control lblTopNumThirteen will be set to the number generated by the random number generator for RandomNumberTwentyfive
        lblBtmNumThirteen.Text = RandomNumberTwentysix                                    'The text for the control lblBtmNumThirteen will be set to the number generated by the random number generator for RandomNumberTwentysix
        lblTopNumFourteen.Text = RandomNumberTwentyseven                                    'The text for the control lblTopNumFourteen will be set to the number generated by the random number generator for RandomNumberTwentyseven
        lblBtmNumFourteen.Text = RandomNumberTwentyeight                                   'The text for the control lblBtmNumFourteen will be set to the number generated by the random number generator for RandomNumberTwentyeight
        lblTopNumFifteen.Text = RandomNumberTwentynine                                   'The text for the control lblTopNumFifteen will be set to the number generated by the random number generator for RandomNumberTwentynine
        lblBtmNumFifteen.Text = RandomNumberThirty                                    'The text for the control lblBtmNumFifteen will be set to the number generated by the random number generator for RandomNumberThirty
        lblTopNumSixteen.Text = RandomNumberThirtyone                                    'The text for the control lblTopNumSixteen will be set to the number generated by the random number generator for RandomNumberThirtyone
        lblBtmNumSixteen.Text = RandomNumberThirtytwo                                    'The text for the control lblBtmNumSixteen will be set to the number generated by the random number generator for RandomNumberThirtytwo
        lblTopNumSeventeen.Text = RandomNumberThirtythree                                    'The text for the control lblTopNumSeventeen will be set to the number generated by the random number generator for RandomNumberThirtythree
        lblBtmNumSeventeen.Text = RandomNumberThirtyfour                                    'The text for the control lblBtmNumSeventeen will be set to the number generated by the random number generator for RandomNumberThirtyfour
        lblTopNumEighteen.Text = RandomNumberThirtyfive                                   'The text for the control lblTopNumEighteen will be set to the number generated by the random number generator for RandomNumberThirtyfive
        lblBtmNumEighteen.Text = RandomNumberThirtysix                                    'The text for the control lblBtmNumEighteen will be set to the number generated by the random number generator for RandomNumberThirtysix
        lblTopNumNineteen.Text = RandomNumberThirtyseven                                    'The text for the control lblTopNumNineteen will be set to the number generated by the random number generator for RandomNumberThirtyseven
        lblBtmNumNineteen.Text = RandomNumberThirtyeight                                    'The text for the control lblBtmNumNineteen will be set to the number generated by the random number generator for RandomNumberThirtyeight
        lblTopNumTwenty.Text = RandomNumberThirtynine                                    'The text for the control lblTopNumTwenty will be set to the number generated by the random number generator for RandomNumberThirtynine
        lblBtmNumTwenty.Text = RandomNumberFourty                                    'The text for the control lblBtmNumTwenty will be set to the number generated by the random number generator for RandomNumberFourty
        ' From here on, each existing comment sits below the assignment it describes, not above
        ' the next one. The pairing rule is unchanged: problem 21 shows RandomNumberFourtyone over
        ' RandomNumberFourtytwo, and problem 30 ends with RandomNumberFiftynine over
        ' RandomNumberSixty.
        lblTopNumTwentyone.Text = RandomNumberFourtyone
        'The text for the control lblTopNumTwentyone will be set to the number generated by the random number generator for RandomNumberFourtyone
        lblBtmNumTwentyone.Text = RandomNumberFourtytwo
        'The text for the control lblBtmNumTwentyone will be set to the number generated by the random number generator for RandomNumberFourtytwo
        lblTopNumTwentytwo.Text = RandomNumberFourtythree
        'The text for the control lblTopNumTwentytwo will be set to the number generated by the random number generator for RandomNumberFourtythree
        lblBtmNumTwentytwo.Text = RandomNumberFourtyfour
        'The text for the control lblBtmNumTwentytwo will be set to the number generated by the random number generator for RandomNumberFourtyfour
        lblTopNumTwentythree.Text = RandomNumberFourtyfive
        'The text for the control lblTopNumTwentythree will be set to the number generated by the random number generator for RandomNumberFourtyfive
        lblBtmNumTwentythree.Text = RandomNumberFourtysix
        'The text for the control lblBtmNumTwentythree will be set to the number generated by the random number generator for RandomNumberFourtysix
        lblTopNumTwentyfour.Text = RandomNumberFourtyseven
        'The text for the control lblTopNumTwentyfour will be set to the number generated by the random number generator for RandomNumberFourtyseven
        lblBtmNumTwentyfour.Text = RandomNumberFourtyeight
        'The text for the control lblBtmNumTwentyfour will be set to the number generated by the random number generator for RandomNumberFourtyeight
        lblTopNumTwentyfive.Text = RandomNumberFourtynine
        'The text for the control lblTopNumTwentyfive will be set to the number generated by the random number generator for RandomNumberFourtynine
        lblBtmNumTwentyfive.Text = RandomNumberFifty
        'The text for the control lblBtmNumTwentyfive will be set to the number generated by the random number generator for RandomNumberFifty
        lblTopNumTwentysix.Text = RandomNumberFiftyone
        'The text for the control lblTopNumTwentysix will be set to the number generated by the random number generator for RandomNumberFiftyone
        lblBtmNumTwentysix.Text = RandomNumberFiftytwo
        'The text for the control lblBtmNumTwentysix will be set to the number generated by the random number generator for RandomNumberFiftytwo
        lblTopNumTwentyseven.Text = RandomNumberFiftythree
        'The text for the control lblTopNumTwentyseven will be set to the number generated by the random number generator for RandomNumberFiftythree
        lblBtmNumTwentyseven.Text = RandomNumberFiftyfour
        'The text for the control lblBtmNumTwentyseven will be set to the number generated by the random number generator for RandomNumberFiftyfour
        lblTopNumTwentyeight.Text = RandomNumberFiftyfive
        'The text for the control lblTopNumTwentyeight will be set to the number generated by the random number generator for RandomNumberFiftyfive
        lblBtmNumTwentyeight.Text = RandomNumberFiftysix
        'The text for the control lblBtmNumTwentyeight will be set to the number generated by the random number generator for RandomNumberFiftysix
        lblTopNumTwentynine.Text = RandomNumberFiftyseven
        'The text for the control lblTopNumTwentynine will be set to the number generated by the random number generator for RandomNumberFiftyseven
        lblBtmNumTwentynine.Text = RandomNumberFiftyeight
        'The text for the control lblBtmNumTwentynine will be set to the number generated by the random number generator for RandomNumberFiftyeight
        lblTopNumThirty.Text = RandomNumberFiftynine
        'The text for the control lblTopNumThirty will be set to the number generated by the random number generator for RandomNumberFiftynine
        lblBtmNumThirty.Text = RandomNumberSixty
        'The text for the control lblBtmNumThirty will be set to the number generated by the random number generator for RandomNumberSixty

    End Sub

    'Sub which asks the player whether to draw the game to a close
    Private Sub cmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStop.Click, mnuStop.Click
        ' The form is hidden before the prompt appears, so the problems stay out of sight while
        ' the question is open. This has to come before MessageBox.Show, because that call does
        ' not return until the pupil answers.
        Me.Hide()

        ' MessageBox.Show blocks this handler until the pupil presses a button. Only Yes ends the
        ' program. Any other result falls through to Show, so the drill comes back with the very
        ' same numbers, because nothing here calls CreateNumbers again.
        If MessageBox.Show("Are you sure you want to exit?", "Mad Minute", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ' Application.Exit asks every open form to close and ends the message loops. It
            ' returns to this handler instead of stopping at once, so any statement placed after
            ' this If block would still run.
            Application.Exit()                                             'Exit the application
        Else
            ' The same form instance is shown again with its labels untouched. The round is
            ' neither restarted nor redrawn, so the pupil sees exactly the problems that were
            ' there before pressing stop.
            Me.Show()
        End If
    End Sub

End Class

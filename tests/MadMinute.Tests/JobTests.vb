<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>One test a job, through the form as the program creates and shows it.</summary>
Public Class JobTests

    ''' <summary>
    ''' Gives the 60 label texts in problem order, the top label of problem k followed by its bottom
    ''' label, with control names built from Boxes.Word(k).
    ''' </summary>
    Private Shared Function Numbers(ByVal form As MadMinute) As String()
        Return Enumerable.Range(1, 30).SelectMany(Function(k) {form.Controls("lblTopNum" & Boxes.Word(k)).Text, form.Controls("lblBtmNum" & Boxes.Word(k)).Text}).ToArray()
    End Function

    <Fact>
    Public Sub StartAnsweredYesDrawsSixtyNumbersAndRunsTheMinute()
        ' A single Yes answers the start box; any further box during Show would fail the count
        ' check.
        Using boxes As New Boxes(DialogResult.Yes), form As New MadMinute
            form.Show()
            ' Reads the 60 draw fields by reflection; the next check expects draw 2k-1 on problem
            ' k's top label and draw 2k on its bottom one.
            Dim draws = Enumerable.Range(1, 60).Select(Function(n) CInt(GetType(MadMinute).GetField("RandomNumber" & Boxes.Word(n)).GetValue(form))).ToArray()
            Assert.All(draws, Sub(d) Assert.InRange(d, 1, 9))
            Assert.Equal(draws.Select(Function(d) CStr(d)), Numbers(form))
            Assert.Equal(1, boxes.Count)
            Assert.True(form.Visible)
            Assert.True(form.Timer1.Enabled)
            Assert.Equal("Active!", form.txtTestActiveStat.Text)
        End Using
    End Sub

    <Fact>
    Public Sub StartAnsweredNoEndsTheProgramBeforeTheDrillShows()
        ' Only the start box prints, with neither "shown" nor the returned line after it, since
        ' the program ends the process before the drill appears.
        Dim lines = Child.Run("no")
        Assert.Equal(1, lines.Length)
        Assert.StartsWith("box 1: ", lines(0))
    End Sub

    ''' <summary>I'm Done!, Finish > I'm Done! and the end of the minute all score the same way, an answer that is no number as wrong.</summary>
    <Theory>
    <InlineData("done")>
    <InlineData("menu-done")>
    <InlineData("tick")>
    Public Sub FinishingScoresTheAnswersAndEnds(ByVal scene As String)
        ' Five lines come: the start box, "shown", then boxes 2 to 4, with no returned line
        ' because finishing ends the process.
        Dim lines = Child.Run(scene)
        Assert.Equal(5, lines.Length)
        Assert.Equal("shown", lines(1))
        Assert.StartsWith("box 3: score=25 answers=", lines(3))
        ' Answers 26 to 30 are spaces, 300 and a word, all kept as typed, then blank 29 filled as
        ' 0 and blank 30, with 0 on top, filled as 99, so none of the five scores.
        Assert.EndsWith(",  ,300,twelve,0,99 status=Paused.", lines(3))
        Assert.StartsWith("box 4: score=25 ", lines(4))
    End Sub

    <Fact>
    Public Sub StopTestAnsweredNoShowsTheSameProblemsAgain()
        ' Yes answers the start box, then No answers each of the two stop boxes, raised from the
        ' button and from the menu.
        Using boxes As New Boxes(DialogResult.Yes, DialogResult.No, DialogResult.No), form As New MadMinute
            form.Show()
            Dim before = Numbers(form)
            form.cmdStop.PerformClick()
            Assert.True(form.Visible)
            form.mnuStop.PerformClick()
            Assert.Equal(3, boxes.Count)
            Assert.True(form.Visible)
            Assert.Equal(before, Numbers(form))
        End Using
    End Sub

    <Fact>
    Public Sub StopTestAnsweredYesClosesTheForm()
        ' Here Main regains control once the form closes, so the fourth line reports it disposed.
        Dim lines = Child.Run("stop")
        Assert.Equal(4, lines.Length)
        Assert.Equal("shown", lines(1))
        Assert.StartsWith("box 2: ", lines(2))
        Assert.Equal("returned, form disposed: True", lines(3))
    End Sub

    <Fact>
    Public Sub TimerMenuTurnsTheMinuteOffAndOn()
        Using boxes As New Boxes(DialogResult.Yes), form As New MadMinute
            form.Show()
            form.mnuOff.PerformClick()
            Assert.False(form.Timer1.Enabled)
            Assert.Equal("Paused.", form.txtTestActiveStat.Text)
            form.mnuOn.PerformClick()
            Assert.True(form.Timer1.Enabled)
            Assert.Equal("Active!", form.txtTestActiveStat.Text)
        End Using
    End Sub
End Class

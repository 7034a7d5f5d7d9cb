''' <summary>The rules that scoring rests on, on a form as the program creates it.</summary>
Public Class RuleTests

    <Fact>
    Public Sub HandleNullFillsOnlyBlankAnswers()
        Using form As New MadMinute
            For k = 1 To 30
                ' Every problem starts as 3 × 4 with no answer given, and the next four lines
                ' change problems 2 to 5.
                Boxes.Problem(form, k, "3", "4")
            Next
            Boxes.Problem(form, 2, "0", "4")
            Boxes.Problem(form, 3, "3", "0")
            Boxes.Problem(form, 4, "3", "4", "7")
            Boxes.Problem(form, 5, "0", "4", "x")
            ' The expectations below show how blanks are filled: a blank becomes 0, or 99 where
            ' either label is 0, so a filled blank is never the zero product; typed answers, even
            ' ones that are no number, stay as they are.
            form.HandleNull()
            Dim filled = Boxes.Typed(form)
            Assert.Equal({"0", "99", "99", "7", "x", "0"}, filled.Take(6))
            Assert.All(filled.Skip(5), Sub(a) Assert.Equal("0", a))
            ' A second call changes nothing, since the first left no blank answers to fill.
            form.HandleNull()
            Assert.Equal(filled, Boxes.Typed(form))
        End Using
    End Sub

    <Fact>
    Public Sub DoMathMultipliesEachProblemsOwnLabels()
        Using form As New MadMinute
            For k = 1 To 30
                ' Tops run 1 to 9 and bottoms 1 to 8, so swapped labels would show; k = 30 gives 4
                ' × 8 = 32, and each Ans field must hold it as a Byte to equal the CByte value.
                Boxes.Problem(form, k, CStr(k Mod 9 + 1), CStr(k \ 4 + 1))
            Next
            form.DoMath()
            For k = 1 To 30
                Assert.Equal(CByte((k Mod 9 + 1) * (k \ 4 + 1)), GetType(MadMinute).GetField("Ans" & Boxes.Word(k)).GetValue(form))
            Next
        End Using
    End Sub

    ''' <summary>Each problem's two numbers stand over its own answer box, drawn whole: tall enough and not under an X sign.</summary>
    <Fact>
    Public Sub EachProblemsNumbersStandOverItsAnswerBox()
        Using form As New MadMinute
            For k = 1 To 30
                Dim top = form.Controls("lblTopNum" & Boxes.Word(k))
                Dim bottom = form.Controls("lblBtmNum" & Boxes.Word(k))
                Dim answer = form.Controls("txtAnswer" & Boxes.Word(k))
                ' The top label sits over the bottom label, which sits over the answer box, each
                ' step 1 to 19 pixels down.
                Assert.InRange(bottom.Top - top.Top, 1, 19)
                Assert.InRange(answer.Top - bottom.Top, 1, 19)
                For Each label In {top, bottom}
                    Assert.InRange(label.Left, answer.Left, answer.Right)
                    Assert.True(label.Height >= label.Font.Height, label.Name & " is shorter than its font's line")
                    For Each sign In form.Controls.OfType(Of Label).Where(Function(l) l.Text = "X")
                        ' A label reading X may overlap a number label by at most one pixel of
                        ' width.
                        Assert.True(Drawing.Rectangle.Intersect(sign.Bounds, label.Bounds).Width <= 1, sign.Name & " covers " & label.Name)
                    Next
                Next
            Next
        End Using
    End Sub
End Class

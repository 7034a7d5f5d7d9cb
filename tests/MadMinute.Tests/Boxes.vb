''' <summary>
''' Answers the message boxes that come up, in order, from a timer that keeps ticking inside their
''' modal loops. Each box is counted, and Up is raised while it is still open.
''' </summary>
Friend Class Boxes
    Implements IDisposable

    Private ReadOnly Ticker As New Timer With {.Interval = 50}
    Private ReadOnly Answers As Queue(Of DialogResult)
    Private ReadOnly Answered As New HashSet(Of Form)
    Public Count As Integer
    Public Event Up(ByVal number As Integer)

    Public Sub New(ByVal ParamArray answers() As DialogResult)
        Me.Answers = New Queue(Of DialogResult)(answers)
        AddHandler Ticker.Tick, AddressOf Answer
        Ticker.Start()
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each box In Application.OpenForms.OfType(Of Form).ToList()
            If box.Visible AndAlso TypeOf box IsNot MadMinute AndAlso Answered.Add(box) Then
                Count += 1
                RaiseEvent Up(Count)
                box.DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
            End If
        Next
    End Sub

    ''' <summary>The open MadMinute form, or Nothing.</summary>
    Public Shared Function Drill() As MadMinute
        Return Application.OpenForms.OfType(Of MadMinute).FirstOrDefault()
    End Function

    ''' <summary>The number's name as the fields and controls spell it: 21 is "Twentyone".</summary>
    Public Shared Function Word(ByVal n As Integer) As String
        Dim small = {"", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", "Eleven",
                     "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Dim tens = {"", "", "Twenty", "Thirty", "Fourty", "Fifty", "Sixty"}
        Return If(n < 20, small(n), tens(n \ 10) & small(n Mod 10).ToLower())
    End Function

    ''' <summary>Puts numbers on problem k's labels and an answer in its box.</summary>
    Public Shared Sub Problem(ByVal form As MadMinute, ByVal k As Integer, ByVal top As String, ByVal bottom As String, Optional ByVal answer As String = "")
        form.Controls("lblTopNum" & Word(k)).Text = top
        form.Controls("lblBtmNum" & Word(k)).Text = bottom
        form.Controls("txtAnswer" & Word(k)).Text = answer
    End Sub

    ''' <summary>The text of the thirty answer boxes, problem 1 first.</summary>
    Public Shared Function Typed(ByVal form As MadMinute) As String()
        Return Enumerable.Range(1, 30).Select(Function(k) form.Controls("txtAnswer" & Word(k)).Text).ToArray()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Dispose()
    End Sub
End Class

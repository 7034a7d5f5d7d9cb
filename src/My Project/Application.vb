Namespace My
    ' The start: My.Application runs MadMinute as the main form.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MadMinute.MadMinute
        End Sub
    End Class
End Namespace

Namespace My
    'Starts the program through Visual Basic's application framework (MyType WindowsForms).
    Partial Friend Class MyApplication
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Deutsche_Radio_Player_Home.Form1
        End Sub
    End Class
End Namespace

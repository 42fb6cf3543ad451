''' <summary>
''' Entry point of the child process for the OFF test: "off" shows Form1 and clicks OFF, whose End
''' must stop the process before the exit code 3 below is reached.
''' </summary>
Module Program
    Sub Main(ByVal args() As String)
        If args.Length > 0 AndAlso args(0) = "off" Then
            Dim f As New Form1
            f.Show()
            f.Button14.PerformClick()
            Environment.Exit(3)
        End If
    End Sub
End Module

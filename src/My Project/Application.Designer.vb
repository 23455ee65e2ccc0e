Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Form1, the cardiologists' screen, is the main form. With the first command-line
        ''' argument /noncardiologists, Form10, the non-cardiologists' screen, is instead.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            If CommandLineArgs.Count > 0 AndAlso CommandLineArgs(0) = "/noncardiologists" Then
                Me.MainForm = Global.WindowsApp1.Form10
            Else
                Me.MainForm = Global.WindowsApp1.Form1
            End If
        End Sub

    End Class

End Namespace

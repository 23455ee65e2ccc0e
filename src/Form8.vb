''' <summary>
''' Centered dialog: Button3 closes it and shows Form10, while Button2 sets NonCardPrinted and
''' closes both forms.
''' </summary>
Public Class Form8

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Closing does not end this handler, so Form10 still gets shown.
        Me.Close()

        Form10.Show()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        NonCardPrinted = True
        Form10.Close()
        Me.Close()


    End Sub

    Private Sub Form8_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' New Display location
        Me.CenterToScreen()

    End Sub
End Class

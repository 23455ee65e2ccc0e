Public Class Form9

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
        Form1.Show()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Set before Form1.Close, so it already holds while Form1 closes.
        CardPrinted = True
        Form1.Close()
        Me.Close()

    End Sub

    Private Sub Form9_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.CenterToScreen()

    End Sub
End Class

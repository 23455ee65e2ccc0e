''' <summary>
''' Records the user's choice in the shared MyAnswer and NonCardPrinted values, then closes itself
''' and Form14 and shows Form10.
''' </summary>
Public Class Form16

    Private Sub Form16_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CenterToScreen()
        Form14.Hide()
        ' Default answer, so closing the form another way still leaves No.
        MyAnswer = "No"
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MyAnswer = "No"
        NonCardPrinted = True
        Me.Close()
        Form14.Close()
        Form10.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        MyAnswer = "Cancel"
        NonCardPrinted = False
        Me.Close()
        Form14.Close()
        Form10.Show()
    End Sub

End Class

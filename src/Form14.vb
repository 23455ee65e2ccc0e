''' <summary>
''' Builds a plain-text medical report from the values left on Form10, lets the user save it, and
''' controls the way back. Form10 is reached through its default instance, which Form10 hides rather
''' than closes, so its fields still hold the last scores. Saving sets NonCardPrinted, which Button2
''' reads to choose between returning to Form10 and showing Form16.
''' </summary>
Public Class Form14

    Private Sub Form14_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CenterToScreen()
        Dim report As String = "MEDICAL REPORT" & vbCrLf & vbCrLf
        ' ToShortDateString uses the current culture's short date pattern, so the same date prints
        ' differently on other machines.
        report &= "EXAM DATE: " & Form10.DateTimePicker1.Value.ToShortDateString & vbCrLf
        report &= "NAME: " & Form10.TextBox52.Text & vbCrLf
        report &= "SURNAME: " & Form10.TextBox53.Text & vbCrLf
        report &= "BIRTH DATE: " & Form10.DateTimePicker2.Value.ToShortDateString & vbCrLf
        report &= "Note#1: " & Form10.TextBox55.Text & vbCrLf
        report &= "Note#2: " & Form10.TextBox54.Text & vbCrLf
        report &= "Note#3: " & Form10.TextBox56.Text & vbCrLf & vbCrLf
        ' Each view's EF box, in the order of its check box; only the evaluated views are listed.
        Dim views() As CheckBox = {Form10.CheckBox1, Form10.CheckBox2, Form10.CheckBox3, Form10.CheckBox4, Form10.CheckBox5, Form10.CheckBox6}
        Dim efs() As TextBox = {Form10.TextBox25, Form10.TextBox26, Form10.TextBox27, Form10.TextBox47, Form10.TextBox48, Form10.TextBox49}
        ' With only views 2 and 4 checked, the report gets two lines: View 2 EF and View 4 EF.
        For i As Integer = 0 To 5
            If views(i).Checked Then report &= "View " & (i + 1) & " EF: " & efs(i).Text & " %" & vbCrLf
        Next
        report &= "TOT (views 1 to 3): " & Form10.TextBox28.Text & " %" & vbCrLf
        report &= "TOT (views 4 to 6): " & Form10.TextBox50.Text & " %" & vbCrLf
        report &= "TOTAL (SA+AP): " & Form10.TextBox51.Text & " %" & vbCrLf
        TextBox1.Text = report & vbCrLf & "OBSERVATIONS:" & vbCrLf
        ' The user completes the report after its last line.
        TextBox1.Select(TextBox1.TextLength, 0)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            IO.File.WriteAllText(SaveFileDialog1.FileName, TextBox1.Text)
            ' The flag is set only after the write returns, and cancelling the dialog leaves it as
            ' it was.
            NonCardPrinted = True
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Unsaved, Form16 warns first; its buttons close this report and show Form10.
        If NonCardPrinted Then
            Form10.Show()
            Me.Close()
        Else
            Form16.Show()
        End If
    End Sub

End Class

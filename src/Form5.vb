Public Class Form5

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CenterToScreen()
        ' The results as Form1 shows them: the WMSI boxes are shown in model "4+" only, and the
        ' right ventricle while SHowRV is set.
        Dim report As String = "MEDICAL REPORT" & vbCrLf & vbCrLf
        report &= "EXAM DATE: " & Form1.DateTimePicker1.Value.ToShortDateString & vbCrLf
        report &= "NAME: " & Form1.TextBox52.Text & vbCrLf
        report &= "SURNAME: " & Form1.TextBox53.Text & vbCrLf
        report &= "BIRTH DATE: " & Form1.DateTimePicker2.Value.ToShortDateString & vbCrLf & vbCrLf
        report &= Form1.Label22.Text & vbCrLf
        report &= "LVEF: " & Form1.TextBox33.Text & " %" & vbCrLf
        If Form1.LVEFModel = "4+" Then report &= "WMSI: " & Form1.TextBox51.Text & vbCrLf
        If SHowRV Then
            report &= "RVEF: " & Form1.TextBox50.Text & " %" & vbCrLf
            If Form1.LVEFModel = "4+" Then report &= "RV WMSI: " & Form1.TextBox54.Text & vbCrLf
        End If
        TextBox1.Text = report & vbCrLf & "OBSERVATIONS:" & vbCrLf
        ' The user completes the report after its last line.
        TextBox1.Select(TextBox1.TextLength, 0)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            IO.File.WriteAllText(SaveFileDialog1.FileName, TextBox1.Text)
            CardPrinted = True
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form1.Show()
        Me.Close()
    End Sub

End Class

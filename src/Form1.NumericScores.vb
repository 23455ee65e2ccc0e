' Manages a form's numeric-score display, its legend popup, switching to the "4+" scoring model
' and opening the report form. The handlers share several fields. LVEFModel picks the model, and
' it decides both the legend text and whether SHowPC is set. NumericScores and SHowPC are set by
' the show and hide handlers before ShowHideNumricScores runs. SHowRV decides whether the second
' control group is touched. Numbered menu items and Button1 repeat other entries by calling their
' handlers with the same sender and arguments.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each numbered menu item forwards to a named handler, so the logic for each choice lives in
    ''' one place.
    ''' </summary>
    Private Sub ToolStripMenuItem12_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem12.Click
        NormalHyperkinesiaNToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem13_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem13.Click
        MildHypokinesiaMHToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem14_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem14.Click
        HypokinesiaHToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem15_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem15.Click
        SevereHypokinesiaSHToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem16_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem16.Click
        AkinesiaAToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem17_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem17.Click
        DyskinesiaDToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem18_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem18.Click
        AneurysmANToolStripMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' SHowPC has to be set before ShowHideNumricScores runs, because that method ends by passing
    ''' the field to ShowHidePC. Under model "4+" the PC controls stay hidden even while the scores
    ''' are shown.
    ''' </summary>
    Private Sub ShowNumericScoresToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowNumericScoresToolStripMenuItem.Click
        NumericScores = True
        If LVEFModel = "4+" Then
            SHowPC = False
        Else
            SHowPC = True
        End If
        ShowHideNumricScores(NumericScores)
    End Sub

    ''' <summary>
    ''' Gives one visibility value to a fixed set of 17 labels and 16 text boxes. When SHowRV is
    ''' True, it also applies it to 9 more labels and 8 more text boxes. When SHowRV is False, that
    ''' second group is left in whatever state it already had.
    ''' </summary>
    Private Sub ShowHideNumricScores(i As Boolean)
        Label19.Visible = i
        Label1.Visible = i
        Label2.Visible = i
        Label3.Visible = i
        Label4.Visible = i
        Label5.Visible = i
        Label6.Visible = i
        Label7.Visible = i
        Label8.Visible = i
        Label9.Visible = i
        Label10.Visible = i
        Label11.Visible = i
        Label12.Visible = i
        Label13.Visible = i
        Label14.Visible = i
        Label15.Visible = i
        Label16.Visible = i
        TextBox17.Visible = i
        TextBox18.Visible = i
        TextBox19.Visible = i
        TextBox20.Visible = i
        TextBox21.Visible = i
        TextBox22.Visible = i
        TextBox23.Visible = i
        TextBox25.Visible = i
        TextBox24.Visible = i
        TextBox26.Visible = i
        TextBox27.Visible = i
        TextBox28.Visible = i
        TextBox29.Visible = i
        TextBox30.Visible = i
        TextBox31.Visible = i
        TextBox32.Visible = i
        If SHowRV = True Then


            Label20.Visible = i
            Label30.Visible = i
            Label31.Visible = i
            Label32.Visible = i
            Label33.Visible = i
            Label34.Visible = i
            Label35.Visible = i
            Label36.Visible = i
            Label37.Visible = i
            TextBox42.Visible = i
            TextBox43.Visible = i
            TextBox44.Visible = i
            TextBox45.Visible = i
            TextBox46.Visible = i
            TextBox47.Visible = i
            TextBox48.Visible = i
            TextBox49.Visible = i
        End If
        ' This passes the SHowPC field rather than i, so the caller decides the PC visibility on
        ' its own.
        ShowHidePC(SHowPC)
    End Sub

    ''' <summary>
    ''' SHowPC is cleared here so that the ShowHidePC call at the end also hides the PC controls.
    ''' </summary>
    Private Sub HideNumricScoresToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HideNumricScoresToolStripMenuItem.Click
        NumericScores = False
        SHowPC = False
        ShowHideNumricScores(NumericScores)
    End Sub

    Private Sub ShowNumericScoresToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ShowNumericScoresToolStripMenuItem1.Click
        ShowNumericScoresToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub HideNumericScoresToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HideNumericScoresToolStripMenuItem.Click
        HideNumricScoresToolStripMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Each model string is checked on its own, and at most one branch matches. For example, "4+"
    ''' gives the text Legende4, a blank line and then Legende4b. If the model matches none of the
    ''' four strings, both strings stay empty and an empty message box is shown.
    ''' </summary>
    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        Dim msg As String = ""
        Dim msg2 As String = ""


        If LVEFModel = "7" Then
            msg = Legende1 + vbCrLf + vbCrLf + Legende6
            msg2 = "Legend - 7 diagnstics model"
        End If
        If LVEFModel = "3" Then
            msg = Legende2 + vbCrLf + vbCrLf + Legende6
            msg2 = "Legend - 3 diagnstics model"
        End If
        If LVEFModel = "4" Then
            msg = Legende3 + vbCrLf + vbCrLf + Legende6
            msg2 = "Legend - 16 EF New Score Model"
        End If
        If LVEFModel = "4+" Then
            msg = Legende4 + vbCrLf + vbCrLf + Legende4b
            msg2 = "Legend - Classical Wall Motion Score Model"
        End If

        MessageBox.Show(msg, msg2, MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' LVEFModel is set again after ToutInitialiser4, so the model is "4+" afterwards whatever that
    ''' call assigns. Clearing SHowPC lines up with the show handler, which keeps PC hidden for
    ''' "4+".
    ''' </summary>
    Private Sub ClassicalWallMotionScoreToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ClassicalWallMotionScoreToolStripMenuItem1.Click
        LVEFModel = "4+"
        ToutInitialiser4()
        LVEFModel = "4+"
        Label22.Text = "Classical Wall Motion Score"
        SHowPC = False
    End Sub

    ''' <summary>
    ''' Button1 shows the same legend as clicking Label22.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Label22_Click(sender, e)
    End Sub

    ''' <summary>
    ''' This form is hidden rather than closed, so its fields and controls keep their values while
    ''' Form5 is shown.
    ''' </summary>
    Private Sub MedicalReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MedicalReportToolStripMenuItem.Click
        Form5.Show()
        Me.Hide()
    End Sub

    Private Sub MedicalReportToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles MedicalReportToolStripMenuItem1.Click
        MedicalReportToolStripMenuItem_Click(sender, e)
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is released only when disposing is True. Finally makes sure the
        ' base Dispose still runs if that release throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

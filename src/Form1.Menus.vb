' Handles the form's menu and click events: picking a scoring model, copying a segment score from
' one text box to another, showing or hiding the right-ventricle and extra label panels, switching
' coloured backgrounds, and capturing the form as a bitmap. The string field LVEFModel ("3", "4"
' and "4+", plus "7" in the lookup) chooses which FicheMode list gives the combo items and codes,
' so every model handler writes it both before and after its ToutInitialiser call. The copy
' feature is a two-click state machine held in FirstClick and SecondClick; clicking the form or
' PictureBox2 resets it. SHowRV, SHowPC, ColoredScores and col are fields shared by these
' handlers, so the order in which they are set decides what the visibility and colour routines
' show.
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' LVEFModel is set before ToutInitialiser2 so the initializer runs under model "3". It is set
    ''' again afterwards so the final value does not depend on what the initializer leaves behind.
    ''' </summary>
    Private Sub Initialiser3ValeursToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DiagnosticsModelToolStripMenuItem.Click
        LVEFModel = "3"
        ToutInitialiser2()
        LVEFModel = "3"
        ' Label22 is written last, so this text wins over any caption the initializer chain set.
        Label22.Text = "3 diagnostics Model"
    End Sub
    ''' <summary>
    ''' Loads Ctl from FicheMode2 through ChargerComboBoxes2, then writes the default text and score
    ''' again and enables the box. It also switches the whole form to model "3" and updates the
    ''' caption, so calling it for a single box changes LVEFModel for every later lookup.
    ''' </summary>
    Sub InitialiserComboBoxes2(Ctl As ComboBox, txt2 As TextBox)
        ChargerComboBoxes2(Ctl, txt2)
        Ctl.Text = "Hyperkinesia Normal (N)"
        ' Mid takes characters 8 and 9 of the text box name, and late binding turns them into a
        ' number. "TextBox45" gives "45", which lies between 42 and 49, so the score is 7;
        ' "TextBox5" gives "5", so the score is 4. A name with no digits at position 8 makes the
        ' conversion throw.
        If Mid(txt2.Name, 8, 2) > 41 And Mid(txt2.Name, 8, 2) < 50 Then
            txt2.Text = 7
        Else
            txt2.Text = 4
        End If
        Ctl.Enabled = True
        ' This is a form-wide setting: it changes which list TrouverSourceIndex searches.
        LVEFModel = "3"
        Label22.Text = "3 diagnostics Model"
    End Sub
    ''' <summary>
    ''' Clears the list before filling it, so repeated calls never duplicate entries. Items are the
    ''' Nom2 names in FicheMode2 order, so an item's position equals the index TrouverSourceIndex
    ''' returns for the same entry.
    ''' </summary>
    Sub ChargerComboBoxes2(Ctl As ComboBox, txt2 As TextBox)
        Ctl.Items.Clear()
        For n As Integer = 0 To FicheMode2.Count - 1
            Ctl.Items.Add(FicheMode2(n).Nom2)
        Next
        ' The default text and score are also written here, so reloading a box without the
        ' Initialiser routine still resets it.
        Ctl.Text = "Hyperkinesia Normal (N)"
        If Mid(txt2.Name, 8, 2) > 41 And Mid(txt2.Name, 8, 2) < 50 Then
            txt2.Text = 7
        Else
            txt2.Text = 4
        End If
    End Sub
    ''' <summary>
    ''' Same steps as the model "3" routine, but it uses FicheMode3 and leaves the form in model "4"
    ''' with the "16 EF New Score Model" caption.
    ''' </summary>
    Sub InitialiserComboBoxes3(Ctl As ComboBox, txt2 As TextBox)
        ChargerComboBoxes3(Ctl, txt2)
        Ctl.Text = "Hyperkinesia Normal (N)"
        If Mid(txt2.Name, 8, 2) > 41 And Mid(txt2.Name, 8, 2) < 50 Then
            txt2.Text = 7
        Else
            txt2.Text = 4
        End If
        Ctl.Enabled = True
        LVEFModel = "4"
        Label22.Text = "16 EF New Score Model"
    End Sub
    ''' <summary>
    ''' Rebuilds the items from the Nom3 names, in FicheMode3 order, after clearing the old ones.
    ''' </summary>
    Sub ChargerComboBoxes3(Ctl As ComboBox, txt2 As TextBox)
        Ctl.Items.Clear()
        For n As Integer = 0 To FicheMode3.Count - 1
            Ctl.Items.Add(FicheMode3(n).Nom3)
        Next
        Ctl.Text = "Hyperkinesia Normal (N)"
        If Mid(txt2.Name, 8, 2) > 41 And Mid(txt2.Name, 8, 2) < 50 Then
            txt2.Text = 7
        Else
            txt2.Text = 4
        End If
    End Sub
    ''' <summary>
    ''' Loads items from FicheMode6 through ChargerComboBoxes5. TextBox42..49 get score 7 and all
    ''' other boxes get 1, and the form is switched to model "4+".
    ''' </summary>
    Sub InitialiserComboBoxes5(Ctl As ComboBox, txt2 As TextBox)
        ChargerComboBoxes5(Ctl, txt2)
        Ctl.Text = "Hyperkinesia Normal (N)"
        ' Same name test as above: "TextBox47" gives 47, so the score is 7, while "TextBox12"
        ' gives 12, so the score is 1.
        If Mid(txt2.Name, 8, 2) > 41 And Mid(txt2.Name, 8, 2) < 50 Then
            txt2.Text = 7
        Else
            txt2.Text = 1
        End If
        Ctl.Enabled = True
        LVEFModel = "4+"
        Label22.Text = "Classical Wall Motion Score"
    End Sub
    ''' <summary>
    ''' ChargerComboBoxes4 first writes 7 for TextBox42..49, and both branches below then write 1.
    ''' Every box therefore ends at 1: for example, TextBox45 goes from 7 to 1.
    ''' </summary>
    Sub InitialiserComboBoxes4(Ctl As ComboBox, txt2 As TextBox)
        ChargerComboBoxes4(Ctl, txt2)
        Ctl.Text = "Hyperkinesia Normal (N)"
        If Mid(txt2.Name, 8, 2) > 41 And Mid(txt2.Name, 8, 2) < 50 Then
            txt2.Text = 1
        Else
            txt2.Text = 1
        End If
        Ctl.Enabled = True
        LVEFModel = "4+"
        Label22.Text = "Classical Wall Motion Score"
    End Sub
    ''' <summary>
    ''' Rebuilds the items from the Nom4 names in FicheMode4. Here the default score is 7 for
    ''' TextBox42..49 and 1 for the rest.
    ''' </summary>
    Sub ChargerComboBoxes4(Ctl As ComboBox, txt2 As TextBox)
        Ctl.Items.Clear()
        For n As Integer = 0 To FicheMode4.Count - 1
            Ctl.Items.Add(FicheMode4(n).Nom4)
        Next
        Ctl.Text = "Hyperkinesia Normal (N)"
        If Mid(txt2.Name, 8, 2) > 41 And Mid(txt2.Name, 8, 2) < 50 Then
            txt2.Text = 7
        Else
            txt2.Text = 1
        End If
    End Sub
    ''' <summary>
    ''' The routine number and the list number differ: this one reads FicheMode6 and its Nom6 names.
    ''' </summary>
    Sub ChargerComboBoxes5(Ctl As ComboBox, txt2 As TextBox)
        Ctl.Items.Clear()
        For n As Integer = 0 To FicheMode6.Count - 1
            Ctl.Items.Add(FicheMode6(n).Nom6)
        Next
        Ctl.Text = "Hyperkinesia Normal (N)"
        If Mid(txt2.Name, 8, 2) > 41 And Mid(txt2.Name, 8, 2) < 50 Then
            txt2.Text = 7
        Else
            txt2.Text = 1
        End If
    End Sub
    ''' <summary>
    ''' A second menu entry for model "3", with the same write-before-and-after order as the first.
    ''' </summary>
    Private Sub Initialiser3ValeursToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Initialiser3ValeursToolStripMenuItem1.Click
        LVEFModel = "3"
        ToutInitialiser2()
        LVEFModel = "3"
        Label22.Text = "3 diagnostics Model"
    End Sub
    ''' <summary>
    ''' LVEFModel is set on both sides of ToutInitialiser3, so the form finishes in model "4"
    ''' whatever the initializer changes.
    ''' </summary>
    Private Sub NewScoreModelToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NewScoreModelToolStripMenuItem.Click
        LVEFModel = "4"
        ToutInitialiser3()
        LVEFModel = "4"
        Label22.Text = "16 EF New Score Model"
    End Sub
    ''' <summary>
    ''' A duplicate entry point for model "4", kept step for step identical to the handler above.
    ''' </summary>
    Private Sub NewScoreModelToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NewScoreModelToolStripMenuItem1.Click
        LVEFModel = "4"
        ToutInitialiser3()
        LVEFModel = "4"
        Label22.Text = "16 EF New Score Model"
    End Sub
    ''' <summary>
    ''' The numbered menu items forward to the named status handlers, so each status keeps one
    ''' implementation whichever menu it is picked from.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem1.Click
        AkinesiaAToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub ToolStripMenuItem4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem4.Click
        HypokinesiaHToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub ToolStripMenuItem6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem6.Click
        NormalHyperkinesiaNToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub ToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem2.Click
        AkinesiaAToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub ToolStripMenuItem5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem5.Click
        DyskinesiaDToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub ToolStripMenuItem7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem7.Click
        HypokinesiaHToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub ToolStripMenuItem9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem9.Click
        NormalHyperkinesiaNToolStripMenuItem_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Switches to model "4+" in the same order as the other model handlers, and also clears the
    ''' SHowPC field.
    ''' </summary>
    Private Sub ClassicalWallMotionScoreToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ClassicalWallMotionScoreToolStripMenuItem.Click
        LVEFModel = "4+"
        ToutInitialiser4()
        LVEFModel = "4+"
        Label22.Text = "Classical Wall Motion"
        ' Only the field changes here. The PC labels update the next time ShowHidePC or ShowHideRV
        ' runs.
        SHowPC = False
    End Sub
    Private Sub ToolStripMenuItem3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem3.Click
        AkinesiaAToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub ToolStripMenuItem8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem8.Click
        DyskinesiaDToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub ToolStripMenuItem10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem10.Click
        HypokinesiaHToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub ToolStripMenuItem11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem11.Click
        NormalHyperkinesiaNToolStripMenuItem_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Copies the screen pixels that lie under Control, so any window covering the control is
    ''' captured too. The caller owns the returned Bitmap and has to dispose it.
    ''' </summary>
    Private Function TakeScreenShot(ByVal Control As Control) As Bitmap
        Dim bm = New Bitmap(Control.Width, Control.Height)
        Using g = Graphics.FromImage(bm)
            g.CopyFromScreen(Control.PointToScreen(New Point(0, 0)), New Point(0, 0), New Size(Control.Width, Control.Height))
        End Using
        Return bm
    End Function
    ''' <summary>
    ''' Keeps the result in memoryImage and disposes the previous bitmap first, so repeated captures
    ''' do not pile up.
    ''' </summary>
    Private Sub CaptureScreen()
        ' Create a graphics object from this form.
        Dim myGraphics As Graphics = Me.CreateGraphics()
        ' Take a snapshot of the size of this form.
        Dim s As Size = Me.Size
        ' Create a memory bitmap of the same size as the form.
        memoryImage?.Dispose()
        ' The bitmap has the full form size, borders included. The copy below covers only the
        ' client-area width and height from the device-context origin, so the leftover strip stays
        ' unfilled.
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)
        ' Create a graphics object from the memory bitmap.
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)
        ' Copy the screen to the form side of memory.
        Dim dc1 As IntPtr = myGraphics.GetHdc
        ' Each GetHdc must be matched by ReleaseHdc before its Graphics is used or disposed. That
        ' is why the releases come before both Dispose calls.
        Dim dc2 As IntPtr = memoryGraphics.GetHdc
        ' SourceCopy transfers the pixels unchanged, with no blending.
        BitBlt(dc2, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, dc1, 0, 0, CopyPixelOperation.SourceCopy)
        myGraphics.ReleaseHdc(dc1)
        memoryGraphics.ReleaseHdc(dc2)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub
    ''' <summary>
    ''' Each wired score box sends CurrentTextBox3 and its own text to the copy state machine. Only
    ''' TextBox1..16 and TextBox34..41 have these handlers.
    ''' </summary>
    Private Sub TextBox1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox1.Click
        CopierCollerInfo(CurrentTextBox3, TextBox1.Text)
    End Sub
    Private Sub TextBox2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox2.Click
        CopierCollerInfo(CurrentTextBox3, TextBox2.Text)
    End Sub
    Private Sub TextBox3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox3.Click
        CopierCollerInfo(CurrentTextBox3, TextBox3.Text)
    End Sub
    Private Sub TextBox4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox4.Click
        CopierCollerInfo(CurrentTextBox3, TextBox4.Text)
    End Sub
    Private Sub TextBox5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox5.Click
        CopierCollerInfo(CurrentTextBox3, TextBox5.Text)
    End Sub
    Private Sub TextBox6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox6.Click
        CopierCollerInfo(CurrentTextBox3, TextBox6.Text)
    End Sub
    Private Sub TextBox7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox7.Click
        CopierCollerInfo(CurrentTextBox3, TextBox7.Text)
    End Sub
    Private Sub TextBox8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox8.Click
        CopierCollerInfo(CurrentTextBox3, TextBox8.Text)
    End Sub
    Private Sub TextBox9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox9.Click
        CopierCollerInfo(CurrentTextBox3, TextBox9.Text)
    End Sub
    Private Sub TextBox10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox10.Click
        CopierCollerInfo(CurrentTextBox3, TextBox10.Text)
    End Sub
    Private Sub TextBox11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox11.Click
        CopierCollerInfo(CurrentTextBox3, TextBox11.Text)
    End Sub
    Private Sub TextBox12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox12.Click
        CopierCollerInfo(CurrentTextBox3, TextBox12.Text)
    End Sub
    Private Sub TextBox13_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox13.Click
        CopierCollerInfo(CurrentTextBox3, TextBox13.Text)
    End Sub
    Private Sub TextBox14_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox14.Click
        CopierCollerInfo(CurrentTextBox3, TextBox14.Text)
    End Sub
    Private Sub TextBox15_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox15.Click
        CopierCollerInfo(CurrentTextBox3, TextBox15.Text)
    End Sub
    Private Sub TextBox16_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox16.Click
        CopierCollerInfo(CurrentTextBox3, TextBox16.Text)
    End Sub
    Private Sub TextBox34_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox34.Click
        CopierCollerInfo(CurrentTextBox3, TextBox34.Text)
    End Sub
    Private Sub TextBox35_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox35.Click
        CopierCollerInfo(CurrentTextBox3, TextBox35.Text)
    End Sub
    Private Sub TextBox36_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox36.Click
        CopierCollerInfo(CurrentTextBox3, TextBox36.Text)
    End Sub
    Private Sub TextBox37_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox37.Click
        CopierCollerInfo(CurrentTextBox3, TextBox37.Text)
    End Sub
    Private Sub TextBox38_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox38.Click
        CopierCollerInfo(CurrentTextBox3, TextBox38.Text)
    End Sub
    Private Sub TextBox39_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox39.Click
        CopierCollerInfo(CurrentTextBox3, TextBox39.Text)
    End Sub
    Private Sub TextBox40_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox40.Click
        CopierCollerInfo(CurrentTextBox3, TextBox40.Text)
    End Sub
    Private Sub TextBox41_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox41.Click
        CopierCollerInfo(CurrentTextBox3, TextBox41.Text)
    End Sub
    ''' <summary>
    ''' Two clicks make one copy. Starting from 0/0, the first click sets FirstClick to -1 and looks
    ''' up the clicked code's index. The second click sees FirstClick -1, raises SecondClick,
    ''' applies SelectedMenuItemMaintenance2 and resets both flags.
    ''' </summary>
    Sub CopierCollerInfo(Sourcetextbox2 As String, sourcetext2 As String)
        ' SourceTextbox is overwritten on every click, so after the second click it holds the
        ' value passed with that click.
        SourceTextbox = Sourcetextbox2
        ' SecondClick is raised only when a first click is already pending, and that is what
        ' triggers the block at the end.
        If FirstClick = -1 Then SecondClick = -1
        ' Only a fresh sequence records SourceText. The text passed on the second click is never
        ' read.
        If FirstClick = 0 Then
            FirstClick = -1
            SourceText = sourcetext2
            TrouverSourceIndex(SourceText)
        End If
        ' Applies the index found on the first click, then returns both flags to 0, ready for the
        ' next pair.
        If SecondClick = -1 Then
            SelectedMenuItemMaintenance2(SourceIndex)
            FirstClick = 0
            SecondClick = 0
        End If
    End Sub
    ''' <summary>
    ''' Searches the list that belongs to the current model for a code equal to SText, and sets both
    ''' SourceIndex and CurrentIndex to the position found. If there is no match, or LVEFModel is
    ''' none of the four values, both indexes keep their earlier values, and the next apply step
    ''' reuses them.
    ''' </summary>
    Sub TrouverSourceIndex(SText As String)
        If LVEFModel = "7" Then
            Dim diag As Mode1

            For n As Integer = 0 To FicheMode1.Count - 1
                diag = FicheMode1(n)
                If diag.Code1 = SText Then
                    SourceIndex = n
                    CurrentIndex = n
                    ' Stopping at the first match means duplicate codes resolve to the lowest
                    ' index. It also skips the checks for the other models.
                    Exit Sub
                End If
            Next
        End If
        If LVEFModel = "3" Then
            Dim diag As Mode2

            For n As Integer = 0 To FicheMode2.Count - 1
                diag = FicheMode2(n)
                If diag.Code2 = SText Then
                    SourceIndex = n
                    CurrentIndex = n
                    Exit Sub
                End If
            Next
        End If
        If LVEFModel = "4" Then
            Dim diag As Mode3

            For n As Integer = 0 To FicheMode3.Count - 1
                diag = FicheMode3(n)
                If diag.Code3 = SText Then
                    SourceIndex = n
                    CurrentIndex = n
                    Exit Sub
                End If
            Next
        End If
        If LVEFModel = "4+" Then
            Dim diag As Mode4

            For n As Integer = 0 To FicheMode4.Count - 1
                diag = FicheMode4(n)
                If diag.Code4 = SText Then
                    SourceIndex = n
                    CurrentIndex = n
                    Exit Sub
                End If
            Next
        End If

    End Sub
    ''' <summary>
    ''' Clicking the form background cancels a pending copy by zeroing both flags and clearing the
    ''' box names.
    ''' </summary>
    Private Sub Form1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Click
        FirstClick = 0
        SecondClick = 0
        SourceTextbox = ""
        TargetTextbox = ""
    End Sub
    ''' <summary>
    ''' PictureBox2 offers the same cancel path as the form background.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox2.Click
        FirstClick = 0
        SecondClick = 0
        SourceTextbox = ""
        TargetTextbox = ""
    End Sub
    ''' <summary>
    ''' In model "4" it only shows a message and leaves the right-ventricle controls unchanged.
    ''' </summary>
    Private Sub ShowRightVentricleToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ShowRightVentricleToolStripMenuItem.Click
        If LVEFModel = "4" Then
            MessageBox.Show("You should use the 'LVEF by Classical Wall Motion Score' option to evaluate the right ventricule.",
                                              "A better option is available",
                                               MessageBoxButtons.OK,
                                               MessageBoxIcon.Information)
            Exit Sub
        End If
        ' The field is stored before the call so that ShowHidePC later sees the panel as shown.
        SHowRV = True
        ShowHideRV(SHowRV)

    End Sub

    ''' <summary>
    ''' The parameter hides the SHowRV field within this routine and drives TextBox34..50 and labels
    ''' 20, 21 and 30..37.
    ''' </summary>
    Private Sub ShowHideRV(ByVal SHowRV As Boolean)
        TextBox34.Visible = SHowRV
        TextBox35.Visible = SHowRV
        TextBox36.Visible = SHowRV
        TextBox37.Visible = SHowRV
        TextBox38.Visible = SHowRV
        TextBox39.Visible = SHowRV
        TextBox40.Visible = SHowRV
        TextBox41.Visible = SHowRV
        TextBox42.Visible = SHowRV
        TextBox43.Visible = SHowRV
        TextBox44.Visible = SHowRV
        TextBox45.Visible = SHowRV
        TextBox46.Visible = SHowRV
        TextBox47.Visible = SHowRV
        TextBox48.Visible = SHowRV
        TextBox49.Visible = SHowRV
        TextBox50.Visible = SHowRV
        Label30.Visible = SHowRV
        Label31.Visible = SHowRV
        Label32.Visible = SHowRV
        Label33.Visible = SHowRV
        Label34.Visible = SHowRV
        Label35.Visible = SHowRV
        Label36.Visible = SHowRV
        Label37.Visible = SHowRV
        Label20.Visible = SHowRV
        Label21.Visible = SHowRV
        ' TextBox54 and Label38 change only in model "4+". In any other model they keep their
        ' previous visibility, even when the panel is hidden.
        If LVEFModel = "4+" Then
            TextBox54.Visible = SHowRV
            Label38.Visible = SHowRV
        End If

        ' SHowPC here is the form field, not a parameter, so labels 56..63 follow the last stored
        ' PC setting. HideRightVentricle overrides this right after the call.
        Label56.Visible = SHowPC
        Label57.Visible = SHowPC
        Label58.Visible = SHowPC
        Label59.Visible = SHowPC
        Label60.Visible = SHowPC
        Label61.Visible = SHowPC
        Label62.Visible = SHowPC
        Label63.Visible = SHowPC
    End Sub
    ''' <summary>
    ''' The parameter hides the SHowPC field within this routine. Labels 25 and 40..55 always follow
    ''' it, but labels 56..63 also depend on the model and on the SHowRV field.
    ''' </summary>
    Private Sub ShowHidePC(ByVal SHowPC As Boolean)
        Label25.Visible = SHowPC
        Label40.Visible = SHowPC
        Label42.Visible = SHowPC
        Label43.Visible = SHowPC
        Label44.Visible = SHowPC
        Label45.Visible = SHowPC
        Label46.Visible = SHowPC
        Label47.Visible = SHowPC
        Label48.Visible = SHowPC
        Label49.Visible = SHowPC
        Label50.Visible = SHowPC
        Label51.Visible = SHowPC
        Label52.Visible = SHowPC
        Label53.Visible = SHowPC
        Label54.Visible = SHowPC
        Label55.Visible = SHowPC
        ' Labels 56..63 stay hidden in model "4+" or while SHowRV is False. For example,
        ' ShowHidePC(True) with SHowRV False shows only labels 25 and 40..55.
        If LVEFModel = "4+" Or SHowRV = False Then
            Label56.Visible = False
            Label57.Visible = False
            Label58.Visible = False
            Label59.Visible = False
            Label60.Visible = False
            Label61.Visible = False
            Label62.Visible = False
            Label63.Visible = False
        Else
            Label56.Visible = SHowPC
            Label57.Visible = SHowPC
            Label58.Visible = SHowPC
            Label59.Visible = SHowPC
            Label60.Visible = SHowPC
            Label61.Visible = SHowPC
            Label62.Visible = SHowPC
            Label63.Visible = SHowPC
        End If
    End Sub
    ''' <summary>
    ''' Writing the SHowRV field here also changes how ShowHidePC treats labels 56..63, and not just
    ''' the combo boxes.
    ''' </summary>
    Private Sub ShowComboBoxes()
        SHowRV = True
        ShowHideComboBoxes(SHowRV)
    End Sub
    ''' <summary>
    ''' Setting SHowRV to False makes later ShowHidePC calls hide labels 56..63.
    ''' </summary>
    Private Sub HideComboBoxes()
        SHowRV = False
        ShowHideComboBoxes(SHowRV)
    End Sub
    Private Sub ShowHideComboBoxes(ByVal SHowRV As Boolean)
        ComboBox1.Visible = SHowRV
        ComboBox2.Visible = SHowRV
        ComboBox3.Visible = SHowRV
        ComboBox4.Visible = SHowRV
        ComboBox5.Visible = SHowRV
        ComboBox6.Visible = SHowRV
        ComboBox7.Visible = SHowRV
        ComboBox8.Visible = SHowRV
        ComboBox9.Visible = SHowRV
        ComboBox10.Visible = SHowRV
        ComboBox11.Visible = SHowRV
        ComboBox12.Visible = SHowRV
        ComboBox13.Visible = SHowRV
        ComboBox14.Visible = SHowRV
        ComboBox15.Visible = SHowRV
        ComboBox16.Visible = SHowRV
        ComboBox17.Visible = SHowRV
        ComboBox18.Visible = SHowRV
        ComboBox19.Visible = SHowRV
        ComboBox20.Visible = SHowRV
        ComboBox21.Visible = SHowRV
        ComboBox22.Visible = SHowRV
        ComboBox23.Visible = SHowRV
        ComboBox24.Visible = SHowRV
    End Sub

    ''' <summary>
    ''' ShowHideRV sets labels 56..63 from SHowPC, so they are then forced hidden to keep them off
    ''' while the panel is hidden.
    ''' </summary>
    Private Sub HideRightVentricleToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles HideRightVentricleToolStripMenuItem.Click
        SHowRV = False
        ShowHideRV(SHowRV)
        Label56.Visible = False
        Label57.Visible = False
        Label58.Visible = False
        Label59.Visible = False
        Label60.Visible = False
        Label61.Visible = False
        Label62.Visible = False
        Label63.Visible = False
    End Sub
    ''' <summary>
    ''' Forwards to the main handler, so the model "4" check applies from this menu as well.
    ''' </summary>
    Private Sub ShowRightVentricleToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ShowRightVentricleToolStripMenuItem1.Click
        ShowRightVentricleToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub HideRightVentricleToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles HideRightVentricleToolStripMenuItem1.Click
        HideRightVentricleToolStripMenuItem_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Sets the flag first, then recolours the same 24 boxes that the non-coloured handler whitens.
    ''' </summary>
    Private Sub ColoredScoresToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ColoredScoresToolStripMenuItem.Click
        ColoredScores = True
        ReInitialiserTextboxesColor(TextBox1)
        ReInitialiserTextboxesColor(TextBox2)
        ReInitialiserTextboxesColor(TextBox3)
        ReInitialiserTextboxesColor(TextBox4)
        ReInitialiserTextboxesColor(TextBox5)
        ReInitialiserTextboxesColor(TextBox6)
        ReInitialiserTextboxesColor(TextBox7)
        ReInitialiserTextboxesColor(TextBox8)
        ReInitialiserTextboxesColor(TextBox9)
        ReInitialiserTextboxesColor(TextBox10)
        ReInitialiserTextboxesColor(TextBox11)
        ReInitialiserTextboxesColor(TextBox12)
        ReInitialiserTextboxesColor(TextBox13)
        ReInitialiserTextboxesColor(TextBox14)
        ReInitialiserTextboxesColor(TextBox16)
        ReInitialiserTextboxesColor(TextBox15)
        ReInitialiserTextboxesColor(TextBox38)
        ReInitialiserTextboxesColor(TextBox34)
        ReInitialiserTextboxesColor(TextBox35)
        ReInitialiserTextboxesColor(TextBox36)
        ReInitialiserTextboxesColor(TextBox37)
        ReInitialiserTextboxesColor(TextBox39)
        ReInitialiserTextboxesColor(TextBox40)
        ReInitialiserTextboxesColor(TextBox41)
    End Sub
    ''' <summary>
    ''' Leaves col at White, so any later code that reads col gets White until col is written again.
    ''' </summary>
    Private Sub NonColoredScoresToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NonColoredScoresToolStripMenuItem.Click
        ColoredScores = False
        col = Color.White
        TextBox34.BackColor = col
        TextBox35.BackColor = col
        TextBox36.BackColor = col
        TextBox37.BackColor = col
        TextBox38.BackColor = col
        TextBox39.BackColor = col
        TextBox40.BackColor = col
        TextBox41.BackColor = col
        TextBox1.BackColor = col
        TextBox2.BackColor = col
        TextBox3.BackColor = col
        TextBox4.BackColor = col
        TextBox5.BackColor = col
        TextBox6.BackColor = col
        TextBox7.BackColor = col
        TextBox8.BackColor = col
        TextBox9.BackColor = col
        TextBox10.BackColor = col
        TextBox11.BackColor = col
        TextBox12.BackColor = col
        TextBox13.BackColor = col
        TextBox14.BackColor = col
        TextBox15.BackColor = col
        TextBox16.BackColor = col

    End Sub
    Private Sub ColoredScoresToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ColoredScoresToolStripMenuItem1.Click
        ColoredScoresToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub NonColoredScoresToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NonColoredScoresToolStripMenuItem1.Click
        NonColoredScoresToolStripMenuItem_Click(sender, e)
    End Sub
    ''' <summary>
    ''' TextboxesColor must run first: the BackColor is read from the shared field col after that
    ''' call, not from a return value.
    ''' </summary>
    Private Sub ReInitialiserTextboxesColor(ByVal ctl As TextBox)
        TextboxesColor(ctl)
        ctl.BackColor = col
    End Sub
    ''' <summary>
    ''' Duplicate menu entries forward to a single handler per hypokinesia or aneurysm status.
    ''' </summary>
    Private Sub MildHypokinesiaToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MildHypokinesiaToolStripMenuItem.Click
        MildHypokinesiaMHToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub SevereHypokinesiaSHToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SevereHypokinesiaSHToolStripMenuItem1.Click
        SevereHypokinesiaSHToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub AneurysmANToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AneurysmANToolStripMenuItem1.Click
        AneurysmANToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub MildHypokinesiaMHToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MildHypokinesiaMHToolStripMenuItem1.Click
        MildHypokinesiaMHToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub SevereHypokinesiaSHToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SevereHypokinesiaSHToolStripMenuItem2.Click
        SevereHypokinesiaSHToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub AneurysmANToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AneurysmANToolStripMenuItem2.Click
        AneurysmANToolStripMenuItem_Click(sender, e)
    End Sub
End Class

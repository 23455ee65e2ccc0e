' Scores up to six evaluation areas. Each area has a check box that includes or excludes it, and
' Calcultotal2a turns the checked areas' text values into per-area scores, totals and a grand
' total, with a warning when the score is low. Menu handlers reset the form according to UsedScore
' (0 calls ToutReInitialiser, any other value calls ToutReInitialiser2) and then switch areas on
' or off. They rely on the CheckedChanged handlers to update labels, visibility and totals.
' FirstClick and SecondClick drive a two-click action over six score boxes: the first click looks
' up the clicked text among the Mode5 records of FicheMode5, and the second click applies that
' record's index. StartupSwitch and OneBoxChecked decide when checking or unchecking an area
' triggers a recalculation.
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One record of FicheMode5. TrouverSourceIndex2 matches a clicked box's text against Code5 and
    ''' takes Pourcentage5 from the first match.
    ''' </summary>
    Public Structure Mode5
        Dim cle5 As String
        Dim Code5 As String
        Dim Nom5 As String
        Dim Pourcentage5 As Decimal
        Dim Couleur5 As String
    End Structure

    ''' <summary>
    ''' Rebuilds the six area values from their text boxes and shows each one rounded to a whole
    ''' number. It then shows the two totals and the grand total and may warn. The check box
    ''' handlers and several menu handlers call it after the set of evaluated areas changes.
    ''' </summary>
    Private Sub Calcultotal2a()

        ' IIf is an ordinary function that evaluates both arguments, so CDec converts each text
        ' even when its box is unchecked, and a text it cannot convert raises an exception here.
        ' An unchecked area contributes 0.
        Ef1 = IIf(CheckBox1.Checked, CDec(TextBox13.Text), 0)
        Ef2 = IIf(CheckBox2.Checked, CDec(TextBox17.Text), 0)
        Ef3 = IIf(CheckBox3.Checked, CDec(TextBox21.Text), 0)
        Ef4 = IIf(CheckBox4.Checked, CDec(TextBox38.Text), 0)
        Ef5 = IIf(CheckBox5.Checked, CDec(TextBox41.Text), 0)
        Ef6 = IIf(CheckBox6.Checked, CDec(TextBox44.Text), 0)
        ' The "##" format has no mandatory digits, so zero would display as an empty string, which
        ' is why the IIf writes "0" instead. Other values round to whole numbers, so 37.6 shows as
        ' "38".
        TextBox25.Text = IIf(Ef1 = 0, "0", Format(Ef1, "##"))
        TextBox26.Text = IIf(Ef2 = 0, "0", Format(Ef2, "##"))
        TextBox27.Text = IIf(Ef3 = 0, "0", Format(Ef3, "##"))
        TextBox47.Text = IIf(Ef4 = 0, "0", Format(Ef4, "##"))
        TextBox48.Text = IIf(Ef5 = 0, "0", Format(Ef5, "##"))
        TextBox49.Text = IIf(Ef6 = 0, "0", Format(Ef6, "##"))
        ' EfTotal1 and EfTotal2 are displayed only after GetTotal1 runs, and EfGrandTotal only
        ' after GetGrandTotal3 runs, so each call must stay ahead of the lines that display its
        ' results.
        GetTotal1()
        TextBox28.Text = IIf(EfTotal1 = 0, "0", Format(EfTotal1, "##"))
        TextBox50.Text = IIf(EfTotal2 = 0, "0", Format(EfTotal2, "##"))
        GetGrandTotal3()
        TextBox51.Text = IIf(EfGrandTotal = 0, "0", Format(EfGrandTotal, "##"))
        ' With EfGrandTotalCounter at 0 no warning is shown. Otherwise a grand total of 9.5
        ' triggers the warning, while exactly 10 does not.
        If EfGrandTotalCounter = 0 Then Exit Sub
        If EfGrandTotal < 10 Then MessageBox.Show("WARNING / ERROR : The computed score is now under 10%", "WARNING / ERROR", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub


    ''' <summary>
    ''' TextBox1, 5, 9, 29, 32 and 35 all send their clicks to the same two-click handler, so any of
    ''' them can serve as the first or the second click.
    ''' </summary>
    Private Sub TextBox1_Click(sender As Object, e As EventArgs) Handles TextBox1.Click
        CopierCollerInfo2(TextBox1)
    End Sub
    ''' <summary>
    ''' With both flags at 0, a click stores the clicked box's text and back color and looks up its
    ''' record. The next click on any of the six boxes passes the index found on the first click to
    ''' SelectedMenuItemMaintenance5 and clears both flags. The text of the second box is not passed
    ''' on.
    ''' </summary>
    Public Sub CopierCollerInfo2(txt As TextBox)
        ' This test has to come before the first-click branch. If it came after, a first click
        ' would set FirstClick to -1 and then fall straight into the second-click branch in the
        ' same call.
        If FirstClick = -1 Then SecondClick = -1
        If FirstClick = 0 Then  ' aucune case de saisie Evaluation n'a été précédement sélectionnée
            FirstClick = -1
            SourceText = txt.Text
            SourceColor = txt.BackColor
            ' If no record matches, CurrentIndex keeps the value from an earlier lookup, and the
            ' next click passes that value on.
            TrouverSourceIndex2(SourceText)
        End If
        If SecondClick = -1 Then
            SelectedMenuItemMaintenance5(CurrentIndex)
            FirstClick = 0
            SecondClick = 0

        End If
    End Sub

    ''' <summary>
    ''' Linear search that reads FicheMode5 by the string keys "0" up to Count-1. The first record
    ''' whose Code5 equals the text wins, so duplicate codes resolve to the lowest index. With no
    ''' match, SourceIndex, CurrentIndex and SourcePourcentage keep their previous values.
    ''' </summary>
    Public Sub TrouverSourceIndex2(SText As String)
        Dim F5 As Mode5
        Dim i As Integer

        For i = 0 To FicheMode5.Count - 1
            ' Items are read by their index written as text, so the collection must hold the keys
            ' "0" through Count-1 for each step of the loop to find an item.
            F5 = FicheMode5.Item(i.ToString)
            If F5.Code5 = SText Then
                SourceIndex = i
                CurrentIndex = i
                SourcePourcentage = F5.Pourcentage5
                Exit For
            End If
        Next
    End Sub

    Private Sub TextBox5_Click(sender As Object, e As EventArgs) Handles TextBox5.Click
        CopierCollerInfo2(TextBox5)
    End Sub

    Private Sub TextBox9_Click(sender As Object, e As EventArgs) Handles TextBox9.Click
        CopierCollerInfo2(TextBox9)
    End Sub

    Private Sub TextBox29_Click(sender As Object, e As EventArgs) Handles TextBox29.Click
        CopierCollerInfo2(TextBox29)
    End Sub

    Private Sub TextBox32_Click(sender As Object, e As EventArgs) Handles TextBox32.Click
        CopierCollerInfo2(TextBox32)
    End Sub

    Private Sub TextBox35_Click(sender As Object, e As EventArgs) Handles TextBox35.Click
        CopierCollerInfo2(TextBox35)
    End Sub

    ''' <summary>
    ''' Clicking the form background or any of the pictures below clears both flags, which cancels a
    ''' pending first click so the next score-box click starts a new pair.
    ''' </summary>
    Private Sub Form10_Click(sender As Object, e As EventArgs) Handles Me.Click
        FirstClick = 0
        SecondClick = 0
    End Sub
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        FirstClick = 0
        SecondClick = 0
    End Sub
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        FirstClick = 0
        SecondClick = 0
    End Sub
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        FirstClick = 0
        SecondClick = 0
    End Sub
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        FirstClick = 0
        SecondClick = 0
    End Sub
    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        FirstClick = 0
        SecondClick = 0
    End Sub
    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        FirstClick = 0
        SecondClick = 0
    End Sub
    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        FirstClick = 0
        SecondClick = 0
    End Sub

    ''' <summary>
    ''' Switches the six score boxes to uncolored display. col is set to white before the six calls,
    ''' so it already holds white while they run.
    ''' </summary>
    Private Sub NoncoloredScoresToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NoncoloredScoresToolStripMenuItem.Click
        ColoredScores = False
        col = Color.White
        ReInitialiserTextboxesColor2(TextBox1)
        ReInitialiserTextboxesColor2(TextBox5)
        ReInitialiserTextboxesColor2(TextBox9)
        ReInitialiserTextboxesColor2(TextBox29)
        ReInitialiserTextboxesColor2(TextBox32)
        ReInitialiserTextboxesColor2(TextBox35)

    End Sub

    ''' <summary>
    ''' Records ColoredScores as True and reapplies coloring to the same six boxes that the
    ''' two-click action uses.
    ''' </summary>
    Private Sub ColoredScoresToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ColoredScoresToolStripMenuItem1.Click
        ColoredScores = True
        ReInitialiserTextboxesColor(TextBox1)
        ReInitialiserTextboxesColor(TextBox5)
        ReInitialiserTextboxesColor(TextBox9)
        ReInitialiserTextboxesColor(TextBox29)
        ReInitialiserTextboxesColor(TextBox32)
        ReInitialiserTextboxesColor(TextBox35)

    End Sub

    ''' <summary>
    ''' Duplicate menu entry that delegates to the main handler so both menus behave the same.
    ''' </summary>
    Private Sub ColoredScoresToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ColoredScoresToolStripMenuItem.Click
        ColoredScoresToolStripMenuItem1_Click(sender, e)
    End Sub

    Private Sub NoncoloredScoresToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles NoncoloredScoresToolStripMenuItem1.Click
        NoncoloredScoresToolStripMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Limits scoring to areas 2 and 4. It resets with the routine that matches UsedScore, sets the
    ''' visibility flags, shows those two areas' picture, boxes and label, and leaves only CheckBox2
    ''' and CheckBox4 checked.
    ''' </summary>
    Private Sub MidAndApical4ChambersOnlyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MidAndApical4ChambersOnlyToolStripMenuItem.Click
        If UsedScore = 0 Then
            ToutReInitialiser()
        Else
            ToutReInitialiser2()
        End If
        Ef1Visible = 0
        Ef2Visible = 1
        Ef3Visible = 0
        Ef4Visible = 1
        Ef5Visible = 0
        Ef6Visible = 0

        MidAndApicalOnlySwitch = True
        PictureBox3.Visible = True
        TextBox5.Visible = True
        TextBox26.Visible = True
        Label1.Visible = True

        PictureBox6.Visible = True
        TextBox29.Visible = True
        Label5.Visible = True
        TextBox47.Visible = True

        ' Assigning Checked raises CheckedChanged when the value actually changes, so the handlers
        ' below also run their ShowHide routine and may call Calcultotal2a. The CheckState
        ' assignment that follows matches the value just set and raises nothing more.
        CheckBox2.Checked = True
        CheckBox2.CheckState = CheckState.Checked
        CheckBox2.ForeColor = Color.Black
        CheckBox2.Text = "Evaluated"

        CheckBox4.Checked = True
        CheckBox4.CheckState = CheckState.Checked
        CheckBox4.Text = "Evaluated"
        CheckBox4.ForeColor = Color.Black

        ' Each uncheck that changes state runs that handler's else branch, which hides the area
        ' and recalculates only while OneBoxChecked is true.
        CheckBox1.Checked = False
        CheckBox1.CheckState = CheckState.Unchecked
        CheckBox1.Text = "Non " & vbCrLf & "evaluated"
        CheckBox1.ForeColor = Color.Red

        CheckBox3.Checked = False
        CheckBox3.CheckState = CheckState.Unchecked
        CheckBox3.Text = "Non " & vbCrLf & "evaluated"
        CheckBox3.ForeColor = Color.Red

        CheckBox5.Checked = False
        CheckBox5.CheckState = CheckState.Unchecked
        CheckBox5.Text = "Non " & vbCrLf & "evaluated"
        CheckBox5.ForeColor = Color.Red

        CheckBox6.Checked = False
        CheckBox6.CheckState = CheckState.Unchecked
        CheckBox6.Text = "Non " & vbCrLf & "evaluated"
        CheckBox6.ForeColor = Color.Red

        ' This recalculation runs unconditionally, because the handlers above recalculate only
        ' when StartupSwitch or OneBoxChecked allows it.
        Calcultotal2a()

    End Sub
    ''' <summary>
    ''' Duplicate menu entry that delegates to the main handler.
    ''' </summary>
    Private Sub MidAndApical4ChambersOnlyToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles MidAndApical4ChambersOnlyToolStripMenuItem1.Click
        MidAndApical4ChambersOnlyToolStripMenuItem_Click(sender, e)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MessageBox.Show(Legende5, "Legend - Scores", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Area 2 handler; the other five handlers have the same shape. CheckState is compared by its
    ''' name, so only Checked takes the first branch and Indeterminate counts as unchecked. Checking
    ''' recalculates only once StartupSwitch is 1, and unchecking recalculates only while
    ''' OneBoxChecked is true.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.CheckState.ToString = "Checked" Then
            Ef2Visible = 1
            ' Reassigning Checked to its current value inside its own handler raises no further
            ' CheckedChanged.
            CheckBox2.Checked = True
            OneBoxChecked = True
            CheckBox2.Text = "Evaluated"
            OneBoxChecked = True
            CheckBox2.ForeColor = Color.Black
            ShowHide3(True)
            If StartupSwitch = 1 Then Calcultotal2a()
        Else
            Ef2Visible = 0
            CheckBox2.Checked = False
            CheckBox2.Text = "Non " + vbCrLf + "evaluated"
            CheckBox2.ForeColor = Color.Red

            ShowHide3(False)
            If OneBoxChecked Then Calcultotal2a()
        End If
    End Sub

    ''' <summary>
    ''' Detects the all-areas-off case from the label texts rather than from Checked, so it depends
    ''' on the handlers writing exactly these strings. Clearing OneBoxChecked stops later unchecks
    ''' from recalculating until some box is checked again.
    ''' </summary>
    Private Sub ValidEvaluation()
        If CheckBox2.Text = "Non " + vbCrLf + "evaluated" And
           CheckBox1.Text = "Non " + vbCrLf + "evaluated" And
           CheckBox3.Text = "Non " + vbCrLf + "evaluated" And
           CheckBox4.Text = "Non " + vbCrLf + "evaluated" And
           CheckBox5.Text = "Non " + vbCrLf + "evaluated" And
           CheckBox6.Text = "Non " + vbCrLf + "evaluated" Then
            MessageBox.Show("WARNING - WARNING - WARNING: All 6 evaluation areas are de-activated." + vbCrLf + vbCrLf +
                                                           "ACTIVATE at least one (1) area for evaluation.",
                                                           "ERROR / WARNING", MessageBoxButtons.OK, MessageBoxIcon.Information)
            OneBoxChecked = False

        End If
    End Sub

    ''' <summary>
    ''' Area 1 is shown through ShowHide2, and Calcultotal2a reads its value from TextBox13 and
    ''' displays it in TextBox25.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.CheckState.ToString = "Checked" Then
            Ef1Visible = 1
            CheckBox1.Checked = True
            OneBoxChecked = True
            CheckBox1.Text = "Evaluated"
            CheckBox1.ForeColor = Color.Black
            ShowHide2(True)
            If StartupSwitch = 1 Then Calcultotal2a()
        Else
            Ef1Visible = 0
            CheckBox1.Checked = False
            CheckBox1.Text = "Non " + vbCrLf + "evaluated"
            CheckBox1.ForeColor = Color.Red
            ShowHide2(False)
            If OneBoxChecked Then
                Calcultotal2a()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Area 3 is shown through ShowHide4, and its value is read from TextBox21 and displayed in
    ''' TextBox27.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.CheckState.ToString = "Checked" Then
            Ef3Visible = 1
            CheckBox3.Checked = True
            OneBoxChecked = True
            CheckBox3.Text = "Evaluated"
            CheckBox3.ForeColor = Color.Black
            ShowHide4(True)
            If StartupSwitch = 1 Then Calcultotal2a()
        Else
            Ef3Visible = 0
            CheckBox3.Checked = False
            CheckBox3.Text = "Non " + vbCrLf + "evaluated"
            CheckBox3.ForeColor = Color.Red
            ShowHide4(False)
            If OneBoxChecked Then Calcultotal2a()
        End If
    End Sub

    ''' <summary>
    ''' Area 4 is shown through ShowHide6, and its value is read from TextBox38 and displayed in
    ''' TextBox47.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.CheckState.ToString = "Checked" Then
            Ef4Visible = 1
            CheckBox4.Checked = True
            OneBoxChecked = True
            CheckBox4.Text = "Evaluated"
            CheckBox4.ForeColor = Color.Black
            ShowHide6(True)
            If StartupSwitch = 1 Then Calcultotal2a()
        Else
            Ef4Visible = 0
            CheckBox4.Checked = False
            CheckBox4.Text = "Non " + vbCrLf + "evaluated"
            CheckBox4.ForeColor = Color.Red
            ShowHide6(False)
            If OneBoxChecked Then Calcultotal2a()
        End If
    End Sub

    ''' <summary>
    ''' Area 5 is shown through ShowHide7, and its value is read from TextBox41 and displayed in
    ''' TextBox48.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.CheckState.ToString = "Checked" Then
            Ef5Visible = 1
            CheckBox5.Checked = True
            OneBoxChecked = True
            CheckBox5.Text = "Evaluated"
            CheckBox5.ForeColor = Color.Black
            ShowHide7(True)
            If StartupSwitch = 1 Then Calcultotal2a()
        Else
            Ef5Visible = 0
            CheckBox5.Checked = False
            CheckBox5.Text = "Non " + vbCrLf + "evaluated"
            CheckBox5.ForeColor = Color.Red
            ShowHide7(False)
            If OneBoxChecked Then Calcultotal2a()
        End If
    End Sub

    ''' <summary>
    ''' Area 6 is shown through ShowHide8, and its value is read from TextBox44 and displayed in
    ''' TextBox49.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.CheckState.ToString = "Checked" Then
            Ef6Visible = 1
            CheckBox6.Checked = True
            OneBoxChecked = True
            CheckBox6.Text = "Evaluated"
            CheckBox6.ForeColor = Color.Black
            ShowHide8(True)
            If StartupSwitch = 1 Then Calcultotal2a()
        Else
            Ef6Visible = 0
            CheckBox6.Checked = False
            CheckBox6.Text = "Non " + vbCrLf + "evaluated"
            CheckBox6.ForeColor = Color.Red
            ShowHide8(False)
            If OneBoxChecked Then Calcultotal2a()
        End If
    End Sub

    ''' <summary>
    ''' Hide rather than Close keeps this form and its field values for when it is shown again.
    ''' </summary>
    Private Sub MedicalObservationsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MedicalObservationsToolStripMenuItem.Click
        Form14.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Duplicate menu entry that delegates to the main handler.
    ''' </summary>
    Private Sub MedicalObservationsToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles MedicalObservationsToolStripMenuItem1.Click
        MedicalObservationsToolStripMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Sets three options and sets StartupSwitch to 1, so that checking a box recalculates from now
    ''' on, before resetting. Unlike the seven-option handler, it does not call Calcultotal2a
    ''' afterwards.
    ''' </summary>
    Private Sub OptionsNHADefaultToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionsNHADefaultToolStripMenuItem.Click
        NumberOfOptions = 3
        StartupSwitch = 1
        If UsedScore = 0 Then
            ToutReInitialiser()
        Else
            ToutReInitialiser2()
        End If
    End Sub

    ''' <summary>
    ''' Duplicate menu entry that delegates to the main handler.
    ''' </summary>
    Private Sub OptionsNHADefaultToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles OptionsNHADefaultToolStripMenuItem1.Click
        OptionsNHADefaultToolStripMenuItem_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Same steps as the three-option handler but with NumberOfOptions 7, followed by a
    ''' recalculation.
    ''' </summary>
    Private Sub All7OptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles All7OptionsToolStripMenuItem.Click
        NumberOfOptions = 7
        StartupSwitch = 1
        If UsedScore = 0 Then
            ToutReInitialiser()
        Else
            ToutReInitialiser2()
        End If
        Calcultotal2a()
    End Sub

    ''' <summary>
    ''' Duplicate menu entry that delegates to the main handler.
    ''' </summary>
    Private Sub All7OptionsToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles All7OptionsToolStripMenuItem1.Click
        All7OptionsToolStripMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Resets, then checks all six boxes, and each box that changes state runs its handler. The six
    ''' visibility flags are then set to 1 whichever handlers ran, and no explicit recalculation
    ''' follows.
    ''' </summary>
    Private Sub All6ChambersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles All6ChambersToolStripMenuItem.Click
        If UsedScore = 0 Then
            ToutReInitialiser()
        Else
            ToutReInitialiser2()
        End If

        CheckBox1.Checked = True
        CheckBox1.CheckState = CheckState.Checked
        CheckBox1.ForeColor = Color.Black
        CheckBox1.Text = "Evaluated"
        CheckBox2.Checked = True
        CheckBox2.CheckState = CheckState.Checked
        CheckBox2.ForeColor = Color.Black
        CheckBox2.Text = "Evaluated"
        CheckBox3.Checked = True
        CheckBox3.CheckState = CheckState.Checked
        CheckBox3.ForeColor = Color.Black
        CheckBox3.Text = "Evaluated"
        CheckBox4.Checked = True
        CheckBox4.CheckState = CheckState.Checked
        CheckBox4.Text = "Evaluated"
        CheckBox4.ForeColor = Color.Black
        CheckBox5.Checked = True
        CheckBox5.CheckState = CheckState.Checked
        CheckBox5.Text = "Evaluated"
        CheckBox5.ForeColor = Color.Black
        CheckBox6.Checked = True
        CheckBox6.CheckState = CheckState.Checked
        CheckBox6.Text = "Evaluated"
        CheckBox6.ForeColor = Color.Black

        ShowAll6Chambers()
        Ef1Visible = 1
        Ef2Visible = 1
        Ef3Visible = 1
        Ef4Visible = 1
        Ef5Visible = 1
        Ef6Visible = 1
    End Sub

    ''' <summary>
    ''' Duplicate menu entry that delegates to the main handler.
    ''' </summary>
    Private Sub All6ChambersToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles All6ChambersToolStripMenuItem1.Click
        All6ChambersToolStripMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Only displays the formulas as text and computes nothing. For example, a 16-segment score of
    ''' 32 gives a WMSI of 2 and an LVEF of 90 - 52 = 38.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim myMsg As String = "WMSI=(Score 16 segments)/16" + vbCrLf
        myMsg += "LVEF = 90 - (26 * WMSI)" + vbCrLf
        myMsg += "Ref: Lebeau R et al, Assessment" + vbCrLf
        myMsg += "   using the WMSI in cardiac" + vbCrLf
        myMsg += "   resonance imaging, " + vbCrLf
        myMsg += "   Arch Cardiovasc Dis. 2012; " + vbCrLf
        myMsg += "   105(2),91-98" + vbCrLf

        MessageBox.Show(myMsg, "References", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub
    ''' <summary>
    ''' Setting UsedScore to 0 makes every later reset in this form call ToutReInitialiser.
    ''' </summary>
    Private Sub SimplifiedWallMotionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SimplifiedWallMotionToolStripMenuItem.Click
        UsedScore = 0
        ToutReInitialiser()
    End Sub

    ''' <summary>
    ''' Setting UsedScore to 1 makes every later reset in this form call ToutReInitialiser2.
    ''' </summary>
    Private Sub CardiacMagneticResonanceScoresToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CardiacMagneticResonanceScoresToolStripMenuItem.Click
        UsedScore = 1
        ToutReInitialiser2()

    End Sub

    ''' <summary>
    ''' Second menu entry with the same effect as the simplified-score handler above.
    ''' </summary>
    Private Sub SimplifiedWallMotionScoresDefaultToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SimplifiedWallMotionScoresDefaultToolStripMenuItem.Click
        UsedScore = 0
        ToutReInitialiser()

    End Sub

    ''' <summary>
    ''' Second menu entry with the same effect as the resonance-score handler above.
    ''' </summary>
    Private Sub CardiacMagneticResonanceScoresToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CardiacMagneticResonanceScoresToolStripMenuItem1.Click
        UsedScore = 1
        ToutReInitialiser2()

    End Sub

End Class

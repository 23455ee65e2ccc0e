' Resets the scoring form to one of four scoring models and turns context-menu choices into
' segment scores. Each reset routine follows the same steps. It sets LVEFModel and clears segment
' boxes 1–16 and 34–41. It attaches that model's context menu and fills all 24 combo boxes while
' Switch is 0. It then restores TextBox33 and TextBox50, runs Calcultotal, and sets which labels
' and RV/PC displays are visible. The menu handlers pass a wall-motion index string to
' SelectedMenuItemMaintenance and clear the two-click state the resets also clear. The MouseHover
' handlers record the last hovered segment box in CurrentTextBox3.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the form to the "7" model. Other routines expect this order: model and flags first,
    ''' boxes and menus next, combo boxes while Switch is 0, defaults and total after Switch is back
    ''' to 1, visibility last.
    ''' </summary>
    Public Sub ToutInitialiser()
        ' Set first so the helper calls below run with the new model already in place, not the
        ' previous one.
        LVEFModel = "7"
        ColoredScores = True
        NumericScores = True
        ' The 16 boxes TextBox1–TextBox16 and the eight boxes TextBox34–TextBox41 are all cleared,
        ' whatever the previous model was.
        InitialiserTextboxes(TextBox1)
        InitialiserTextboxes(TextBox2)
        InitialiserTextboxes(TextBox3)
        InitialiserTextboxes(TextBox4)
        InitialiserTextboxes(TextBox5)
        InitialiserTextboxes(TextBox6)
        InitialiserTextboxes(TextBox7)
        InitialiserTextboxes(TextBox8)
        InitialiserTextboxes(TextBox9)
        InitialiserTextboxes(TextBox10)
        InitialiserTextboxes(TextBox11)
        InitialiserTextboxes(TextBox12)
        InitialiserTextboxes(TextBox13)
        InitialiserTextboxes(TextBox14)
        InitialiserTextboxes(TextBox15)
        InitialiserTextboxes(TextBox16)

        ' TextBox34–TextBox41 get their context menu from InitialiserRVContextMenu below, not from
        ' ContextMenuStrip2.
        InitialiserTextboxes(TextBox34)
        InitialiserTextboxes(TextBox35)
        InitialiserTextboxes(TextBox36)
        InitialiserTextboxes(TextBox37)
        InitialiserTextboxes(TextBox38)
        InitialiserTextboxes(TextBox39)
        InitialiserTextboxes(TextBox40)
        InitialiserTextboxes(TextBox41)
        ' The left-hand boxes share ContextMenuStrip2 in this model; the other resets swap in
        ' strips 3, 4 or 5. Whichever reset ran last decides the menu.
        InitialiserTextboxesContextMenu(TextBox1, ContextMenuStrip2)
        InitialiserTextboxesContextMenu(TextBox2, ContextMenuStrip2)
        InitialiserTextboxesContextMenu(TextBox3, ContextMenuStrip2)
        InitialiserTextboxesContextMenu(TextBox4, ContextMenuStrip2)
        InitialiserTextboxesContextMenu(TextBox5, ContextMenuStrip2)
        InitialiserTextboxesContextMenu(TextBox6, ContextMenuStrip2)
        InitialiserTextboxesContextMenu(TextBox7, ContextMenuStrip2)
        InitialiserTextboxesContextMenu(TextBox8, ContextMenuStrip2)
        InitialiserTextboxesContextMenu(TextBox9, ContextMenuStrip2)
        InitialiserTextboxesContextMenu(TextBox10, ContextMenuStrip2)
        InitialiserTextboxesContextMenu(TextBox11, ContextMenuStrip2)
        InitialiserTextboxesContextMenu(TextBox12, ContextMenuStrip2)
        InitialiserTextboxesContextMenu(TextBox13, ContextMenuStrip2)
        InitialiserTextboxesContextMenu(TextBox14, ContextMenuStrip2)
        InitialiserTextboxesContextMenu(TextBox15, ContextMenuStrip2)
        InitialiserTextboxesContextMenu(TextBox16, ContextMenuStrip2)

        ' Resets TextBox34–TextBox41 to ContextMenuStrip6. This undoes the ContextMenuStrip5 that
        ' ToutInitialiser4 puts on them.
        InitialiserRVContextMenu()
        ' Switch stays 0 for the whole combo-box pass and goes to 1 only afterwards. Any code that
        ' reads Switch can tell that the boxes are being filled by this routine, not edited by the
        ' user.
        Switch = 0
        ' Each call pairs a combo box with its own text box: ComboBox1–16 with TextBox17–32 and
        ' ComboBox17–24 with TextBox42–49. The pairing must stay the same in all four resets.
        InitialiserComboBoxes(ComboBox1, TextBox17)
        InitialiserComboBoxes(ComboBox2, TextBox18)
        InitialiserComboBoxes(ComboBox3, TextBox19)
        InitialiserComboBoxes(ComboBox4, TextBox20)
        InitialiserComboBoxes(ComboBox5, TextBox21)
        InitialiserComboBoxes(ComboBox6, TextBox22)
        InitialiserComboBoxes(ComboBox7, TextBox23)
        InitialiserComboBoxes(ComboBox8, TextBox24)
        InitialiserComboBoxes(ComboBox9, TextBox25)
        InitialiserComboBoxes(ComboBox10, TextBox26)
        InitialiserComboBoxes(ComboBox11, TextBox27)
        InitialiserComboBoxes(ComboBox12, TextBox28)
        InitialiserComboBoxes(ComboBox13, TextBox29)
        InitialiserComboBoxes(ComboBox14, TextBox30)
        InitialiserComboBoxes(ComboBox15, TextBox31)
        InitialiserComboBoxes(ComboBox16, TextBox32)

        InitialiserComboBoxes(ComboBox17, TextBox42)
        InitialiserComboBoxes(ComboBox18, TextBox43)
        InitialiserComboBoxes(ComboBox19, TextBox44)
        InitialiserComboBoxes(ComboBox20, TextBox45)
        InitialiserComboBoxes(ComboBox21, TextBox46)
        InitialiserComboBoxes(ComboBox22, TextBox47)
        InitialiserComboBoxes(ComboBox23, TextBox48)
        InitialiserComboBoxes(ComboBox24, TextBox49)

        ' Set back to 1 before the defaults and Calcultotal, so that later work runs in the normal
        ' state.
        Switch = 1
        ' The Integer is converted to its string form by Visual Basic when it is assigned to Text,
        ' so the box shows "64". TextBox50 gets "56" the same way.
        TextBox33.Text = 64
        TextBox50.Text = 56
        ' Assigned again after the combo-box pass. The value Calcultotal and the menu handlers see
        ' is "7", even if a helper called above changed LVEFModel.
        LVEFModel = "7"

        ' Label22 names the active model. Each reset writes its own text here.
        Label22.Text = "7 diagnostics Model"

        ' Totals are recalculated only after every box, combo box and default has been reset, so
        ' the total reflects the cleared form.
        Calcultotal()

        ' Label23 is shown only by ToutInitialiser3. Label24, Label41 and TextBox51 are shown only
        ' by ToutInitialiser4, so every other reset hides them.
        Label23.Visible = False
        Label24.Visible = False
        Label41.Visible = False
        TextBox51.Visible = False

        ' Clears any half-finished two-click action, so the first click after a reset starts a new
        ' one.
        FirstClick = 0
        SecondClick = 0
        SourceTextbox = ""
        TargetTextbox = ""

        ' Every reset starts with the RV display hidden. TextBox54 and Label38 below follow the
        ' same flag.
        SHowRV = False
        ' NumericScores was set to True at the top, so numeric scores are always shown after a
        ' reset.
        ShowHideNumricScores(NumericScores)
        ShowHideRV(SHowRV)

        ' Visibility is copied from SHowRV rather than hard-coded, so these two controls stay in
        ' step with ShowHideRV.
        TextBox54.Visible = SHowRV
        Label38.Visible = SHowRV
        ' The first three resets show the PC display; ToutInitialiser4 hides it instead.
        SHowPC = True
        ShowHidePC(SHowPC)
    End Sub


    ''' <summary>
    ''' Resets the form to the "3" model. The steps match ToutInitialiser, except for the context
    ''' menu, the combo-box initialisers and the Label22 text.
    ''' </summary>
    Public Sub ToutInitialiser2()

        LVEFModel = "3"

        ColoredScores = True
        NumericScores = True
        InitialiserTextboxes(TextBox1)
        InitialiserTextboxes(TextBox2)
        InitialiserTextboxes(TextBox3)
        InitialiserTextboxes(TextBox4)
        InitialiserTextboxes(TextBox5)
        InitialiserTextboxes(TextBox6)
        InitialiserTextboxes(TextBox7)
        InitialiserTextboxes(TextBox8)
        InitialiserTextboxes(TextBox9)
        InitialiserTextboxes(TextBox10)
        InitialiserTextboxes(TextBox11)
        InitialiserTextboxes(TextBox12)
        InitialiserTextboxes(TextBox13)
        InitialiserTextboxes(TextBox14)
        InitialiserTextboxes(TextBox15)
        InitialiserTextboxes(TextBox16)

        InitialiserTextboxes(TextBox34)
        InitialiserTextboxes(TextBox35)
        InitialiserTextboxes(TextBox36)
        InitialiserTextboxes(TextBox37)
        InitialiserTextboxes(TextBox38)
        InitialiserTextboxes(TextBox39)
        InitialiserTextboxes(TextBox40)
        InitialiserTextboxes(TextBox41)
        ' In the "3" model, TextBox1–TextBox16 use ContextMenuStrip3.
        InitialiserTextboxesContextMenu(TextBox1, ContextMenuStrip3)
        InitialiserTextboxesContextMenu(TextBox2, ContextMenuStrip3)
        InitialiserTextboxesContextMenu(TextBox3, ContextMenuStrip3)
        InitialiserTextboxesContextMenu(TextBox4, ContextMenuStrip3)
        InitialiserTextboxesContextMenu(TextBox5, ContextMenuStrip3)
        InitialiserTextboxesContextMenu(TextBox6, ContextMenuStrip3)
        InitialiserTextboxesContextMenu(TextBox7, ContextMenuStrip3)
        InitialiserTextboxesContextMenu(TextBox8, ContextMenuStrip3)
        InitialiserTextboxesContextMenu(TextBox9, ContextMenuStrip3)
        InitialiserTextboxesContextMenu(TextBox10, ContextMenuStrip3)
        InitialiserTextboxesContextMenu(TextBox11, ContextMenuStrip3)
        InitialiserTextboxesContextMenu(TextBox12, ContextMenuStrip3)
        InitialiserTextboxesContextMenu(TextBox13, ContextMenuStrip3)
        InitialiserTextboxesContextMenu(TextBox14, ContextMenuStrip3)
        InitialiserTextboxesContextMenu(TextBox15, ContextMenuStrip3)
        InitialiserTextboxesContextMenu(TextBox16, ContextMenuStrip3)

        InitialiserRVContextMenu()
        Switch = 0
        ' Uses two initialisers: InitialiserComboBoxes2 for ComboBox1–16 and
        ' InitialiserComboBoxes5 for ComboBox17–24. The other models use one initialiser for all
        ' 24 boxes.
        InitialiserComboBoxes2(ComboBox1, TextBox17)
        InitialiserComboBoxes2(ComboBox2, TextBox18)
        InitialiserComboBoxes2(ComboBox3, TextBox19)
        InitialiserComboBoxes2(ComboBox4, TextBox20)
        InitialiserComboBoxes2(ComboBox5, TextBox21)
        InitialiserComboBoxes2(ComboBox6, TextBox22)
        InitialiserComboBoxes2(ComboBox7, TextBox23)
        InitialiserComboBoxes2(ComboBox8, TextBox24)
        InitialiserComboBoxes2(ComboBox9, TextBox25)
        InitialiserComboBoxes2(ComboBox10, TextBox26)
        InitialiserComboBoxes2(ComboBox11, TextBox27)
        InitialiserComboBoxes2(ComboBox12, TextBox28)
        InitialiserComboBoxes2(ComboBox13, TextBox29)
        InitialiserComboBoxes2(ComboBox14, TextBox30)
        InitialiserComboBoxes2(ComboBox15, TextBox31)
        InitialiserComboBoxes2(ComboBox16, TextBox32)
        InitialiserComboBoxes5(ComboBox17, TextBox42)
        InitialiserComboBoxes5(ComboBox18, TextBox43)
        InitialiserComboBoxes5(ComboBox19, TextBox44)
        InitialiserComboBoxes5(ComboBox20, TextBox45)
        InitialiserComboBoxes5(ComboBox21, TextBox46)
        InitialiserComboBoxes5(ComboBox22, TextBox47)
        InitialiserComboBoxes5(ComboBox23, TextBox48)
        InitialiserComboBoxes5(ComboBox24, TextBox49)
        Switch = 1
        TextBox33.Text = 64
        TextBox50.Text = 56
        ' Assigned again after the combo-box pass, like in ToutInitialiser, so Calcultotal runs
        ' with "3".
        LVEFModel = "3"

        ' Only this text tells the user that the three-choice model is active.
        Label22.Text = "3 diagnostics Model"

        Calcultotal()
        Label23.Visible = False
        Label24.Visible = False
        Label41.Visible = False
        TextBox51.Visible = False

        FirstClick = 0
        SecondClick = 0
        SourceTextbox = ""
        TargetTextbox = ""

        SHowRV = False
        ShowHideNumricScores(NumericScores)
        ShowHideRV(SHowRV)

        TextBox54.Visible = SHowRV
        Label38.Visible = SHowRV
        SHowPC = True
        ShowHidePC(SHowPC)
    End Sub

    ''' <summary>
    ''' Resets the form to the "4" model with ContextMenuStrip4 and InitialiserComboBoxes3 for all
    ''' 24 combo boxes. It is the only reset that shows Label23.
    ''' </summary>
    Public Sub ToutInitialiser3()

        LVEFModel = "4"
        ColoredScores = True
        NumericScores = True
        InitialiserTextboxes(TextBox1)
        InitialiserTextboxes(TextBox2)
        InitialiserTextboxes(TextBox3)
        InitialiserTextboxes(TextBox4)
        InitialiserTextboxes(TextBox5)
        InitialiserTextboxes(TextBox6)
        InitialiserTextboxes(TextBox7)
        InitialiserTextboxes(TextBox8)
        InitialiserTextboxes(TextBox9)
        InitialiserTextboxes(TextBox10)
        InitialiserTextboxes(TextBox11)
        InitialiserTextboxes(TextBox12)
        InitialiserTextboxes(TextBox13)
        InitialiserTextboxes(TextBox14)
        InitialiserTextboxes(TextBox15)
        InitialiserTextboxes(TextBox16)

        InitialiserTextboxes(TextBox34)
        InitialiserTextboxes(TextBox35)
        InitialiserTextboxes(TextBox36)
        InitialiserTextboxes(TextBox37)
        InitialiserTextboxes(TextBox38)
        InitialiserTextboxes(TextBox39)
        InitialiserTextboxes(TextBox40)
        InitialiserTextboxes(TextBox41)
        ' In the "4" model, TextBox1–TextBox16 use ContextMenuStrip4.
        InitialiserTextboxesContextMenu(TextBox1, ContextMenuStrip4)
        InitialiserTextboxesContextMenu(TextBox2, ContextMenuStrip4)
        InitialiserTextboxesContextMenu(TextBox3, ContextMenuStrip4)
        InitialiserTextboxesContextMenu(TextBox4, ContextMenuStrip4)
        InitialiserTextboxesContextMenu(TextBox5, ContextMenuStrip4)
        InitialiserTextboxesContextMenu(TextBox6, ContextMenuStrip4)
        InitialiserTextboxesContextMenu(TextBox7, ContextMenuStrip4)
        InitialiserTextboxesContextMenu(TextBox8, ContextMenuStrip4)
        InitialiserTextboxesContextMenu(TextBox9, ContextMenuStrip4)
        InitialiserTextboxesContextMenu(TextBox10, ContextMenuStrip4)
        InitialiserTextboxesContextMenu(TextBox11, ContextMenuStrip4)
        InitialiserTextboxesContextMenu(TextBox12, ContextMenuStrip4)
        InitialiserTextboxesContextMenu(TextBox13, ContextMenuStrip4)
        InitialiserTextboxesContextMenu(TextBox14, ContextMenuStrip4)
        InitialiserTextboxesContextMenu(TextBox15, ContextMenuStrip4)
        InitialiserTextboxesContextMenu(TextBox16, ContextMenuStrip4)

        InitialiserRVContextMenu()
        Switch = 0
        ' All 24 combo boxes use InitialiserComboBoxes3 in this model, with the same
        ' box-to-text-box pairing as the other resets.
        InitialiserComboBoxes3(ComboBox1, TextBox17)
        InitialiserComboBoxes3(ComboBox2, TextBox18)
        InitialiserComboBoxes3(ComboBox3, TextBox19)
        InitialiserComboBoxes3(ComboBox4, TextBox20)
        InitialiserComboBoxes3(ComboBox5, TextBox21)
        InitialiserComboBoxes3(ComboBox6, TextBox22)
        InitialiserComboBoxes3(ComboBox7, TextBox23)
        InitialiserComboBoxes3(ComboBox8, TextBox24)
        InitialiserComboBoxes3(ComboBox9, TextBox25)
        InitialiserComboBoxes3(ComboBox10, TextBox26)
        InitialiserComboBoxes3(ComboBox11, TextBox27)
        InitialiserComboBoxes3(ComboBox12, TextBox28)
        InitialiserComboBoxes3(ComboBox13, TextBox29)
        InitialiserComboBoxes3(ComboBox14, TextBox30)
        InitialiserComboBoxes3(ComboBox15, TextBox31)
        InitialiserComboBoxes3(ComboBox16, TextBox32)
        InitialiserComboBoxes3(ComboBox17, TextBox42)
        InitialiserComboBoxes3(ComboBox18, TextBox43)
        InitialiserComboBoxes3(ComboBox19, TextBox44)
        InitialiserComboBoxes3(ComboBox20, TextBox45)
        InitialiserComboBoxes3(ComboBox21, TextBox46)
        InitialiserComboBoxes3(ComboBox22, TextBox47)
        InitialiserComboBoxes3(ComboBox23, TextBox48)
        InitialiserComboBoxes3(ComboBox24, TextBox49)
        Switch = 1
        TextBox33.Text = 64
        TextBox50.Text = 56
        LVEFModel = "4"

        ' The label text differs from the LVEFModel value "4". Code that needs the active model
        ' must test LVEFModel, not this label.
        Label22.Text = "16 EF New Score Model"

        Calcultotal()
        ' Label23 is visible only in the "4" model.
        Label23.Visible = True
        Label24.Visible = False
        Label41.Visible = False
        TextBox51.Visible = False

        FirstClick = 0
        SecondClick = 0
        SourceTextbox = ""
        TargetTextbox = ""

        SHowRV = False
        ShowHideNumricScores(NumericScores)
        ShowHideRV(SHowRV)
        TextBox54.Visible = SHowRV
        Label38.Visible = SHowRV

        SHowPC = True
        ShowHidePC(SHowPC)
    End Sub

    ''' <summary>
    ''' Gives TextBox34–TextBox41 ContextMenuStrip6. The first three resets call it after attaching
    ''' their own menu to TextBox1–16. ToutInitialiser4 does not call it, so those boxes keep
    ''' ContextMenuStrip5 in that model.
    ''' </summary>
    Sub InitialiserRVContextMenu()

        InitialiserTextboxesContextMenu(TextBox34, ContextMenuStrip6)
        InitialiserTextboxesContextMenu(TextBox35, ContextMenuStrip6)
        InitialiserTextboxesContextMenu(TextBox36, ContextMenuStrip6)
        InitialiserTextboxesContextMenu(TextBox37, ContextMenuStrip6)
        InitialiserTextboxesContextMenu(TextBox38, ContextMenuStrip6)
        InitialiserTextboxesContextMenu(TextBox39, ContextMenuStrip6)
        InitialiserTextboxesContextMenu(TextBox40, ContextMenuStrip6)
        InitialiserTextboxesContextMenu(TextBox41, ContextMenuStrip6)

    End Sub

    ''' <summary>
    ''' Resets the form to the "4+" model. It differs from the other resets in four ways: all 24
    ''' segment boxes share ContextMenuStrip5, all combo boxes use InitialiserComboBoxes4, the PC
    ''' display is hidden, and Label24, Label41 and TextBox51 are shown.
    ''' </summary>
    Public Sub ToutInitialiser4()

        LVEFModel = "4+"
        ColoredScores = True
        NumericScores = True
        InitialiserTextboxes(TextBox1)
        InitialiserTextboxes(TextBox2)
        InitialiserTextboxes(TextBox3)
        InitialiserTextboxes(TextBox4)
        InitialiserTextboxes(TextBox5)
        InitialiserTextboxes(TextBox6)
        InitialiserTextboxes(TextBox7)
        InitialiserTextboxes(TextBox8)
        InitialiserTextboxes(TextBox9)
        InitialiserTextboxes(TextBox10)
        InitialiserTextboxes(TextBox11)
        InitialiserTextboxes(TextBox12)
        InitialiserTextboxes(TextBox13)
        InitialiserTextboxes(TextBox14)
        InitialiserTextboxes(TextBox15)
        InitialiserTextboxes(TextBox16)

        InitialiserTextboxes(TextBox34)
        InitialiserTextboxes(TextBox35)
        InitialiserTextboxes(TextBox36)
        InitialiserTextboxes(TextBox37)
        InitialiserTextboxes(TextBox38)
        InitialiserTextboxes(TextBox39)
        InitialiserTextboxes(TextBox40)
        InitialiserTextboxes(TextBox41)
        ' In this model TextBox1–TextBox16 and TextBox34–TextBox41 all share ContextMenuStrip5.
        InitialiserTextboxesContextMenu(TextBox1, ContextMenuStrip5)
        InitialiserTextboxesContextMenu(TextBox2, ContextMenuStrip5)
        InitialiserTextboxesContextMenu(TextBox3, ContextMenuStrip5)
        InitialiserTextboxesContextMenu(TextBox4, ContextMenuStrip5)
        InitialiserTextboxesContextMenu(TextBox5, ContextMenuStrip5)
        InitialiserTextboxesContextMenu(TextBox6, ContextMenuStrip5)
        InitialiserTextboxesContextMenu(TextBox7, ContextMenuStrip5)
        InitialiserTextboxesContextMenu(TextBox8, ContextMenuStrip5)
        InitialiserTextboxesContextMenu(TextBox9, ContextMenuStrip5)
        InitialiserTextboxesContextMenu(TextBox10, ContextMenuStrip5)
        InitialiserTextboxesContextMenu(TextBox11, ContextMenuStrip5)
        InitialiserTextboxesContextMenu(TextBox12, ContextMenuStrip5)
        InitialiserTextboxesContextMenu(TextBox13, ContextMenuStrip5)
        InitialiserTextboxesContextMenu(TextBox14, ContextMenuStrip5)
        InitialiserTextboxesContextMenu(TextBox15, ContextMenuStrip5)
        InitialiserTextboxesContextMenu(TextBox16, ContextMenuStrip5)

        ' Replaces InitialiserRVContextMenu for this model. Calling that routine here would put
        ' ContextMenuStrip6 back on these eight boxes.
        InitialiserTextboxesContextMenu(TextBox34, ContextMenuStrip5)
        InitialiserTextboxesContextMenu(TextBox35, ContextMenuStrip5)
        InitialiserTextboxesContextMenu(TextBox36, ContextMenuStrip5)
        InitialiserTextboxesContextMenu(TextBox37, ContextMenuStrip5)
        InitialiserTextboxesContextMenu(TextBox38, ContextMenuStrip5)
        InitialiserTextboxesContextMenu(TextBox39, ContextMenuStrip5)
        InitialiserTextboxesContextMenu(TextBox40, ContextMenuStrip5)
        InitialiserTextboxesContextMenu(TextBox41, ContextMenuStrip5)

        Switch = 0
        ' All 24 combo boxes use InitialiserComboBoxes4, with the same pairing as the other
        ' resets.
        InitialiserComboBoxes4(ComboBox1, TextBox17)
        InitialiserComboBoxes4(ComboBox2, TextBox18)
        InitialiserComboBoxes4(ComboBox3, TextBox19)
        InitialiserComboBoxes4(ComboBox4, TextBox20)
        InitialiserComboBoxes4(ComboBox5, TextBox21)
        InitialiserComboBoxes4(ComboBox6, TextBox22)
        InitialiserComboBoxes4(ComboBox7, TextBox23)
        InitialiserComboBoxes4(ComboBox8, TextBox24)
        InitialiserComboBoxes4(ComboBox9, TextBox25)
        InitialiserComboBoxes4(ComboBox10, TextBox26)
        InitialiserComboBoxes4(ComboBox11, TextBox27)
        InitialiserComboBoxes4(ComboBox12, TextBox28)
        InitialiserComboBoxes4(ComboBox13, TextBox29)
        InitialiserComboBoxes4(ComboBox14, TextBox30)
        InitialiserComboBoxes4(ComboBox15, TextBox31)
        InitialiserComboBoxes4(ComboBox16, TextBox32)
        InitialiserComboBoxes4(ComboBox17, TextBox42)
        InitialiserComboBoxes4(ComboBox18, TextBox43)
        InitialiserComboBoxes4(ComboBox19, TextBox44)
        InitialiserComboBoxes4(ComboBox20, TextBox45)
        InitialiserComboBoxes4(ComboBox21, TextBox46)
        InitialiserComboBoxes4(ComboBox22, TextBox47)
        InitialiserComboBoxes4(ComboBox23, TextBox48)
        InitialiserComboBoxes4(ComboBox24, TextBox49)
        ' Set while Switch is still 0 and before Calcultotal runs, so the recalculation already
        ' sees the PC display as off. ShowHidePC applies it at the end.
        SHowPC = False
        Switch = 1
        TextBox33.Text = 64
        TextBox50.Text = 56
        ' Assigned again after the combo-box pass, so Calcultotal runs with "4+".
        LVEFModel = "4+"

        Label22.Text = "Classical Wall Motion Score"


        Calcultotal()
        Label23.Visible = False
        ' Label24, Label41 and TextBox51 are visible only in the "4+" model. Every other reset
        ' hides them.
        Label24.Visible = True
        Label41.Visible = True
        TextBox51.Visible = True

        FirstClick = 0
        SecondClick = 0
        SourceTextbox = ""
        TargetTextbox = ""

        SHowRV = False
        ShowHideNumricScores(NumericScores)
        ShowHideRV(SHowRV)
        TextBox54.Visible = SHowRV
        Label38.Visible = SHowRV
        ' Hides the PC display, using the False value set above.
        ShowHidePC(SHowPC)
    End Sub

    ''' <summary>
    ''' Closing from this menu item runs the same code as the other close item.
    ''' </summary>
    Private Sub FermerToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles FermerToolStripMenuItem1.Click
        FermerToolStripMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Handles both the Reset menu item and a click on ContextMenuStrip1. Either one always returns
    ''' the form to the "7" model, whatever model was active.
    ''' </summary>
    Private Sub RéinitialiserToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles RéinitialiserToolStripMenuItem1.Click, ContextMenuStrip1.Click
        ToutInitialiser()
        ' Repeats values ToutInitialiser has just set, so LVEFModel and Label22 are the same
        ' either way.
        LVEFModel = "7"
        Label22.Text = "7 diagnostics Model"

    End Sub
    ''' <summary>
    ''' Shows the credits through AfficherCredit.
    ''' </summary>
    Private Sub ÀProposDeToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ÀProposDeToolStripMenuItem1.Click
        AfficherCredit()
    End Sub
    ''' <summary>
    ''' Each wall-motion menu item maps to a fixed index: Normal 0, Hypokinesia 1, Akinesia 2, Mild
    ''' hypokinesia 3, Severe hypokinesia 4, Dyskinesia 5, Aneurysm 6. SelectedMenuItemMaintenance
    ''' receives that index as a string.
    ''' </summary>
    Private Sub AkinesiaAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AkinesiaAToolStripMenuItem.Click
        ' The Integer 0 is converted to "0". If LVEFModel holds none of the four model values, "0"
        ' is passed on, which is the Normal index.
        Dim Index As String = 0

        ' All four models give the same index for this choice, so the two If blocks only decide
        ' whether "2" replaces the default "0".
        If LVEFModel = "7" Or LVEFModel = "4" Or LVEFModel = "4+" Then

            Index = "2"
        End If

        ' Separate test for the "3" model. It gives the same index as the other three models.
        If LVEFModel = "3" Then

            Index = "2"
        End If

        ' The index goes through SelectedMenuItemMaintenance, which applies it to the box the menu
        ' acts on.
        SelectedMenuItemMaintenance(Index)

        ' Clears the two-click state after the menu action, so a pending click cannot combine with
        ' the next one.
        FirstClick = 0
        SecondClick = 0
        SourceTextbox = ""
        TargetTextbox = ""

    End Sub

    ''' <summary>
    ''' For Aneurysm the index is "6" in all four models. Any other LVEFModel value sends "0".
    ''' </summary>
    Private Sub AneurysmANToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AneurysmANToolStripMenuItem.Click
        Dim Index As String = 0

        If LVEFModel = "7" Or LVEFModel = "4" Or LVEFModel = "4+" Then

            Index = "6"
        End If

        If LVEFModel = "3" Then

            Index = "6"
        End If

        SelectedMenuItemMaintenance(Index)

        FirstClick = 0
        SecondClick = 0
        SourceTextbox = ""
        TargetTextbox = ""

    End Sub

    ''' <summary>
    ''' For Dyskinesia the index is "5" in all four models. Any other LVEFModel value sends "0".
    ''' </summary>
    Private Sub DyskinesiaDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DyskinesiaDToolStripMenuItem.Click
        Dim Index As String = 0

        If LVEFModel = "7" Or LVEFModel = "4" Or LVEFModel = "4+" Then

            Index = "5"
        End If

        If LVEFModel = "3" Then

            Index = "5"
        End If

        SelectedMenuItemMaintenance(Index)

        FirstClick = 0
        SecondClick = 0
        SourceTextbox = ""
        TargetTextbox = ""

    End Sub
    ''' <summary>
    ''' For Hypokinesia the index is "1" in all four models. Any other LVEFModel value sends "0".
    ''' </summary>
    Private Sub HypokinesiaHToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HypokinesiaHToolStripMenuItem.Click
        Dim Index As String = 0

        If LVEFModel = "7" Or LVEFModel = "4" Or LVEFModel = "4+" Then

            Index = "1"
        End If

        If LVEFModel = "3" Then

            Index = "1"
        End If

        SelectedMenuItemMaintenance(Index)

        FirstClick = 0
        SecondClick = 0
        SourceTextbox = ""
        TargetTextbox = ""

    End Sub
    ''' <summary>
    ''' For Mild hypokinesia the index is "3" in all four models. Any other LVEFModel value sends
    ''' "0".
    ''' </summary>
    Private Sub MildHypokinesiaMHToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MildHypokinesiaMHToolStripMenuItem.Click
        Dim Index As String = 0

        If LVEFModel = "7" Or LVEFModel = "4" Or LVEFModel = "4+" Then

            Index = "3"
        End If

        If LVEFModel = "3" Then

            Index = "3"
        End If

        SelectedMenuItemMaintenance(Index)

        FirstClick = 0
        SecondClick = 0
        SourceTextbox = ""
        TargetTextbox = ""

    End Sub

    ''' <summary>
    ''' Unlike the other wall-motion handlers, this one stores its index in the form-level
    ''' CurrentIndex, not a local variable. After it runs, CurrentIndex holds the Normal index for
    ''' any other code that reads it.
    ''' </summary>
    Private Sub NormalHyperkinesiaNToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NormalHyperkinesiaNToolStripMenuItem.Click
        ' Every path ends with index 0 here. The If below only writes "0" again, so the value
        ' passed on does not depend on LVEFModel.
        CurrentIndex = 0

        ' One test covers all four models, because Normal has the same index in each.
        If LVEFModel = "7" Or LVEFModel = "4" Or LVEFModel = "4+" Or LVEFModel = "3" Then

            CurrentIndex = "0"
        End If

        SelectedMenuItemMaintenance(CurrentIndex)

        FirstClick = 0
        SecondClick = 0
        SourceTextbox = ""
        TargetTextbox = ""

    End Sub
    ''' <summary>
    ''' For Severe hypokinesia the index is "4" in all four models. Any other LVEFModel value sends
    ''' "0".
    ''' </summary>
    Private Sub SevereHypokinesiaSHToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SevereHypokinesiaSHToolStripMenuItem.Click
        Dim Index As String = 0

        If LVEFModel = "7" Or LVEFModel = "4" Or LVEFModel = "4+" Then

            Index = "4"
        End If

        If LVEFModel = "3" Then

            Index = "4"
        End If

        SelectedMenuItemMaintenance(Index)

        FirstClick = 0
        SecondClick = 0
        SourceTextbox = ""
        TargetTextbox = ""

    End Sub

    '**************************************************************************************************************
    'Suivre les textbox touchés
    '**************************************************************************************************************

    Sub TextBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.MouseHover
        ' Stores a fixed literal, not the control's Name, so renaming a control does not change
        ' the stored text. The value is kept until another segment box is hovered; none of the
        ' resets above clear it.
        CurrentTextBox3 = "Textbox1"
    End Sub
    Sub TextBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.MouseHover
        CurrentTextBox3 = "Textbox2"
    End Sub
    Sub TextBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.MouseHover
        CurrentTextBox3 = "Textbox3"
    End Sub
    Sub TextBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.MouseHover
        CurrentTextBox3 = "Textbox4"
    End Sub
    Sub TextBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.MouseHover
        CurrentTextBox3 = "Textbox5"
    End Sub
    Sub TextBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.MouseHover
        CurrentTextBox3 = "Textbox6"
    End Sub
    Sub TextBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.MouseHover
        CurrentTextBox3 = "Textbox7"
    End Sub
    Sub TextBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.MouseHover
        CurrentTextBox3 = "Textbox8"
    End Sub
    Sub TextBox9_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.MouseHover
        CurrentTextBox3 = "Textbox9"
    End Sub
    Sub TextBox10_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.MouseHover
        CurrentTextBox3 = "Textbox10"
    End Sub
    Sub TextBox11_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.MouseHover
        CurrentTextBox3 = "Textbox11"
    End Sub
    Sub TextBox12_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox12.MouseHover
        CurrentTextBox3 = "Textbox12"
    End Sub
    Sub TextBox13_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.MouseHover
        CurrentTextBox3 = "Textbox13"
    End Sub
    Sub TextBox14_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.MouseHover
        CurrentTextBox3 = "Textbox14"
    End Sub
    Sub TextBox15_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.MouseHover
        CurrentTextBox3 = "Textbox15"
    End Sub
    Sub TextBox16_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.MouseHover
        CurrentTextBox3 = "Textbox16"
    End Sub
    ''' <summary>
    ''' Boxes TextBox34–TextBox41 are tracked the same way as TextBox1–TextBox16, so CurrentTextBox3
    ''' can name any of the 24 segment boxes.
    ''' </summary>
    Sub TextBox34_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox34.MouseHover
        CurrentTextBox3 = "Textbox34"
    End Sub
    Sub TextBox35_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox35.MouseHover
        CurrentTextBox3 = "Textbox35"
    End Sub
    Sub TextBox36_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox36.MouseHover
        CurrentTextBox3 = "Textbox36"
    End Sub
    Sub TextBox37_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox37.MouseHover
        CurrentTextBox3 = "Textbox37"
    End Sub
    Sub TextBox38_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox38.MouseHover
        CurrentTextBox3 = "Textbox38"
    End Sub
    Sub TextBox39_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox39.MouseHover
        CurrentTextBox3 = "Textbox39"
    End Sub
    Sub TextBox40_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox40.MouseHover
        CurrentTextBox3 = "Textbox40"
    End Sub
    Sub TextBox41_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox41.MouseHover
        CurrentTextBox3 = "Textbox41"

    End Sub

End Class

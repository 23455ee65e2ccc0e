' Sets up and runs a screen where six segment boxes each hold a wall-motion grade code beside a
' percentage box, using a seven-entry grade table (key, code, name, percentage, colour) kept in
' FicheMode5 with a printable legend in Legende5. Load and the two reset routines rebuild that
' table, reset every segment to grade N and hide all charts; the reset routines differ only in the
' percentage set, 60-based or 64-based. Grade menu items pass a key from "0" to "6" to
' SelectedMenuItemMaintenance5, and MajDiagramme3/MajDiagramme4 write a grade into a box pair and
' recompute the total. GetTotal1 averages the visible percentages per group of three and counts
' the groups with a ticked checkbox, which GetGrandTotal3 then uses to average the group means.
' State is shared through form-level fields such as Champs, col, FicheMode5 and the Ef values and
' flags, so the order of calls matters.
Partial Public Class Form10

    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Takes the window menu of hwnd and removes its last two entries by position, then redraws the
    ''' menu bar so the change shows at once.
    ''' </summary>
    Public Sub DisableCloseButton(ByVal hwnd As IntPtr)
        ' Passing 0 returns the window's live system menu rather than resetting it, so the
        ' removals below act on the menu the window actually shows.
        Dim Handle As IntPtr = GetSystemMenu(hwnd, 0)
        If Not (Handle.Equals(IntPtr.Zero)) Then
            Dim itemCount As Integer = GetMenuItemCount(Handle)
            If itemCount > 0 Then
                ' The last position is removed before the one before it, so the second index still
                ' points at the intended item; removing itemCount - 2 first would shift the last
                ' item down and leave it in place.
                RemoveMenu(Handle, itemCount - 1, MF_BYPOSITION Or MF_REMOVE)
                RemoveMenu(Handle, itemCount - 2, MF_BYPOSITION Or MF_REMOVE)
                DrawMenuBar(hwnd)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Startup order: flags are reset, the grade table and legend are built, the full reset runs,
    ''' and only then is StartupSwitch raised to 1, so anything that checks it during the reset
    ''' still sees 0.
    ''' </summary>
    Private Sub Form10_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.CenterToScreen()
        StartupSwitch = 0
        ColoredScores = True
        MidAndApicalOnlySwitch = False
        NumberOfOptions = 3
        Ef1Visible = 0
        Ef2Visible = 0
        Ef3Visible = 0
        Ef4Visible = 0
        Ef5Visible = 0
        Ef6Visible = 0
        UsedScore = 0
        Switch = 0
        ' The table is cleared before it is read so the legend header and the seven entries are
        ' not stacked on top of earlier ones; ToutReInitialiser clears and rebuilds both again
        ' right after.
        FicheMode5.Clear()
        Legende5 = vbTab & vbTab & "Used Scores" & vbNewLine
        LireFichier5("NonCardiologists.txt")
        ' Load uses the 60-based reset; the 64-based one is reached only through the Reinitialize
        ' menus when UsedScore is not 0.
        ToutReInitialiser()
        StartupSwitch = 1
        ' Printing status starts as false, so Close hides this form and shows Form8 instead of
        ' closing until something sets this flag.
        NonCardPrinted = False
        ' Called last, once the window handle exists, so the system menu it edits belongs to this
        ' form.
        DisableCloseButton(Me.Handle)

    End Sub
    ''' <summary>
    ''' Reset used when UsedScore is not 0: it matches ToutReInitialiser step for step but loads the
    ''' 64-based percentage table and fills the percentage boxes with "64", the value of grade N in
    ''' that table.
    ''' </summary>
    Private Sub ToutReInitialiser2()
        ' ColoredScores is set before the grade boxes are reset, because InitialiserTextboxes
        ' reads it to choose lime green or white.
        ColoredScores = True
        OneBoxChecked = False
        InitialiserTextboxes2a(TextBox13)
        InitialiserTextboxes2a(TextBox17)
        InitialiserTextboxes2a(TextBox21)
        InitialiserTextboxes2a(TextBox41)
        InitialiserTextboxes2a(TextBox44)
        InitialiserTextboxes2a(TextBox38)
        InitialiserTextboxes(TextBox1)
        InitialiserTextboxes(TextBox5)
        InitialiserTextboxes(TextBox9)
        InitialiserTextboxes(TextBox29)
        InitialiserTextboxes(TextBox32)
        InitialiserTextboxes(TextBox35)
        ' With 3 options the boxes get ContextMenuStrip3, which holds the extra Dyskinesia and
        ' Aneurysm entries; any other value gives the shorter ContextMenuStrip2.
        If NumberOfOptions = 3 Then 'Mid and apical and Bazal and Dyskinesia & Aneurysm
            InitialiserTextboxesContextMenu2(TextBox1, ContextMenuStrip3)
            InitialiserTextboxesContextMenu2(TextBox5, ContextMenuStrip3)
            InitialiserTextboxesContextMenu2(TextBox9, ContextMenuStrip3)
            InitialiserTextboxesContextMenu2(TextBox29, ContextMenuStrip3)
            InitialiserTextboxesContextMenu2(TextBox32, ContextMenuStrip3)
            InitialiserTextboxesContextMenu2(TextBox35, ContextMenuStrip3)
        Else  'Mid and apical and Bazal
            InitialiserTextboxesContextMenu2(TextBox1, ContextMenuStrip2)
            InitialiserTextboxesContextMenu2(TextBox5, ContextMenuStrip2)
            InitialiserTextboxesContextMenu2(TextBox9, ContextMenuStrip2)
            InitialiserTextboxesContextMenu2(TextBox29, ContextMenuStrip2)
            InitialiserTextboxesContextMenu2(TextBox32, ContextMenuStrip2)
            InitialiserTextboxesContextMenu2(TextBox35, ContextMenuStrip2)
        End If
        FicheMode5.Clear()
        Legende5 = vbTab & vbTab & "Used Scores" & vbNewLine
        ' Percentages here are N 64, H 38, A 12, MH 51, SH 25, D 0, AN 0, against 60, 40, 20, 50,
        ' 30, 0, 0 in LireFichier5.
        LireFichier5b("NonCardiologists.txt")

        ' Each checkbox is unchecked, turned red and labelled "Non evaluated"; GetTotal1 counts a
        ' group in the grand total only while at least one of its three boxes is checked.
        CheckBox1.Checked = False
        CheckBox1.CheckState = CheckState.Unchecked
        CheckBox1.ForeColor = Color.Red
        CheckBox1.Text = "Non " & vbNewLine & "evaluated"
        CheckBox2.Checked = False
        CheckBox2.CheckState = CheckState.Unchecked
        CheckBox2.ForeColor = Color.Red
        CheckBox2.Text = "Non " & vbNewLine & "evaluated"
        CheckBox3.Checked = False
        CheckBox3.CheckState = CheckState.Unchecked
        CheckBox3.ForeColor = Color.Red
        CheckBox3.Text = "Non " & vbNewLine & "evaluated"
        CheckBox4.Checked = False
        CheckBox4.CheckState = CheckState.Unchecked
        CheckBox4.Text = "Non " & vbNewLine & "evaluated"
        CheckBox4.ForeColor = Color.Red
        CheckBox5.Checked = False
        CheckBox5.CheckState = CheckState.Unchecked
        CheckBox5.Text = "Non " & vbNewLine & "evaluated"
        CheckBox5.ForeColor = Color.Red
        CheckBox6.Checked = False
        CheckBox6.CheckState = CheckState.Unchecked
        CheckBox6.Text = "Non " & vbNewLine & "evaluated"
        CheckBox6.ForeColor = Color.Red
        OneBoxChecked = False
        MidAndApicalOnlySwitch = False

        ' VisibleOrNot hides every chart, and the Ef visibility flags are cleared right after, so
        ' no segment counts in the averages until it is shown again.
        VisibleOrNot()
        Ef1Visible = 0
        Ef2Visible = 0
        Ef3Visible = 0
        Ef4Visible = 0
        Ef5Visible = 0
        Ef6Visible = 0
        TextBox28.Text = ""
        ' Recomputes the total from the cleared state so the display matches the reset boxes.
        Calcultotal2a()
    End Sub
    ''' <summary>
    ''' Reset used at load and when UsedScore is 0: grade boxes go back to "N", percentage boxes to
    ''' "60" (grade N in this table), context menus are set by NumberOfOptions, the grade table and
    ''' legend are rebuilt, checkboxes are cleared, and all charts are hidden.
    ''' </summary>
    Private Sub ToutReInitialiser()
        ColoredScores = True
        OneBoxChecked = False
        InitialiserTextboxes2(TextBox13)
        InitialiserTextboxes2(TextBox17)
        InitialiserTextboxes2(TextBox21)
        InitialiserTextboxes2(TextBox41)
        InitialiserTextboxes2(TextBox44)
        InitialiserTextboxes2(TextBox38)
        InitialiserTextboxes(TextBox1)
        InitialiserTextboxes(TextBox5)
        InitialiserTextboxes(TextBox9)
        InitialiserTextboxes(TextBox29)
        InitialiserTextboxes(TextBox32)
        InitialiserTextboxes(TextBox35)
        If NumberOfOptions = 3 Then 'Mid and apical and Bazal and Dyskinesia & Aneurysm
            InitialiserTextboxesContextMenu2(TextBox1, ContextMenuStrip3)
            InitialiserTextboxesContextMenu2(TextBox5, ContextMenuStrip3)
            InitialiserTextboxesContextMenu2(TextBox9, ContextMenuStrip3)
            InitialiserTextboxesContextMenu2(TextBox29, ContextMenuStrip3)
            InitialiserTextboxesContextMenu2(TextBox32, ContextMenuStrip3)
            InitialiserTextboxesContextMenu2(TextBox35, ContextMenuStrip3)
        Else  'Mid and apical and Bazal
            InitialiserTextboxesContextMenu2(TextBox1, ContextMenuStrip2)
            InitialiserTextboxesContextMenu2(TextBox5, ContextMenuStrip2)
            InitialiserTextboxesContextMenu2(TextBox9, ContextMenuStrip2)
            InitialiserTextboxesContextMenu2(TextBox29, ContextMenuStrip2)
            InitialiserTextboxesContextMenu2(TextBox32, ContextMenuStrip2)
            InitialiserTextboxesContextMenu2(TextBox35, ContextMenuStrip2)
        End If
        FicheMode5.Clear()
        Legende5 = vbTab & vbTab & "Used Scores" & vbNewLine
        ' The table is rebuilt from the 60-based set, so after this reset MajDiagramme4 shows
        ' these percentages even if the 64-based set was loaded before.
        LireFichier5("NonCardiologists.txt")

        CheckBox1.Checked = False
        CheckBox1.CheckState = CheckState.Unchecked
        CheckBox1.ForeColor = Color.Red
        CheckBox1.Text = "Non " & vbNewLine & "evaluated"
        CheckBox2.Checked = False
        CheckBox2.CheckState = CheckState.Unchecked
        CheckBox2.ForeColor = Color.Red
        CheckBox2.Text = "Non " & vbNewLine & "evaluated"
        CheckBox3.Checked = False
        CheckBox3.CheckState = CheckState.Unchecked
        CheckBox3.ForeColor = Color.Red
        CheckBox3.Text = "Non " & vbNewLine & "evaluated"
        CheckBox4.Checked = False
        CheckBox4.CheckState = CheckState.Unchecked
        CheckBox4.Text = "Non " & vbNewLine & "evaluated"
        CheckBox4.ForeColor = Color.Red
        CheckBox5.Checked = False
        CheckBox5.CheckState = CheckState.Unchecked
        CheckBox5.Text = "Non " & vbNewLine & "evaluated"
        CheckBox5.ForeColor = Color.Red
        CheckBox6.Checked = False
        CheckBox6.CheckState = CheckState.Unchecked
        CheckBox6.Text = "Non " & vbNewLine & "evaluated"
        CheckBox6.ForeColor = Color.Red
        OneBoxChecked = False
        MidAndApicalOnlySwitch = False

        ' Hiding happens before the Ef flags are zeroed; both must stay in step, because GetTotal1
        ' reads only the flags and not the controls' visibility.
        VisibleOrNot()
        Ef1Visible = 0
        Ef2Visible = 0
        Ef3Visible = 0
        Ef4Visible = 0
        Ef5Visible = 0
        Ef6Visible = 0
        TextBox28.Text = ""
        Calcultotal2a()
    End Sub
    'Chart 8
    Private Sub ShowHide8(ByVal val As Boolean)

        ' Shows or hides one chart's picture, grade box, percentage box and label together; unlike
        ' VisibleOrNot, none of the ShowHide routines touch TextBox13, 17, 21, 38, 41 or 44.
        PictureBox8.Visible = val
        TextBox35.Visible = val
        TextBox49.Visible = val
        Label7.Visible = val

    End Sub

    'Chart 7
    Private Sub ShowHide7(ByVal val As Boolean)

        PictureBox7.Visible = val
        TextBox32.Visible = val
        Label6.Visible = val
        TextBox48.Visible = val

    End Sub

    'Chart 6
    Private Sub ShowHide6(ByVal val As Boolean)

        PictureBox6.Visible = val
        TextBox29.Visible = val
        Label5.Visible = val
        TextBox47.Visible = val

    End Sub

    'Chart 4
    Private Sub ShowHide4(ByVal val As Boolean)

        PictureBox4.Visible = val
        TextBox9.Visible = val
        TextBox27.Visible = val
        Label3.Visible = val

    End Sub

    'Chart 3
    Private Sub ShowHide3(ByVal val As Boolean)

        PictureBox3.Visible = val
        TextBox5.Visible = val
        TextBox26.Visible = val
        Label1.Visible = val

    End Sub

    'Chart 2
    Private Sub ShowHide2(ByVal val As Boolean)

        PictureBox2.Visible = val
        TextBox1.Visible = val
        TextBox25.Visible = val
        Label2.Visible = val

    End Sub
    Private Sub ShowAll6Chambers()

        'Chart 2
        PictureBox2.Visible = True
        ' Shows the same four controls per chart as the ShowHide routines, but leaves the six
        ' boxes that only VisibleOrNot hides still hidden.
        TextBox1.Visible = True
        TextBox25.Visible = True
        Label2.Visible = True


        PictureBox3.Visible = True
        TextBox5.Visible = True
        TextBox26.Visible = True
        Label1.Visible = True


        'Chart 4
        PictureBox4.Visible = True
        TextBox9.Visible = True
        TextBox27.Visible = True
        Label3.Visible = True

        'Chart 6
        PictureBox6.Visible = True
        TextBox29.Visible = True
        Label5.Visible = True
        TextBox47.Visible = True

        'Chart 7
        PictureBox7.Visible = True
        TextBox32.Visible = True
        Label6.Visible = True
        TextBox48.Visible = True

        'Chart 8
        PictureBox8.Visible = True
        TextBox35.Visible = True
        TextBox49.Visible = True
        Label7.Visible = True


    End Sub
    ''' <summary>
    ''' Hides all six charts, including the extra TextBox13, 17, 21, 38, 41 and 44 boxes that the
    ''' show routines never bring back.
    ''' </summary>
    Private Sub VisibleOrNot()

        'Chart 2
        PictureBox2.Visible = False
        TextBox1.Visible = False
        TextBox13.Visible = False
        TextBox25.Visible = False
        Label2.Visible = False

        'Chart 3
        PictureBox3.Visible = False
        TextBox5.Visible = False
        TextBox17.Visible = False
        TextBox26.Visible = False
        Label1.Visible = False


        'Chart 4
        PictureBox4.Visible = False
        TextBox9.Visible = False
        TextBox21.Visible = False
        TextBox27.Visible = False
        Label3.Visible = False

        'Chart 6
        PictureBox6.Visible = False
        TextBox38.Visible = False
        TextBox29.Visible = False
        Label5.Visible = False
        TextBox47.Visible = False

        'Chart 7
        PictureBox7.Visible = False
        TextBox32.Visible = False
        TextBox41.Visible = False
        Label6.Visible = False
        TextBox48.Visible = False

        'Chart 8
        PictureBox8.Visible = False
        TextBox35.Visible = False
        TextBox44.Visible = False
        TextBox49.Visible = False
        Label7.Visible = False
    End Sub
    ''' <summary>
    ''' Puts a grade box back to code N; the background follows ColoredScores, lime green (grade N's
    ''' colour) when colouring is on and white when it is off.
    ''' </summary>
    Private Sub InitialiserTextboxes(ByVal ctl As TextBox)

        ctl.Text = "N"
        If ColoredScores Then
            ctl.BackColor = System.Drawing.Color.LimeGreen
        Else
            ctl.BackColor = System.Drawing.Color.White
        End If

    End Sub
    ''' <summary>
    ''' Feeds seven pipe-delimited records to LireFichier5Data in this field order: key, code,
    ''' display name, percentage, colour name; keys "0" to "6" are the ones the menu handlers send.
    ''' </summary>
    Private Sub LireFichier5(Fichier As String)

        Dim Donnees As String
        Donnees = "0|N|Hyperkinesia Normal (N)|60|limeGreen"
        LireFichier5Data(Donnees)
        Donnees = "1|H|Hypokinesia (H)|40|Yellow"
        LireFichier5Data(Donnees)
        Donnees = "2|A|Akinesia (A)|20|Red"
        LireFichier5Data(Donnees)
        Donnees = "3|MH|Mild Hypokinesia (MH)|50|LightYellow"
        LireFichier5Data(Donnees)
        Donnees = "4|SH|Severe Hypokinesia (SH)|30|OrangeRed"
        LireFichier5Data(Donnees)
        Donnees = "5|D|Dyskinesia (D)|0|SandyBrown"
        LireFichier5Data(Donnees)
        Donnees = "6|AN|Aneurysm (AN)|0|LightBlue"
        LireFichier5Data(Donnees)

    End Sub
    Private Sub LireFichier5b(Fichier As String)

        Dim Donnees As String
        Donnees = "0|N|Hyperkinesia Normal (N)|64|limeGreen"
        LireFichier5Data(Donnees)
        Donnees = "1|H|Hypokinesia (H)|38|Yellow"
        LireFichier5Data(Donnees)
        Donnees = "2|A|Akinesia (A)|12|Red"
        LireFichier5Data(Donnees)
        Donnees = "3|MH|Mild Hypokinesia (MH)|51|LightYellow"
        LireFichier5Data(Donnees)
        Donnees = "4|SH|Severe Hypokinesia (SH)|25|OrangeRed"
        LireFichier5Data(Donnees)
        Donnees = "5|D|Dyskinesia (D)|0|SandyBrown"
        LireFichier5Data(Donnees)
        Donnees = "6|AN|Aneurysm (AN)|0|LightBlue"
        LireFichier5Data(Donnees)

    End Sub
    ''' <summary>
    ''' The record is split first and then stored, because ChargerDansCollection5 reads its values
    ''' from the shared Champs array and not from a parameter.
    ''' </summary>
    Private Sub LireFichier5Data(Donnees As String)

        ExtraireChampsDunEnregistrementFichierdelimite(Donnees)
        ChargerDansCollection5()

    End Sub
    ''' <summary>
    ''' Builds a Mode5 entry from Champs(0) to Champs(4), appends a legend line, and adds the entry
    ''' to FicheMode5 under key Champs(0).
    ''' </summary>
    Public Sub ChargerDansCollection5()

        'Pour Collection Mode5
        Dim cle5 As String
        Dim inf As Mode5
        inf = New Mode5

        cle5 = Champs(0)

        ' Champs(3) goes through CDec, so a non-numeric percentage throws here before the entry is
        ' added; for example "1|H|Hypokinesia (H)|40|Yellow" gives key "1", code "H" and
        ' percentage 40.
        inf.cle5 = Champs(0)
        inf.Code5 = Champs(1)
        inf.Nom5 = Champs(2)
        inf.Pourcentage5 = CDec(Champs(3))
        inf.Couleur5 = Champs(4)


        'ajoute à la légende
        Legende5 = Legende5 & Champs(2).padright(26) & vbTab & vbTab & CStr(Champs(3)) & vbNewLine

        'Ajoute à la fiche
        If Not FicheMode5.ContainsKey(cle5) Then

            ' A duplicate key leaves the first entry in place, but its legend line has already
            ' been appended, which is why callers clear FicheMode5 and reset Legende5 together
            ' before loading.
            FicheMode5.Add(cle5, inf)

        End If

    End Sub
    ''' <summary>
    ''' "60" matches grade N's percentage in the table built by LireFichier5, so a fresh segment
    ''' shows a consistent code and value.
    ''' </summary>
    Private Sub InitialiserTextboxes2(ByVal ctl As TextBox)

        ctl.Text = "60"

    End Sub
    ''' <summary>
    ''' "64" matches grade N's percentage in the LireFichier5b table used by ToutReInitialiser2.
    ''' </summary>
    Private Sub InitialiserTextboxes2a(ByVal ctl As TextBox)

        ctl.Text = "64"

    End Sub
    Public Sub InitialiserTextboxesContextMenu2(Ctl As TextBox, Menu As ContextMenuStrip)

        ' Right-clicking a grade box then opens the grade menu, whose item handlers set the chosen
        ' grade.
        Ctl.ContextMenuStrip = Menu
        ' Mono's TextBox has an edit menu of its own, which would open instead of the grades.
        Ctl.ContextMenu = Nothing

    End Sub
    ''' <summary>
    ''' If printing has been flagged the form closes; otherwise it is only hidden after Form8 is
    ''' shown, so its fields and entered grades survive for a later return.
    ''' </summary>
    Private Sub CloseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseToolStripMenuItem.Click

        If NonCardPrinted Then
            Me.Close()
        Else

            Form8.Show()
            Me.Hide()
        End If

    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click

        AfficherCredit()

    End Sub

    Private Sub CloseToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CloseToolStripMenuItem1.Click

        ' The context-menu Close shares the main menu's logic, so the printed check is applied the
        ' same way.
        CloseToolStripMenuItem_Click(sender, e)

    End Sub

    Private Sub AboutToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem1.Click

        AfficherCredit()

    End Sub
    ''' <summary>
    ''' UsedScore picks the percentage set for the reset: 0 gives the 60-based table, any other
    ''' value the 64-based one.
    ''' </summary>
    Private Sub ReinitializeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReinitializeToolStripMenuItem.Click
        If UsedScore = 0 Then
            ToutReInitialiser()
        Else
            ToutReInitialiser2()
        End If

    End Sub

    Private Sub ReinitializeToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ReinitializeToolStripMenuItem1.Click
        If UsedScore = 0 Then
            ToutReInitialiser()
        Else
            ToutReInitialiser2()
        End If

    End Sub

    ''' <summary>
    ''' Each grade handler sends its table key ("2" here, Akinesia: 20 or 12 depending on the loaded
    ''' set) to SelectedMenuItemMaintenance5, then clears the click counters and source/target names
    ''' so no half-finished two-click action carries over.
    ''' </summary>
    Private Sub AkinesiaAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AkinesiaAToolStripMenuItem.Click, ToolStripMenuItem3.Click

        Dim Selection As String
        Selection = "2"
        SelectedMenuItemMaintenance5(Selection)
        FirstClick = 0
        SecondClick = 0
        SourceTextbox = ""
        TargetTextbox = ""

    End Sub
    Private Sub AneurysmANToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AneurysmANToolStripMenuItem.Click

        Dim Selection As String
        Selection = "6"
        SelectedMenuItemMaintenance5(Selection)
        FirstClick = 0
        SecondClick = 0
        SourceTextbox = ""
        TargetTextbox = ""

    End Sub

    Private Sub DyskinesiaDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DyskinesiaDToolStripMenuItem.Click

        Dim Selection As String
        Selection = "5"
        SelectedMenuItemMaintenance5(Selection)
        FirstClick = 0
        SecondClick = 0
        SourceTextbox = ""
        TargetTextbox = ""

    End Sub
    ''' <summary>
    ''' Shows a notice that entering D or AN with this method overestimates the result; the box has
    ''' only an OK button, so the routine always returns after it is dismissed, whatever was
    ''' clicked.
    ''' </summary>
    Private Sub WarningDyskinesiaAneurysm()
        Dim Msg As String
        Dim rep As Integer

        Msg = "If you  click  and enter in a segment a dyskinesia (D) " & vbNewLine
        Msg = Msg & "or an aneurism (AN) diagnostic with " & vbNewLine
        Msg = Msg & "the non-cardiologist method you will " & vbNewLine
        Msg = Msg & "overestimate the LVEF. " & vbNewLine & vbNewLine
        Msg = Msg & "If you want to enter D or AN in a segment " & vbNewLine
        Msg = Msg & "you should use a cardiologist estimation method." & vbNewLine
        Msg = Msg & "    (16 EF new Score or Classical WMS Motion method)" & vbNewLine


        rep = MessageBox.Show(Msg, "WARNING : Overestimation of the LVEF ", MessageBoxButtons.OK, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
        If rep = DialogResult.OK Then
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Informational notice with a single OK button; nothing is decided by the reply.
    ''' </summary>
    Private Sub Warning7Options()
        Dim Msg As String
        Dim rep As Integer

        Msg = "You can use th 7 options model " & vbNewLine
        Msg = Msg & "but it is a more complex analysis. " & vbNewLine

        rep = MessageBox.Show(Msg, "WARNING : Estimation of the LVEF ", MessageBoxButtons.OK, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
        If rep = DialogResult.OK Then
            Exit Sub
        End If

    End Sub

    Private Sub HypokinesiaHToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HypokinesiaHToolStripMenuItem.Click, ToolStripMenuItem2.Click

        Dim Selection As String
        Selection = "1"
        SelectedMenuItemMaintenance5(Selection)
        FirstClick = 0
        SecondClick = 0
        SourceTextbox = ""
        TargetTextbox = ""

    End Sub
    Private Sub MildHypokinesiaMHToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MildHypokinesiaMHToolStripMenuItem.Click

        Dim Selection As String
        Selection = "3"
        SelectedMenuItemMaintenance5(Selection)
        FirstClick = 0
        SecondClick = 0
        SourceTextbox = ""
        TargetTextbox = ""

    End Sub
    Private Sub NormalHyperkinesiaNToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NormalHyperkinesiaNToolStripMenuItem.Click, ToolStripMenuItem1.Click

        Dim Selection As String
        Selection = "0"
        SelectedMenuItemMaintenance5(Selection)
        FirstClick = 0
        SecondClick = 0
        SourceTextbox = ""
        TargetTextbox = ""

    End Sub
    Private Sub SevereHypokinesiaSHToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SevereHypokinesiaSHToolStripMenuItem.Click

        Dim Selection As String
        Selection = "4"
        SelectedMenuItemMaintenance5(Selection)
        FirstClick = 0
        SecondClick = 0
        SourceTextbox = ""
        TargetTextbox = ""

    End Sub
    ''' <summary>
    ''' Records the name of the grade box under the pointer in CurrentTextBox3 as a string with
    ''' "Textbox" casing; only the handlers that carry a Handles clause are wired to controls here.
    ''' </summary>
    Private Sub TextBox1_MouseHover(sender As Object, e As EventArgs) Handles TextBox1.MouseHover
        CurrentTextBox3 = "Textbox1"
    End Sub

    Private Sub TextBox2_MouseHover(sender As Object, e As EventArgs)
        CurrentTextBox3 = "Textbox2"
    End Sub

    Private Sub TextBox3_MouseHover(sender As Object, e As EventArgs)
        CurrentTextBox3 = "Textbox3"
    End Sub

    Private Sub TextBox4_MouseHover(sender As Object, e As EventArgs)
        CurrentTextBox3 = "Textbox4"
    End Sub

    Private Sub TextBox5_MouseHover(sender As Object, e As EventArgs) Handles TextBox5.MouseHover
        CurrentTextBox3 = "Textbox5"
    End Sub

    Private Sub TextBox6_MouseHover(sender As Object, e As EventArgs)
        CurrentTextBox3 = "Textbox6"
    End Sub

    Private Sub TextBox7_MouseHover(sender As Object, e As EventArgs)
        CurrentTextBox3 = "Textbox7"
    End Sub

    Private Sub TextBox8_MouseHover(sender As Object, e As EventArgs)
        CurrentTextBox3 = "Textbox8"
    End Sub

    Private Sub TextBox9_MouseHover(sender As Object, e As EventArgs) Handles TextBox9.MouseHover
        CurrentTextBox3 = "Textbox9"
    End Sub

    Private Sub TextBox10_MouseHover(sender As Object, e As EventArgs)
        CurrentTextBox3 = "Textbox10"
    End Sub

    Private Sub TextBox11_MouseHover(sender As Object, e As EventArgs)
        CurrentTextBox3 = "Textbox11"
    End Sub

    Private Sub TextBox12_MouseHover(sender As Object, e As EventArgs)
        CurrentTextBox3 = "Textbox12"
    End Sub

    Private Sub TextBox29_MouseHover(sender As Object, e As EventArgs) Handles TextBox29.MouseHover
        CurrentTextBox3 = "Textbox29"
    End Sub

    Private Sub TextBox30_MouseHover(sender As Object, e As EventArgs)
        CurrentTextBox3 = "Textbox30"
    End Sub

    Private Sub TextBox31_MouseHover(sender As Object, e As EventArgs)
        CurrentTextBox3 = "Textbox31"
    End Sub

    Private Sub TextBox32_MouseHover(sender As Object, e As EventArgs) Handles TextBox32.MouseHover
        CurrentTextBox3 = "Textbox32"
    End Sub

    Private Sub TextBox33_MouseHover(sender As Object, e As EventArgs)
        CurrentTextBox3 = "Textbox33"
    End Sub

    Private Sub TextBox34_MouseHover(sender As Object, e As EventArgs)
        CurrentTextBox3 = "Textbox34"
    End Sub

    Private Sub TextBox35_MouseHover(sender As Object, e As EventArgs) Handles TextBox35.MouseHover
        CurrentTextBox3 = "Textbox35"
    End Sub

    Private Sub TextBox36_MouseHover(sender As Object, e As EventArgs)
        CurrentTextBox3 = "Textbox36"
    End Sub

    Private Sub TextBox37_MouseHover(sender As Object, e As EventArgs)
        CurrentTextBox3 = "Textbox37"
    End Sub

    Private Sub TextBox57_MouseHover(sender As Object, e As EventArgs)
        CurrentTextBox3 = "Textbox57"
    End Sub

    Private Sub TextBox60_MouseHover(sender As Object, e As EventArgs)
        CurrentTextBox3 = "Textbox60"
    End Sub

    Private Sub TextBox62_MouseHover(sender As Object, e As EventArgs)
        CurrentTextBox3 = "Textbox62"
    End Sub


    ''' <summary>
    ''' Copies the shared SourceText, SourceColor and SourcePourcentage into a grade box and its
    ''' percentage box, then recomputes the total; those fields must be filled before the call.
    ''' </summary>
    Public Sub MajDiagramme3(txt As TextBox, txt2 As TextBox)

        txt.Text = SourceText
        If ColoredScores Then
            ' The source colour is used only while ColoredScores is on; otherwise the box is
            ' painted white.
            txt.BackColor = SourceColor
        Else
            txt.BackColor = System.Drawing.Color.White
        End If

        txt2.Text = SourcePourcentage
        Call Calcultotal2a()

    End Sub
    ''' <summary>
    ''' Looks up the grade entry for key cle in FicheMode5 and writes its code and percentage into
    ''' the box pair; for example cle 4 gives "SH", OrangeRed and 30 with the 60-based table, or 25
    ''' with the 64-based one.
    ''' </summary>
    Public Sub MajDiagramme4(txt As TextBox, txt2 As TextBox, cle As Integer)

        Dim inf As Mode5
        inf = New Mode5

        'energistrement de la collection
        inf.cle5 = FicheMode5(CStr(cle)).cle5
        ' Reads every field through FicheMode5(CStr(cle)), so cle must be a key already loaded,
        ' from 0 to 6.
        inf.Code5 = FicheMode5(CStr(cle)).Code5
        inf.Nom5 = FicheMode5(CStr(cle)).Nom5
        inf.Pourcentage5 = FicheMode5(CStr(cle)).Pourcentage5
        inf.Couleur5 = FicheMode5(CStr(cle)).Couleur5

        ' The colour comes from the key and not from the stored Couleur5 name; a key outside 0 to
        ' 6 leaves col at whatever value it had before.
        If inf.cle5 = "2" Then
            col = System.Drawing.Color.Red
        ElseIf inf.cle5 = "6" Then
            col = System.Drawing.Color.LightBlue
        ElseIf inf.cle5 = "5" Then
            col = System.Drawing.Color.SandyBrown
        ElseIf inf.cle5 = "1" Then
            col = System.Drawing.Color.Yellow
        ElseIf inf.cle5 = "3" Then
            col = System.Drawing.Color.LightYellow
        ElseIf inf.cle5 = "0" Then
            col = System.Drawing.Color.LimeGreen
        ElseIf inf.cle5 = "4" Then
            col = System.Drawing.Color.OrangeRed
        End If

        ' Turning colouring off overrides the key's colour, so every box shows white.
        If ColoredScores = False Then
            col = System.Drawing.Color.White
        End If

        txt.Text = inf.Code5
        txt.BackColor = col
        txt2.Text = CStr(inf.Pourcentage5)
        Call Calcultotal2a()


    End Sub

    ''' <summary>
    ''' TextboxesColor must run first because it sets the shared col field that is then applied to
    ''' the box.
    ''' </summary>
    Private Sub ReInitialiserTextboxesColor(ByVal ctl As TextBox)

        TextboxesColor(ctl)
        ctl.BackColor = col

    End Sub
    Private Sub ReInitialiserTextboxesColor2(ByVal ctl As TextBox)

        ctl.BackColor = System.Drawing.Color.White

    End Sub
    ''' <summary>
    ''' Averages the percentages of the visible segments in two groups of three (Ef1 to Ef3 and Ef4
    ''' to Ef6) and counts how many groups have at least one checked checkbox; GetGrandTotal3 relies
    ''' on both results.
    ''' </summary>
    Private Sub GetTotal1()
        EfTotal1Counter = 0
        EfTotal2Counter = 0
        EfGrandTotalCounter = 0

        EfTotal1 = 0
        EfTotal2 = 0

        ' IIf returns Object, hence the CDec; a flag of 1 adds that segment's value, and any other
        ' flag leaves the sum unchanged.
        EfTotal1 = CDec(IIf(Ef1Visible = 1, EfTotal1 + Ef1, EfTotal1))
        EfTotal1 = CDec(IIf(Ef2Visible = 1, EfTotal1 + Ef2, EfTotal1))
        EfTotal1 = CDec(IIf(Ef3Visible = 1, EfTotal1 + Ef3, EfTotal1))

        EfTotal2 = CDec(IIf(Ef4Visible = 1, EfTotal2 + Ef4, EfTotal2))
        EfTotal2 = CDec(IIf(Ef5Visible = 1, EfTotal2 + Ef5, EfTotal2))
        EfTotal2 = CDec(IIf(Ef6Visible = 1, EfTotal2 + Ef6, EfTotal2))

        ' Flags are 0 or 1, so their sum is the number of visible segments; for example Ef1 60 and
        ' Ef2 40 visible with Ef3 hidden give 100 / 2 = 50, and no visible segment gives 0 rather
        ' than a division by zero.
        EfTotal1Counter = Ef1Visible + Ef2Visible + Ef3Visible
        If EfTotal1Counter = 0 Then
            EfTotal1 = 0
        Else
            EfTotal1 = EfTotal1 / EfTotal1Counter
        End If


        EfTotal2Counter = Ef4Visible + Ef5Visible + Ef6Visible
        If EfTotal2Counter = 0 Then
            EfTotal2 = 0
        Else

            EfTotal2 = EfTotal2 / EfTotal2Counter

        End If


        ' The grand-total divisor comes from the checkboxes, not the Ef flags, so a group can add
        ' to the sum while not being counted, or the reverse.
        If CheckBox1.Checked = True Or CheckBox2.Checked = True Or CheckBox3.Checked = True Then
            EfGrandTotalCounter = EfGrandTotalCounter + 1
        End If

        If CheckBox4.Checked = True Or CheckBox5.Checked = True Or CheckBox6.Checked = True Then
            EfGrandTotalCounter = EfGrandTotalCounter + 1
        End If

    End Sub
    ''' <summary>
    ''' Simply reruns GetTotal1, so callers get the same counters and group averages.
    ''' </summary>
    Private Sub GetTotal2()


        Call GetTotal1()


    End Sub
    ''' <summary>
    ''' Must run after GetTotal1 because it uses that routine's group means and counter; a counter
    ''' of 0 gives a result of 0.
    ''' </summary>
    Private Sub GetGrandTotal3()


        EfGrandTotal = 0
        If EfGrandTotalCounter = 0 Then
            EfGrandTotal = 0
        Else
            ' Group means 50 and 40 with both groups checked give (50 + 40) / 2 = 45; with only
            ' the first group checked the same sum is divided by 1.
            EfGrandTotal = (EfTotal1 + EfTotal2) / EfGrandTotalCounter
        End If

    End Sub
End Class

' Builds the form's grade tables at load and routes each segment combo's changes to MajDiagramme.
' Each LireFichierN passes fixed pipe-delimited records, one at a time, to
' ExtraireChampsDunEnregistrementFichierdelimite. That call leaves the fields in the shared Champs
' array, which ChargerDansCollectionN then reads into a SortedList keyed "0" upward. The same pass
' appends one row per grade to a Legende string, which Form1_Load must first seed with its
' heading. ChargerComboBoxes lists FicheMode1's grade names in a combo and resets that segment's
' score box to its default.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One grade table per scoring scheme. SortedList orders by string key, which matches numeric
    ''' order only while keys stay single digits ("10" would sort before "2").
    ''' </summary>
    Public FicheMode1 As New SortedList(Of String, Mode1)
    Public FicheMode2 As New SortedList(Of String, Mode2)
    Public FicheMode3 As New SortedList(Of String, Mode3)
    Public FicheMode4 As New SortedList(Of String, Mode4)
    Public FicheMode6 As New SortedList(Of String, Mode6)

    ''' <summary>
    ''' Maps "0" to "6" to the grade codes in alphabetical order, not in the key order the grade
    ''' records use (there "0" is N). It is declared As Object, so callers reach it through late
    ''' binding.
    ''' </summary>
    Public Diags As Object = New Dictionary(Of String, String) From {
                {"0", "A"},
                {"1", "AN"},
                {"2", "D"},
                {"3", "H"},
                {"4", "MH"},
                {"5", "N"},
                {"6", "SH"}
            }

    Sub New()

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().

    End Sub

    Public Sub DisableCloseButton(hwnd As IntPtr)

        ' Passing 0 (False) as the revert flag returns the window's own system menu for editing
        ' rather than resetting it. A zero handle means there is no menu, and nothing is changed.
        Dim hMenu As IntPtr = GetSystemMenu(hwnd, 0)
        If Not hMenu.Equals(IntPtr.Zero) Then
            Dim MenuItemCount As Integer = GetMenuItemCount(hMenu)

            If MenuItemCount > 0 Then
                RemoveMenu(hMenu, MenuItemCount - 1, MF_BYPOSITION Or MF_REMOVE)
                ' The last item is removed before the one above it. Removing by position shifts
                ' later items up, so the reverse order would leave the second index pointing past
                ' the end. In a standard system menu, the last two items are Close and the separator
                ' above it, and removing Close also greys the title-bar X.
                RemoveMenu(hMenu, MenuItemCount - 2, MF_BYPOSITION Or MF_REMOVE)
                ' Redraws the title bar so the removed Close command shows at once.
                DrawMenuBar(hwnd)
            End If
        End If
    End Sub
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load

        ref1 = "WMSI=(Score 16 segments)/16" & vbCrLf
        ref1 &= "LVEF = 90 - (26 * WMSI)" & vbCrLf
        ref1 &= "Ref: Bridanex R et al, Assessment" & vbCrLf
        ref1 &= "   using the WMSI in cardiac" & vbCrLf
        ref1 &= "   resonance imaging, " & vbCrLf
        ref1 &= "   Arch Cardiovasc Dis. 2012; " & vbCrLf
        ref1 &= "   105(2),91-98" & vbCrLf
        ref1 &= "Right WMSI = (Score right 8 " & vbCrLf
        ref1 &= "              segments) / 8" & vbCrLf
        ref1 &= "RVEF = 73.07 - (20.7 * WMSI)" & vbCrLf
        ref1 &= "Ref: Bridanex R et al, Two" & vbCrLf
        ref1 &= "   dimensional echocardiography " & vbCrLf
        ref1 &= "   estimation of RVEF by WMSI" & vbCrLf
        ref1 &= "   Cdn J Cardiol 2004;20(2):169-176"
        ' The label shows the formulas; for example, 16 segments scoring 1 each give WMSI = 16/16
        ' = 1 and LVEF = 90 - 26 = 64.
        Label41.Text = ref1
        ref2 &= "Ref.: Echo Research And" & vbCrLf
        ref2 &= "   Practice June 2018 " & vbCrLf
        ref2 &= "   Vol. 5-2 p. 63-69"
        Label23.Text = ref2
        ' ***********************************
        Legende1 = vbTab & vbTab & "Left ventricle scores" & vbCrLf
        ' Each heading must be assigned before its LireFichier call, because loading appends a row
        ' per grade and a later assignment would wipe those rows. Legende4b receives table 4's
        ' rows under a right-ventricle heading.
        Legende2 = vbTab & vbTab & "Left ventricle scores" & vbCrLf
        Legende3 = vbTab & vbTab & "Left ventricle scores" & vbCrLf
        Legende4 = vbTab & vbTab & "Left ventricle scores" & vbCrLf
        Legende6 = vbTab & vbTab & "Right ventricle scores" & vbCrLf
        Legende4b = vbTab & vbTab & "Right ventricle scores" & vbCrLf
        ' Table 2 gets only the N, H and A grades; the other four tables get all seven.
        LireFichier1("LVEF7.txt")
        LireFichier2("LVEF3.txt")
        LireFichier3("16EFNewScore.txt")
        LireFichier4("ClassicalWallMotionScore.txt")
        LireFichier6("RVScore.txt")
        CurrentTextBox3 = ""
        total = 64
        CardPrinted = False
        MyBase.CenterToScreen()
        ' Me.Handle is valid here because the window exists before Load fires.
        DisableCloseButton(Me.Handle)
        ' Passes on the Load event's sender and args, so the form opens in the state that menu
        ' item's handler sets up.
        ClassicalWallMotionScoreToolStripMenuItem_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Attaches the given strip as the box's right-click menu.
    ''' </summary>
    Private Sub InitialiserTextboxesContextMenu(Ctl As TextBox, menu As ContextMenuStrip)
        Ctl.ContextMenuStrip = menu
        ' Mono's TextBox has an edit menu of its own, which would open instead of the grades.
        Ctl.ContextMenu = Nothing
    End Sub
    ''' <summary>
    ''' Resets a segment to the normal grade. LimeGreen is the colour the N record carries in every
    ''' table, so the coloured display agrees with the grade.
    ''' </summary>
    Private Sub InitialiserTextboxes(Ctl As TextBox)
        Ctl.Text = "N"
        If ColoredScores = True Then
            Ctl.BackColor = Color.LimeGreen
        Else
            Ctl.BackColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' Fills the list and sets the defaults through ChargerComboBoxes, then enables the combo.
    ''' </summary>
    Private Sub InitialiserComboBoxes(Ctl As ComboBox, txt2 As TextBox)

        ChargerComboBoxes(Ctl, txt2)
        Ctl.Text = "Hyperkinesia Normal (N)"
        ' Characters 8 and 9 of the name are compared as a number through late-bound conversion.
        ' "TextBox42" gives 42 and gets 7, while "TextBox17" gives 17 and "TextBox1" gives 1, so
        ' both get 4. Names must follow the TextBoxNN pattern, because an empty substring cannot
        ' convert to a number.
        If Mid(txt2.Name, 8, 2) > 41 And Mid(txt2.Name, 8, 2) < 50 Then
            txt2.Text = 7
        Else
            txt2.Text = 4
        End If
        Ctl.Enabled = True
    End Sub
    ''' <summary>
    ''' Always lists the names from FicheMode1. Item(i) is the key indexer, so the integer converts
    ''' to the key string "0", "1" and so on. This needs keys running exactly from "0" to Count-1,
    ''' and it yields the order N, H, A, MH, SH, D, AN.
    ''' </summary>
    Public Sub ChargerComboBoxes(Ctl As ComboBox, txt2 As TextBox)
        Ctl.Items.Clear()
        For i As Integer = 0 To FicheMode1.Count - 1
            Ctl.Items.Add(FicheMode1.Item(i).Nom1)
        Next
        Ctl.Text = "Hyperkinesia Normal (N)"
        ' 7 and 4 equal the N scores of FicheMode6 (70/10) and FicheMode1 (40/10).
        If Mid(txt2.Name, 8, 2) > 41 And Mid(txt2.Name, 8, 2) < 50 Then
            txt2.Text = 7
        Else
            txt2.Text = 4
        End If
    End Sub

    ''' <summary>
    ''' ComboBox1 to ComboBox16 pair with TextBox1 to TextBox16 and TextBox17 to TextBox32 (an
    ''' offset of 16). MajDiagramme gets the combo and both boxes.
    ''' </summary>
    Public Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        MajDiagramme(ComboBox1, TextBox1, TextBox17)
    End Sub
    Public Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        MajDiagramme(ComboBox2, TextBox2, TextBox18)
    End Sub
    Public Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        MajDiagramme(ComboBox3, TextBox3, TextBox19)
    End Sub
    Public Sub ComboBox4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox4.SelectedIndexChanged
        MajDiagramme(ComboBox4, TextBox4, TextBox20)
    End Sub
    Public Sub ComboBox6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox6.SelectedIndexChanged
        MajDiagramme(ComboBox6, TextBox6, TextBox22)
    End Sub
    Public Sub ComboBox5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox5.SelectedIndexChanged
        MajDiagramme(ComboBox5, TextBox5, TextBox21)
    End Sub
    Public Sub ComboBox7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox7.SelectedIndexChanged
        MajDiagramme(ComboBox7, TextBox7, TextBox23)
    End Sub
    Public Sub ComboBox8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox8.SelectedIndexChanged
        MajDiagramme(ComboBox8, TextBox8, TextBox24)
    End Sub
    Public Sub ComboBox9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox9.SelectedIndexChanged
        MajDiagramme(ComboBox9, TextBox9, TextBox25)
    End Sub

    Public Sub ComboBox10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox10.SelectedIndexChanged
        MajDiagramme(ComboBox10, TextBox10, TextBox26)
    End Sub
    Public Sub ComboBox11_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox11.SelectedIndexChanged
        MajDiagramme(ComboBox11, TextBox11, TextBox27)
    End Sub

    Public Sub ComboBox12_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox12.SelectedIndexChanged
        MajDiagramme(ComboBox12, TextBox12, TextBox28)
    End Sub
    Public Sub ComboBox13_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox13.SelectedIndexChanged
        MajDiagramme(ComboBox13, TextBox13, TextBox29)
    End Sub
    Public Sub ComboBox14_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox14.SelectedIndexChanged
        MajDiagramme(ComboBox14, TextBox14, TextBox30)
    End Sub
    Public Sub ComboBox15_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox15.SelectedIndexChanged
        MajDiagramme(ComboBox15, TextBox15, TextBox31)
    End Sub
    Public Sub ComboBox16_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox16.SelectedIndexChanged
        MajDiagramme(ComboBox16, TextBox16, TextBox32)
    End Sub
    ''' <summary>
    ''' ComboBox17 to ComboBox24 pair with TextBox34 to TextBox41 and TextBox42 to TextBox49
    ''' instead; TextBox42 to TextBox49 are the boxes that take the default of 7.
    ''' </summary>
    Public Sub ComboBox17_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox17.SelectedIndexChanged
        MajDiagramme(ComboBox17, TextBox34, TextBox42)
    End Sub
    Public Sub ComboBox18_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox18.SelectedIndexChanged
        MajDiagramme(ComboBox18, TextBox35, TextBox43)
    End Sub
    Public Sub ComboBox19_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox19.SelectedIndexChanged
        MajDiagramme(ComboBox19, TextBox36, TextBox44)
    End Sub
    Private Sub ComboBox20_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox20.SelectedIndexChanged
        MajDiagramme(ComboBox20, TextBox37, TextBox45)
    End Sub
    Public Sub ComboBox21_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox21.SelectedIndexChanged
        MajDiagramme(ComboBox21, TextBox38, TextBox46)
    End Sub
    Private Sub ComboBox22_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox22.SelectedIndexChanged
        MajDiagramme(ComboBox22, TextBox39, TextBox47)
    End Sub
    Public Sub ComboBox23_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox23.SelectedIndexChanged
        MajDiagramme(ComboBox23, TextBox40, TextBox48)
    End Sub
    Public Sub ComboBox24_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox24.SelectedIndexChanged
        MajDiagramme(ComboBox24, TextBox41, TextBox49)
    End Sub
    ' *******************************
    Public Sub ChargerDansCollection1()
        ' Reads the Champs array left by the last split, so it must run right after
        ' ExtraireChampsDunEnregistrementFichierdelimite. The fields are key, code, name, score
        ' times ten and colour name: "1|H|Hypokinesia (H)|25|Yellow" gives key "1", Code "H",
        ' Pourcentage 2.5 and Couleur "Yellow".
        Dim cles1 As String
        Dim NewMode As New Mode1
        cles1 = Champs(0)
        NewMode.cle1 = Champs(0)
        NewMode.Code1 = Champs(1)
        NewMode.Nom1 = Champs(2)
        ' The text field is converted to a number through late binding before the division.
        NewMode.Pourcentage1 = Champs(3) / 10
        NewMode.Couleur1 = Champs(4)
        ' The name is padded to 26 characters, and longer names are not cut; "Hyperkinesia Normal
        ' (N)" gains three spaces, then two tabs and "4" follow. CStr uses the current culture, so
        ' 2.5 may show as "2,5".
        Legende1 = Legende1 & Champs(2).padright(26) & vbTab & vbTab & CStr(Champs(3) / 10) & vbCrLf

        ' Un code ne doit etre chargé qu'une seule fois
        If Not FicheMode1.ContainsKey(cles1) Then
            FicheMode1.Add(cles1, NewMode)
        End If

    End Sub
    Public Sub ChargerDansCollection2()
        Dim cles2 As String
        ' Same field mapping as ChargerDansCollection1, into FicheMode2 and Legende2.
        Dim NewMode As New Mode2
        cles2 = Champs(0)
        NewMode.cle2 = Champs(0)
        NewMode.Code2 = Champs(1)
        NewMode.Nom2 = Champs(2)
        NewMode.Pourcentage2 = Champs(3) / 10
        NewMode.Couleur2 = Champs(4)
        Legende2 = Legende2 & Champs(2).padright(26) & vbTab & vbTab & CStr(Champs(3) / 10) & vbCrLf

        ' Un code ne doit etre chargé qu'une seule fois
        If Not FicheMode2.ContainsKey(cles2) Then
            ' The legend row is appended before this check, so a repeated key still adds a legend
            ' row while the table keeps the first record.
            FicheMode2.Add(cles2, NewMode)
        End If

    End Sub
    Public Sub ChargerDansCollection3()
        Dim cles3 As String
        ' Same mapping into FicheMode3. Its negative fields give D a score of -1 and AN a score of
        ' -2.
        Dim NewMode As New Mode3
        cles3 = Champs(0)
        NewMode.cle3 = Champs(0)
        NewMode.Code3 = Champs(1)
        NewMode.Nom3 = Champs(2)
        NewMode.Pourcentage3 = Champs(3) / 10
        NewMode.Couleur3 = Champs(4)
        Legende3 = Legende3 & Champs(2).padright(26) & vbTab & vbTab & CStr(Champs(3) / 10) & vbCrLf

        ' Un code ne doit etre chargé qu'une seule fois
        If Not FicheMode3.ContainsKey(cles3) Then
            FicheMode3.Add(cles3, NewMode)
        End If

    End Sub
    Public Sub ChargerDansCollection4()
        Dim cles4 As String
        Dim NewMode As New Mode4
        cles4 = Champs(0)
        NewMode.cle4 = Champs(0)
        NewMode.Code4 = Champs(1)
        NewMode.Nom4 = Champs(2)
        NewMode.Pourcentage4 = Champs(3) / 10
        NewMode.Couleur4 = Champs(4)
        Legende4 = Legende4 & Champs(2).padright(26) & vbTab & vbTab & CStr(Champs(3) / 10) & vbCrLf
        ' Each row goes into both legends, so Legende4b shows table 4's grades under the
        ' right-ventricle heading.
        Legende4b = Legende4b & Champs(2).padright(26) & vbTab & vbTab & CStr(Champs(3) / 10) & vbCrLf

        ' Un code ne doit etre chargé qu'une seule fois
        If Not FicheMode4.ContainsKey(cles4) Then
            FicheMode4.Add(cles4, NewMode)
        End If

    End Sub
    Public Sub ChargerDansCollection6()
        Dim cles6 As String
        ' Same mapping into FicheMode6 and Legende6.
        Dim NewMode As New Mode6
        cles6 = Champs(0)
        NewMode.cle6 = Champs(0)
        NewMode.Code6 = Champs(1)
        NewMode.Nom6 = Champs(2)
        NewMode.Pourcentage6 = Champs(3) / 10
        NewMode.Couleur6 = Champs(4)
        Legende6 = Legende6 & Champs(2).padright(26) & vbTab & vbTab & CStr(Champs(3) / 10) & vbCrLf


        ' Un code ne doit etre chargé qu'une seule fois
        If Not FicheMode6.ContainsKey(cles6) Then
            FicheMode6.Add(cles6, NewMode)
        End If

    End Sub
    Public Sub LireFichier1(Fichier As String)
        Dim Donnees As String

        ' Table 1 ends up with N 4, H 2.5, A 1, MH 3, SH 2, D 0 and AN 0.
        Donnees = "0|N|Hyperkinesia Normal (N)|40|limeGreen"
        LireFichier1Donnees(Donnees)

        Donnees = "1|H|Hypokinesia (H)|25|Yellow"
        LireFichier1Donnees(Donnees)

        Donnees = "2|A|Akinesia (A)|10|Red"
        LireFichier1Donnees(Donnees)
        Donnees = "3|MH|Mild Hypokinesia (MH)|30|LightYellow"
        LireFichier1Donnees(Donnees)
        Donnees = "4|SH|Severe Hypokinesia (SH)|20|OrangeRed"
        LireFichier1Donnees(Donnees)
        Donnees = "5|D|Dyskinesia (D)|0|SandyBrown"
        LireFichier1Donnees(Donnees)
        Donnees = "6|AN|Aneurysm (AN)|0|LightBlue"
        LireFichier1Donnees(Donnees)

    End Sub
    Public Sub LireFichier1Donnees(Donnees As String)

        ' The split fills the shared Champs that the loader reads next; reversing these two calls
        ' would load the previous record's fields.
        ExtraireChampsDunEnregistrementFichierdelimite(Donnees)
        ChargerDansCollection1()

    End Sub
    Public Sub LireFichier2(Fichier As String)
        Dim Donnees As String

        ' Only three grades, so FicheMode2 holds keys "0" to "2" and its legend gets three rows.
        Donnees = "0|N|Hyperkinesia Normal (N)|40|limeGreen"
        LireFichier2Donnees(Donnees)

        Donnees = "1|H|Hypokinesia (H)|25|Yellow"
        LireFichier2Donnees(Donnees)

        Donnees = "2|A|Akinesia (A)|10|Red"
        LireFichier2Donnees(Donnees)

    End Sub
    Public Sub LireFichier2Donnees(Donnees As String)

        ExtraireChampsDunEnregistrementFichierdelimite(Donnees)
        ChargerDansCollection2()

    End Sub
    Public Sub LireFichier3(Fichier As String)
        Dim Donnees As String

        ' Same grades as table 1, but D and AN score below zero here.
        Donnees = "0|N|Hyperkinesia Normal (N)|40|limeGreen"
        LireFichier3Donnees(Donnees)

        Donnees = "1|H|Hypokinesia (H)|25|Yellow"
        LireFichier3Donnees(Donnees)

        Donnees = "2|A|Akinesia (A)|10|Red"
        LireFichier3Donnees(Donnees)

        Donnees = "3|MH|Mild Hypokinesia (MH)|30|LightYellow"
        LireFichier3Donnees(Donnees)

        Donnees = "4|SH|Severe Hypokinesia (SH)|20|OrangeRed"
        LireFichier3Donnees(Donnees)

        Donnees = "5|D|Dyskinesia (D)|-10|SandyBrown"
        LireFichier3Donnees(Donnees)

        Donnees = "6|AN|Aneurysm (AN)|-20|LightBlue"
        LireFichier3Donnees(Donnees)

    End Sub
    Public Sub LireFichier3Donnees(Donnees As String)

        ExtraireChampsDunEnregistrementFichierdelimite(Donnees)
        ChargerDansCollection3()

    End Sub
    Public Sub LireFichier4(Fichier As String)
        Dim Donnees As String

        ' Scores here rise with severity, from N at 1 to AN at 5, the reverse of the other tables.
        Donnees = "0|N|Hyperkinesia Normal (N)|10|limeGreen"
        LireFichier4Donnees(Donnees)

        Donnees = "1|H|Hypokinesia (H)|20|Yellow"
        LireFichier4Donnees(Donnees)

        Donnees = "2|A|Akinesia (A)|30|Red"
        LireFichier4Donnees(Donnees)

        Donnees = "3|MH|Mild Hypokinesia (MH)|15|LightYellow"
        LireFichier4Donnees(Donnees)

        Donnees = "4|SH|Severe Hypokinesia (SH)|25|OrangeRed"
        LireFichier4Donnees(Donnees)

        Donnees = "5|D|Dyskinesia (D)|40|SandyBrown"
        LireFichier4Donnees(Donnees)

        Donnees = "6|AN|Aneurysm (AN)|50|LightBlue"
        LireFichier4Donnees(Donnees)

    End Sub
    Public Sub LireFichier4Donnees(Donnees As String)

        ExtraireChampsDunEnregistrementFichierdelimite(Donnees)
        ChargerDansCollection4()

    End Sub
    Public Sub LireFichier6(Fichier As String)
        Dim Donnees As String

        ' Right-ventricle values: N 7, MH 5, H 4, SH 3, A 1, with D and AN at 0.
        Donnees = "0|N|Hyperkinesia Normal (N)|70|limeGreen"
        LireFichier6Donnees(Donnees)

        Donnees = "1|H|Hypokinesia (H)|40|Yellow"
        LireFichier6Donnees(Donnees)

        Donnees = "2|A|Akinesia (A)|10|Red"
        LireFichier6Donnees(Donnees)

        Donnees = "3|MH|Mild Hypokinesia (MH)|50|LightYellow"
        LireFichier6Donnees(Donnees)

        Donnees = "4|SH|Severe Hypokinesia (SH)|30|OrangeRed"
        LireFichier6Donnees(Donnees)

        Donnees = "5|D|Dyskinesia (D)|0|SandyBrown"
        LireFichier6Donnees(Donnees)

        Donnees = "6|AN|Aneurysm (AN)|0|LightBlue"
        LireFichier6Donnees(Donnees)

    End Sub
    Public Sub LireFichier6Donnees(Donnees As String)

        ' Same split-then-load order as the other LireFichierDonnees methods.
        ExtraireChampsDunEnregistrementFichierdelimite(Donnees)
        ChargerDansCollection6()

    End Sub

End Class

' Maps each score picked in a combo box onto a pair of text boxes and keeps the form's totals up
' to date. MajDiagramme takes its key from the combo's selected index. MajDiagramme2 takes the key
' from the caller, selects that index and locks the combo. Both then look up the key in the table
' for the active LVEFModel ("4", "4+", "7" or "3"), colour the code box, fill the second box with
' a percentage or a ventricle score, and call Calcultotal, which reads TextBox17 to TextBox32 and
' TextBox42 to TextBox49 back as numbers. The menu handlers close or hide the form, show the
' credits, or reset it to the seven-diagnostics model.
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' The key is ctl.SelectedIndex turned into a string, so item 0 gives key "0" and item 3 gives
    ''' "3", while a combo with nothing selected gives "-1". Only the block whose LVEFModel value
    ''' matches runs. If no value matches, both boxes stay as they were, but Calcultotal still runs.
    ''' </summary>
    Public Sub MajDiagramme(ctl As ComboBox, txt As TextBox, txt2 As TextBox)
        Dim colorscore As Color
        Dim cle As String = ctl.SelectedIndex.ToString

        If LVEFModel = "4" Then
            Dim FicheMode3z As New Mode3
            FicheMode3z.cle3 = FicheMode3(cle).cle3
            FicheMode3z.Code3 = FicheMode3(cle).Code3
            FicheMode3z.Nom3 = FicheMode3(cle).Nom3
            FicheMode3z.Pourcentage3 = FicheMode3(cle).Pourcentage3
            FicheMode3z.Couleur3 = FicheMode3(cle).Couleur3

            ' The colour comes from the record's own cle3 value, not from the combo index. Keys
            ' "0" to "6" map to the seven colours, and any other value leaves colorscore at its
            ' default Color value.
            If FicheMode3z.cle3 = "2" Then
                colorscore = Color.Red
            ElseIf FicheMode3z.cle3 = "6" Then
                colorscore = Color.LightBlue
            ElseIf FicheMode3z.cle3 = "5" Then
                colorscore = Color.SandyBrown
            ElseIf FicheMode3z.cle3 = "1" Then
                colorscore = Color.Yellow
            ElseIf FicheMode3z.cle3 = "3" Then
                colorscore = Color.LightYellow
            ElseIf FicheMode3z.cle3 = "0" Then
                colorscore = Color.LimeGreen
            ElseIf FicheMode3z.cle3 = "4" Then
                colorscore = Color.OrangeRed
            End If
            ' With ColoredScores off, every code box is painted white whatever its key.
            If ColoredScores = False Then
                colorscore = Color.White
            End If
            txt.Text = FicheMode3z.Code3
            txt.BackColor = colorscore
            ' The right-ventricle score is taken from the FicheMode6 table with the same key and
            ' always stored in the shared RightVentricleScore field. It is only displayed when
            ' characters 8 and 9 of txt2's name, converted implicitly to a number, fall from 42 to
            ' 49. For example "TextBox45" yields 45 and shows the score, while "TextBox20" yields
            ' 20 and shows Pourcentage3.
            Dim FicheMode6z = FicheMode6(cle)
            RightVentricleScore = FicheMode6z.Getscore6()
            ' noter si champs Pourcentage <> 50%
            If Mid(txt2.Name, 8, 2) > 41 And Mid(txt2.Name, 8, 2) < 50 Then
                txt2.Text = RightVentricleScore
            Else
                txt2.Text = FicheMode3z.Pourcentage3
            End If
        End If

        ' Model "4+" does no second lookup: txt2 always receives Pourcentage4, and Calcultotal
        ' later averages these values instead of adding them.
        If LVEFModel = "4+" Then
            Dim FicheMode4z As New Mode4
            FicheMode4z.cle4 = FicheMode4(cle).cle4
            FicheMode4z.Code4 = FicheMode4(cle).Code4
            FicheMode4z.Nom4 = FicheMode4(cle).Nom4
            FicheMode4z.Pourcentage4 = FicheMode4(cle).Pourcentage4
            FicheMode4z.Couleur4 = FicheMode4(cle).Couleur4

            If FicheMode4z.cle4 = "2" Then
                colorscore = Color.Red
            ElseIf FicheMode4z.cle4 = "6" Then
                colorscore = Color.LightBlue
            ElseIf FicheMode4z.cle4 = "5" Then
                colorscore = Color.SandyBrown
            ElseIf FicheMode4z.cle4 = "1" Then
                colorscore = Color.Yellow
            ElseIf FicheMode4z.cle4 = "3" Then
                colorscore = Color.LightYellow
            ElseIf FicheMode4z.cle4 = "0" Then
                colorscore = Color.LimeGreen
            ElseIf FicheMode4z.cle4 = "4" Then
                colorscore = Color.OrangeRed
            End If
            If ColoredScores = False Then
                colorscore = Color.White
            End If
            txt.Text = FicheMode4z.Code4
            txt.BackColor = colorscore
            txt2.Text = FicheMode4z.Pourcentage4
        End If
        ' Model "7" follows the same steps as model "4" but reads the FicheMode1 table, with the
        ' same 42-to-49 rule for showing the right-ventricle score.
        If LVEFModel = "7" Then
            Dim FicheMode1z As New Mode1
            FicheMode1z.cle1 = FicheMode1(cle).cle1
            FicheMode1z.Code1 = FicheMode1(cle).Code1
            FicheMode1z.Nom1 = FicheMode1(cle).Nom1
            FicheMode1z.Pourcentage1 = FicheMode1(cle).Pourcentage1
            FicheMode1z.Couleur1 = FicheMode1(cle).Couleur1
            If FicheMode1z.cle1 = "2" Then
                colorscore = Color.Red
            ElseIf FicheMode1z.cle1 = "6" Then
                colorscore = Color.LightBlue
            ElseIf FicheMode1z.cle1 = "5" Then
                colorscore = Color.SandyBrown
            ElseIf FicheMode1z.cle1 = "1" Then
                colorscore = Color.Yellow
            ElseIf FicheMode1z.cle1 = "3" Then
                colorscore = Color.LightYellow
            ElseIf FicheMode1z.cle1 = "0" Then
                colorscore = Color.LimeGreen
            ElseIf FicheMode1z.cle1 = "4" Then
                colorscore = Color.OrangeRed
            End If
            If ColoredScores = False Then
                colorscore = Color.White
            End If
            txt.Text = FicheMode1z.Code1
            txt.BackColor = colorscore
            Dim FicheMode6z = FicheMode6(cle)
            RightVentricleScore = FicheMode6z.Getscore6()
            ' noter si champs Pourcentage <> 50%
            If Mid(txt2.Name, 8, 2) > 41 And Mid(txt2.Name, 8, 2) < 50 Then
                txt2.Text = RightVentricleScore
            Else
                txt2.Text = FicheMode1z.Pourcentage1
            End If
        End If

        ' Model "3" reads its code, colour and percentage from FicheMode6, the same table the
        ' other models use for the right-ventricle score.
        If LVEFModel = "3" Then
            Dim FicheMode6z = New Mode6
            FicheMode6z.cle6 = FicheMode6(cle).cle6
            FicheMode6z.Code6 = FicheMode6(cle).Code6
            FicheMode6z.Nom6 = FicheMode6(cle).Nom6
            FicheMode6z.Pourcentage6 = FicheMode6(cle).Pourcentage6
            FicheMode6z.Couleur6 = FicheMode6(cle).Couleur6

            If FicheMode6z.cle6 = "2" Then
                colorscore = Color.Red
            ElseIf FicheMode6z.cle6 = "6" Then
                colorscore = Color.LightBlue
            ElseIf FicheMode6z.cle6 = "5" Then
                colorscore = Color.SandyBrown
            ElseIf FicheMode6z.cle6 = "1" Then
                colorscore = Color.Yellow
            ElseIf FicheMode6z.cle6 = "3" Then
                colorscore = Color.LightYellow
            ElseIf FicheMode6z.cle6 = "0" Then
                colorscore = Color.LimeGreen
            ElseIf FicheMode6z.cle6 = "4" Then
                colorscore = Color.OrangeRed
            End If

            If ColoredScores = False Then
                colorscore = Color.White
            End If
            txt.Text = FicheMode6z.Code6
            txt.BackColor = colorscore
            ' The name test is reversed and wider here. Boxes numbered below 42 or above 51 get
            ' the left-ventricle score from FicheMode2 for the same key, and only 42 to 51 show
            ' Pourcentage6; for example "TextBox17" gives 17, which is under 42, so it shows
            ' LeftVentricleScore. CInt throws if characters 8 and 9 of the name are not numeric.
            If CInt(Mid(txt2.Name, 8, 2)) < 42 Or CInt(Mid(txt2.Name, 8, 2)) > 51 Then
                Dim FicheMode2z = FicheMode2(cle)
                LeftVentricleScore = FicheMode2z.Getscore2()
                txt2.Text = LeftVentricleScore
            Else
                txt2.Text = FicheMode6z.Pourcentage6
            End If
        End If
        ' Totals are recomputed after each box is written, so they include the value just placed
        ' in txt2.
        Calcultotal()
    End Sub


    ''' <summary>
    ''' Returns at once while Switch is 0, leaving the total boxes untouched. Models "7", "3" and
    ''' "4" add raw values, while "4+" averages them and passes the mean through a linear formula.
    ''' Every box read must hold text that CDec can parse, or the conversion throws.
    ''' </summary>
    Private Sub Calcultotal()
        If Switch = 0 Then
            Exit Sub
        End If

        ' Plain sums: the sixteen boxes TextBox17 to TextBox32 go into TextBox33, and the eight
        ' boxes TextBox42 to TextBox49 go into TextBox50.
        If LVEFModel = "7" Or LVEFModel = "3" Or LVEFModel = "4" Then
            total = 0
            total = CDec(TextBox17.Text) + CDec(TextBox18.Text) + CDec(TextBox19.Text) + CDec(TextBox20.Text) + CDec(TextBox21.Text) + CDec(TextBox22.Text) + CDec(TextBox23.Text) + CDec(TextBox24.Text) + CDec(TextBox25.Text) + CDec(TextBox26.Text) + CDec(TextBox27.Text) + CDec(TextBox28.Text) + CDec(TextBox29.Text) + CDec(TextBox30.Text) + CDec(TextBox31.Text) + CDec(TextBox32.Text)
            TextBox33.Text = total
            total = 0
            total = CDec(TextBox42.Text) + CDec(TextBox43.Text) + CDec(TextBox44.Text) + CDec(TextBox45.Text) + CDec(TextBox46.Text) + CDec(TextBox47.Text) + CDec(TextBox48.Text) + CDec(TextBox49.Text)
            TextBox50.Text = total
        End If

        If LVEFModel = "4+" Then
            total = 0
            total2 = 0
            ' In this model total and total2 swap roles: total2 holds the first mean and total its
            ' result, then total holds the second mean and total2 its result. For example, if the
            ' sixteen boxes add up to 24, the mean is 1.5, TextBox51 shows "1.50", and TextBox33
            ' gets 90 - 26 × 1.5 = 51.
            total2 = CDec(TextBox17.Text) + CDec(TextBox18.Text) + CDec(TextBox19.Text) + CDec(TextBox20.Text) + CDec(TextBox21.Text) + CDec(TextBox22.Text) + CDec(TextBox23.Text) + CDec(TextBox24.Text) + CDec(TextBox25.Text) + CDec(TextBox26.Text) + CDec(TextBox27.Text) + CDec(TextBox28.Text) + CDec(TextBox29.Text) + CDec(TextBox30.Text) + CDec(TextBox31.Text) + CDec(TextBox32.Text)
            total2 = total2 / 16
            TextBox51.Text = Format(total2, "##.00")
            total = 90 - 26.0 * total2
            TextBox33.Text = Format(total, "##")
            total = 0
            ' For eight boxes that each hold 1, the mean is 1, TextBox54 shows "1.00", and
            ' TextBox50 gets 73.07 - 20.7 = 52.37, which the "##" format shows as "52".
            total = (CDec(TextBox42.Text) + CDec(TextBox43.Text) + CDec(TextBox44.Text) + CDec(TextBox45.Text) + CDec(TextBox46.Text) + CDec(TextBox47.Text) + CDec(TextBox48.Text) + CDec(TextBox49.Text)) / 8
            TextBox54.Text = Format(total, "##.00")
            total2 = 73.07 - 20.7 * total
            TextBox50.Text = Format(total2, "##")
        End If
        ' Clinical verifications
        If CDec(TextBox33.Text) < 10 Then
            ' The check reads TextBox33 back, so it tests the sum in the additive models and the
            ' formula result in "4+". In "4+" the result drops below 10 once the mean is above
            ' about 3.08; for example, a mean of 3.1 gives 90 - 80.6 = 9.4, shown as "9", which
            ' raises the warning.
            MessageBox.Show("WARNING / ERROR : The computed score is now under 10%",
            "WARNING / ERROR", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub


    ''' <summary>
    ''' Runs the same display steps as MajDiagramme, but with the key supplied by the caller.
    ''' Assigning cle to SelectedIndex converts it to an Integer, so it must be a numeric string
    ''' within the combo's item range or the assignment throws. The combo is then disabled, so the
    ''' user cannot change this value through it.
    ''' </summary>
    Public Sub MajDiagramme2(ctl As ComboBox, txt As TextBox, txt2 As TextBox, cle As String)
        ' If the index actually changes, any SelectedIndexChanged handler on the combo runs during
        ' this assignment, before the combo is disabled and before the boxes below are written.
        ctl.SelectedIndex = cle
        ctl.Enabled = False

        Dim colorscore As Color
        ' The model blocks below repeat those in MajDiagramme, so a change to the colour table or
        ' the name-number rules has to be made in both methods.
        If LVEFModel = "4" Then
            Dim FicheMode3z As New Mode3
            FicheMode3z.cle3 = FicheMode3(cle).cle3
            FicheMode3z.Code3 = FicheMode3(cle).Code3
            FicheMode3z.Nom3 = FicheMode3(cle).Nom3
            FicheMode3z.Pourcentage3 = FicheMode3(cle).Pourcentage3
            FicheMode3z.Couleur3 = FicheMode3(cle).Couleur3

            If FicheMode3z.cle3 = "2" Then
                colorscore = Color.Red
            ElseIf FicheMode3z.cle3 = "6" Then
                colorscore = Color.LightBlue
            ElseIf FicheMode3z.cle3 = "5" Then
                colorscore = Color.SandyBrown
            ElseIf FicheMode3z.cle3 = "1" Then
                colorscore = Color.Yellow
            ElseIf FicheMode3z.cle3 = "3" Then
                colorscore = Color.LightYellow
            ElseIf FicheMode3z.cle3 = "0" Then
                colorscore = Color.LimeGreen
            ElseIf FicheMode3z.cle3 = "4" Then
                colorscore = Color.OrangeRed
            End If
            If ColoredScores = False Then
                colorscore = Color.White
            End If
            txt.Text = FicheMode3z.Code3
            txt.BackColor = colorscore
            Dim FicheMode6z = FicheMode6(cle)
            RightVentricleScore = FicheMode6z.Getscore6()
            ' noter si champs Pourcentage <> 50%
            If Mid(txt2.Name, 8, 2) > 41 And Mid(txt2.Name, 8, 2) < 50 Then
                txt2.Text = RightVentricleScore
            Else
                txt2.Text = FicheMode3z.Pourcentage3
            End If
        End If

        If LVEFModel = "4+" Then
            Dim FicheMode4z As New Mode4
            FicheMode4z.cle4 = FicheMode4(cle).cle4
            FicheMode4z.Code4 = FicheMode4(cle).Code4
            FicheMode4z.Nom4 = FicheMode4(cle).Nom4
            FicheMode4z.Pourcentage4 = FicheMode4(cle).Pourcentage4
            FicheMode4z.Couleur4 = FicheMode4(cle).Couleur4
            If FicheMode4z.cle4 = "2" Then
                colorscore = Color.Red
            ElseIf FicheMode4z.cle4 = "6" Then
                colorscore = Color.LightBlue
            ElseIf FicheMode4z.cle4 = "5" Then
                colorscore = Color.SandyBrown
            ElseIf FicheMode4z.cle4 = "1" Then
                colorscore = Color.Yellow
            ElseIf FicheMode4z.cle4 = "3" Then
                colorscore = Color.LightYellow
            ElseIf FicheMode4z.cle4 = "0" Then
                colorscore = Color.LimeGreen
            ElseIf FicheMode4z.cle4 = "4" Then
                colorscore = Color.OrangeRed
            End If
            If ColoredScores = False Then
                colorscore = Color.White
            End If
            txt.Text = FicheMode4z.Code4
            txt.BackColor = colorscore
            txt2.Text = FicheMode4z.Pourcentage4
        End If
        If LVEFModel = "7" Then
            Dim FicheMode1z As New Mode1
            FicheMode1z.cle1 = FicheMode1(cle).cle1
            FicheMode1z.Code1 = FicheMode1(cle).Code1
            FicheMode1z.Nom1 = FicheMode1(cle).Nom1
            FicheMode1z.Pourcentage1 = FicheMode1(cle).Pourcentage1
            FicheMode1z.Couleur1 = FicheMode1(cle).Couleur1
            If FicheMode1z.cle1 = "2" Then
                colorscore = Color.Red
            ElseIf FicheMode1z.cle1 = "6" Then
                colorscore = Color.LightBlue
            ElseIf FicheMode1z.cle1 = "5" Then
                colorscore = Color.SandyBrown
            ElseIf FicheMode1z.cle1 = "1" Then
                colorscore = Color.Yellow
            ElseIf FicheMode1z.cle1 = "3" Then
                colorscore = Color.LightYellow
            ElseIf FicheMode1z.cle1 = "0" Then
                colorscore = Color.LimeGreen
            ElseIf FicheMode1z.cle1 = "4" Then
                colorscore = Color.OrangeRed
            End If
            If ColoredScores = False Then
                colorscore = Color.White
            End If
            txt.Text = FicheMode1z.Code1
            txt.BackColor = colorscore
            Dim FicheMode6z = FicheMode6(cle)
            RightVentricleScore = FicheMode6z.Getscore6()
            ' noter si champs Pourcentage <> 50%
            If Mid(txt2.Name, 8, 2) > 41 And Mid(txt2.Name, 8, 2) < 50 Then
                txt2.Text = RightVentricleScore
            Else
                txt2.Text = FicheMode1z.Pourcentage1
            End If
        End If

        If LVEFModel = "3" Then
            Dim FicheMode6z = New Mode6
            FicheMode6z.cle6 = FicheMode6(cle).cle6
            FicheMode6z.Code6 = FicheMode6(cle).Code6
            FicheMode6z.Nom6 = FicheMode6(cle).Nom6
            FicheMode6z.Pourcentage6 = FicheMode6(cle).Pourcentage6
            FicheMode6z.Couleur6 = FicheMode6(cle).Couleur6

            If FicheMode6z.cle6 = "2" Then
                colorscore = Color.Red
            ElseIf FicheMode6z.cle6 = "6" Then
                colorscore = Color.LightBlue
            ElseIf FicheMode6z.cle6 = "5" Then
                colorscore = Color.SandyBrown
            ElseIf FicheMode6z.cle6 = "1" Then
                colorscore = Color.Yellow
            ElseIf FicheMode6z.cle6 = "3" Then
                colorscore = Color.LightYellow
            ElseIf FicheMode6z.cle6 = "0" Then
                colorscore = Color.LimeGreen
            ElseIf FicheMode6z.cle6 = "4" Then
                colorscore = Color.OrangeRed
            End If
            If ColoredScores = False Then
                colorscore = Color.White
            End If
            txt.Text = FicheMode6z.Code6
            txt.BackColor = colorscore
            ' As in MajDiagramme, model "3" shows the left-ventricle score for box numbers outside
            ' 42 to 51 and Pourcentage6 inside that range.
            If CInt(Mid(txt2.Name, 8, 2)) < 42 Or CInt(Mid(txt2.Name, 8, 2)) > 51 Then
                Dim FicheMode2z = FicheMode2(cle)
                LeftVentricleScore = FicheMode2z.Getscore2()
                txt2.Text = LeftVentricleScore
            Else
                txt2.Text = FicheMode6z.Pourcentage6
            End If
        End If
        Calcultotal()
    End Sub

    ''' <summary>
    ''' When CardPrinted is true the form is closed; otherwise Form9 is shown and this form is only
    ''' hidden, so it stays loaded with its current values.
    ''' </summary>
    Private Sub FermerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FermerToolStripMenuItem.Click
        If CardPrinted Then
            Me.Close()
        Else
            Form9.Show()
            Me.Hide()
        End If
    End Sub

    Private Sub ÀProposDeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÀProposDeToolStripMenuItem.Click
        AfficherCredit()
    End Sub

    ''' <summary>
    ''' LVEFModel is set to "7" before ToutInitialiser so that initialisation runs under that model.
    ''' It is set again afterwards so the form ends in model "7" whatever ToutInitialiser leaves in
    ''' the field.
    ''' </summary>
    Private Sub RéinitialiserToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiagnosticsModelToolStripMenuItem1.Click
        LVEFModel = "7"
        ToutInitialiser()
        LVEFModel = "7"
        Label22.Text = "7 diagnostics Model"
    End Sub

End Class

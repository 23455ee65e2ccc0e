''' <summary>
''' Form1, the cardiologists' screen: 16 left and 8 right segments, four scoring models.
''' </summary>
Public Class Form1Tests
    Inherits Ui

    ''' <summary>
    ''' The sixteen left-ventricle segment boxes in order. Their numeric score boxes sit 16 numbers
    ''' higher, as TextBox17 for TextBox1 and TextBox21 for TextBox5 show.
    ''' </summary>
    Private Shared Function LeftBoxes(f As Form1) As TextBox()
        Return {f.TextBox1, f.TextBox2, f.TextBox3, f.TextBox4, f.TextBox5, f.TextBox6, f.TextBox7, f.TextBox8,
                f.TextBox9, f.TextBox10, f.TextBox11, f.TextBox12, f.TextBox13, f.TextBox14, f.TextBox15, f.TextBox16}
    End Function

    <Test>
    Public Sub OpensInTheClassicalWallMotionScoreModel()
        Dim f = Opened(Forms.Form1)
        ' The classical model starts with every segment N in lime green, WMSI 1.00 and LVEF 64,
        ' with the right ventricle hidden.
        Assert.That(LeftBoxes(f).All(Function(b) b.Text = "N" AndAlso b.BackColor = Color.LimeGreen))
        Assert.AreEqual("1.00", f.TextBox51.Text)
        Assert.AreEqual("64", f.TextBox33.Text)
        Assert.IsFalse(f.TextBox34.Visible)
    End Sub

    <Test>
    Public Sub AkinesiaOnBasal1RaisesTheWmsiAndLowersTheLvef()
        Dim f = Opened(Forms.Form1)
        Grade(f.TextBox1, "A")
        Assert.AreEqual("A", f.TextBox1.Text)
        Assert.AreEqual(Color.Red, f.TextBox1.BackColor)
        Assert.AreEqual("3", f.TextBox17.Text)
        ' Akinesia scores 3. The expected 1.13 matches the mean of fifteen 1s and one 3: 18 / 16 =
        ' 1.125.
        Assert.AreEqual("1.13", f.TextBox51.Text)
        ' LVEF falls from 64 to 61 for this one akinetic segment.
        Assert.AreEqual("61", f.TextBox33.Text)
    End Sub

    <Test>
    Public Sub TheRightVentricleHasItsOwnWmsiAndRvef()
        Dim f = Opened(Forms.Form1)
        f.ShowRightVentricleToolStripMenuItem.PerformClick()
        Assert.IsTrue(f.TextBox34.Visible)
        ' When shown, the right ventricle starts at RV WMSI 1.00 and RVEF 52.
        Assert.AreEqual("1.00", f.TextBox54.Text)
        Assert.AreEqual("52", f.TextBox50.Text)
        Grade(f.TextBox34, "A")
        Assert.AreEqual("A", f.TextBox34.Text)
        ' One A among eight right segments matches (7 + 3) / 8 = 1.25. RVEF falls to 47 while LVEF
        ' stays at 64, so right grades leave the left result alone.
        Assert.AreEqual("1.25", f.TextBox54.Text)
        Assert.AreEqual("47", f.TextBox50.Text)
        Assert.AreEqual("64", f.TextBox33.Text)
        f.HideRightVentricleToolStripMenuItem.PerformClick()
        Assert.IsFalse(f.TextBox34.Visible)
    End Sub

    <Test>
    Public Sub SixteenEfNewScoreSumsNegativeWeightsAndRefusesTheRightVentricle()
        Dim f = Opened(Forms.Form1)
        f.NewScoreModelToolStripMenuItem.PerformClick()
        Assert.AreEqual("16 EF New Score Model", f.Label22.Text)
        Assert.AreEqual("64", f.TextBox33.Text)
        Grade(f.TextBox1, "D")
        ' In the 16 EF new score model, dyskinesia weighs -1 and takes LVEF from 64 to 59.
        Assert.AreEqual("-1", f.TextBox17.Text)
        Assert.AreEqual("59", f.TextBox33.Text)
        ' This model refuses the right ventricle: it shows one message starting "A better option
        ' is available: ", and the right boxes stay hidden.
        Dim shown = MessageBoxes(Sub() f.ShowRightVentricleToolStripMenuItem.PerformClick())
        Assert.AreEqual(1, shown.Count)
        StringAssert.StartsWith("A better option is available: ", shown(0))
        Assert.IsFalse(f.TextBox34.Visible)
    End Sub

    <Test>
    Public Sub TheThreeAndSevenDiagnosticsModelsSumTheirTables()
        Dim f = Opened(Forms.Form1)
        f.DiagnosticsModelToolStripMenuItem.PerformClick()
        Assert.AreEqual("3 diagnostics Model", f.Label22.Text)
        ' The 3 diagnostics model offers only N, H and A. With the right ventricle shown, LVEF
        ' starts at 64 and RVEF at 56, and A takes LVEF to 61.
        CollectionAssert.AreEqual({"Hyperkinesia Normal (N)", "Hypokinesia (H)", "Akinesia (A)"}, Codes(f.TextBox1).Select(Function(i) i.Text))
        f.ShowRightVentricleToolStripMenuItem.PerformClick()
        Assert.AreEqual("64", f.TextBox33.Text)
        Assert.AreEqual("56", f.TextBox50.Text)
        Grade(f.TextBox1, "A")
        Assert.AreEqual("61", f.TextBox33.Text)

        ' Switching to the 7 diagnostics model resets TextBox1's earlier A back to N.
        f.DiagnosticsModelToolStripMenuItem1.PerformClick()
        Assert.AreEqual("7 diagnostics Model", f.Label22.Text)
        Assert.AreEqual(7, Codes(f.TextBox1).Count())
        Assert.AreEqual("N", f.TextBox1.Text)
        f.ShowRightVentricleToolStripMenuItem.PerformClick()
        Assert.AreEqual("64", f.TextBox33.Text)
        Assert.AreEqual("56", f.TextBox50.Text)
        Grade(f.TextBox1, "H")
        Grade(f.TextBox34, "MH")
        ' H on the left gives a fractional LVEF of 62.5. MH on the right takes RVEF from 56 to 54.
        Assert.AreEqual("62.5", f.TextBox33.Text)
        Assert.AreEqual("54", f.TextBox50.Text)
    End Sub

    <Test>
    Public Sub TwoClicksCopyAGradeToAnotherSegment()
        Dim f = Opened(Forms.Form1)
        Grade(f.TextBox1, "A")
        ' The first click picks up TextBox1's A, and the second drops it on TextBox5, which then
        ' scores 3. WMSI becomes (14 + 3 + 3) / 16 = 1.25.
        ClickBox(f.TextBox1)
        ClickBox(f.TextBox5)
        Assert.AreEqual("A", f.TextBox5.Text)
        Assert.AreEqual(Color.Red, f.TextBox5.BackColor)
        Assert.AreEqual("3", f.TextBox21.Text)
        Assert.AreEqual("1.25", f.TextBox51.Text)
    End Sub

    <Test>
    Public Sub AClickOnTheBackgroundDropsAPendingCopy()
        Dim f = Opened(Forms.Form1)
        Grade(f.TextBox1, "A")
        ClickBox(f.TextBox1)
        ' A click on the form itself cancels the picked-up grade, so the next box click changes
        ' nothing.
        Raise(f, "OnClick")
        ClickBox(f.TextBox5)
        Assert.AreEqual("N", f.TextBox5.Text)
    End Sub

    <Test>
    Public Sub ScoresCanBeShownWithoutColoursAndWithoutNumbers()
        Dim f = Opened(Forms.Form1)
        Grade(f.TextBox1, "A")
        ' Non-colored scores whitens every box, and grades given afterwards stay white. Colored
        ' scores repaints each box from its code.
        f.NonColoredScoresToolStripMenuItem.PerformClick()
        Assert.That(LeftBoxes(f).All(Function(b) b.BackColor = Color.White))
        Grade(f.TextBox2, "H")
        Assert.AreEqual(Color.White, f.TextBox2.BackColor)
        f.ColoredScoresToolStripMenuItem.PerformClick()
        Assert.AreEqual(Color.Red, f.TextBox1.BackColor)
        Assert.AreEqual(Color.Yellow, f.TextBox2.BackColor)
        Assert.AreEqual(Color.LimeGreen, f.TextBox3.BackColor)

        ' Hide and Show numeric scores toggle the score boxes, such as TextBox17.
        f.HideNumricScoresToolStripMenuItem.PerformClick()
        Assert.IsFalse(f.TextBox17.Visible)
        f.ShowNumericScoresToolStripMenuItem.PerformClick()
        Assert.IsTrue(f.TextBox17.Visible)
    End Sub

    <Test>
    Public Sub EachModelShowsItsLegend()
        Dim f = Opened(Forms.Form1)
        Dim legends As New List(Of String)
        For Each model In {f.ClassicalWallMotionScoreToolStripMenuItem, f.NewScoreModelToolStripMenuItem,
                           f.DiagnosticsModelToolStripMenuItem, f.DiagnosticsModelToolStripMenuItem1}
            model.PerformClick()
            ' Button1 shows the current model's legend in a message box, so one box is captured
            ' per model.
            legends.AddRange(MessageBoxes(Sub() f.Button1.PerformClick()))
        Next
        ' Each legend row is the grade name padded to 26 characters, then two tabs, its weight and
        ' a line break.
        Dim row = Function(name As String, weight As String) name.PadRight(26) & vbTab & vbTab & weight & vbCrLf
        Assert.AreEqual(4, legends.Count)
        StringAssert.StartsWith("Legend - Classical Wall Motion Score Model: ", legends(0))
        StringAssert.Contains(row("Aneurysm (AN)", "5"), legends(0))
        StringAssert.StartsWith("Legend - 16 EF New Score Model: ", legends(1))
        StringAssert.Contains(row("Aneurysm (AN)", "-2"), legends(1))
        StringAssert.StartsWith("Legend - 3 diagnstics model: ", legends(2))
        ' The 3 diagnostics legend ends its left table with A weighing 1, followed by a blank line
        ' and the right-ventricle table.
        StringAssert.Contains(row("Akinesia (A)", "1") & vbCrLf & vbCrLf & vbTab & vbTab & "Right ventricle scores", legends(2))
        StringAssert.StartsWith("Legend - 7 diagnstics model: ", legends(3))
        StringAssert.Contains(row("Hypokinesia (H)", "2.5"), legends(3))
    End Sub

    <Test>
    Public Sub AnLvefUnder10Warns()
        Dim f = Opened(Forms.Form1)
        Dim boxes = LeftBoxes(f)
        ' Eight aneurysms take LVEF to 12 without a warning. A dyskinesia on the ninth segment
        ' takes it to 7, under 10, and every message shown is that warning, however many appear.
        Assert.IsEmpty(MessageBoxes(Sub()
                                        For i = 0 To 7
                                            Grade(boxes(i), "AN")
                                        Next
                                    End Sub))
        Assert.AreEqual("12", f.TextBox33.Text)
        Dim shown = MessageBoxes(Sub() Grade(boxes(8), "D"))
        Assert.AreEqual("7", f.TextBox33.Text)
        Assert.IsNotEmpty(shown)
        Assert.That(shown.All(Function(s) s = "WARNING / ERROR: WARNING / ERROR : The computed score is now under 10%"))
    End Sub

    <Test>
    Public Sub TheMedicalReportIsCompletedAndSavedToAFile()
        Dim f = Opened(Forms.Form1)
        f.TextBox52.Text = "Jean"
        f.TextBox53.Text = "Dupont"
        f.DateTimePicker2.Value = New Date(1950, 3, 1)
        Grade(f.TextBox1, "A")
        f.MedicalReportToolStripMenuItem.PerformClick()
        Dim report = Forms.Form5
        Assert.IsTrue(report.Visible)
        Assert.IsFalse(f.Visible)
        StringAssert.Contains("NAME: Jean" & vbCrLf & "SURNAME: Dupont" & vbCrLf & "BIRTH DATE: " & New Date(1950, 3, 1).ToShortDateString, report.TextBox1.Text)
        ' The report carries Form1's model label, LVEF and WMSI. Form5_Load writes no RVEF line
        ' while the right ventricle is hidden.
        StringAssert.Contains("Classical Wall Motion" & vbCrLf & "LVEF: 61 %" & vbCrLf & "WMSI: 1.13" & vbCrLf, report.TextBox1.Text)
        StringAssert.DoesNotContain("RVEF", report.TextBox1.Text)

        report.TextBox1.AppendText("Akinetic basal segment.")
        ' The saved file holds exactly the report text, including the observation typed after it,
        ' and saving sets CardPrinted.
        Assert.AreEqual(report.TextBox1.Text, SavedText(report.SaveFileDialog1, Sub() report.Button1.PerformClick()))
        Assert.IsTrue(CardPrinted)

        report.Button2.PerformClick()
        Assert.IsTrue(report.IsDisposed)
        Assert.IsTrue(f.Visible)
        ' With CardPrinted set, Fermer disposes Form1 without the Form9 question.
        f.FermerToolStripMenuItem.PerformClick()
        Assert.IsTrue(f.IsDisposed)
    End Sub

    <Test>
    Public Sub TheReportGivesTheRightVentricleWhileItIsShown()
        Dim f = Opened(Forms.Form1)
        f.ShowRightVentricleToolStripMenuItem.PerformClick()
        f.MedicalReportToolStripMenuItem.PerformClick()
        ' With the right ventricle shown in the classical model, the RVEF and RV WMSI lines follow
        ' the WMSI line.
        StringAssert.Contains("WMSI: 1.00" & vbCrLf & "RVEF: 52 %" & vbCrLf & "RV WMSI: 1.00" & vbCrLf, Forms.Form5.TextBox1.Text)
        Forms.Form5.Button2.PerformClick()

        f.DiagnosticsModelToolStripMenuItem1.PerformClick()
        f.ShowRightVentricleToolStripMenuItem.PerformClick()
        f.MedicalReportToolStripMenuItem.PerformClick()
        ' Form5_Load writes WMSI lines only for model "4+". In the 7 diagnostics model, RVEF is
        ' therefore followed directly by the blank line before OBSERVATIONS.
        StringAssert.Contains("LVEF: 64 %" & vbCrLf & "RVEF: 56 %" & vbCrLf & vbCrLf, Forms.Form5.TextBox1.Text)
        StringAssert.DoesNotContain("WMSI", Forms.Form5.TextBox1.Text)
    End Sub

    <Test>
    Public Sub ClosingWithoutASavedReportAsksFirst()
        Dim f = Opened(Forms.Form1)
        ' Without a saved report, Fermer hides Form1 and shows Form9. Button3 returns to Form1 and
        ' leaves CardPrinted False, while Button2 sets it before closing Form1.
        f.FermerToolStripMenuItem.PerformClick()
        Assert.IsTrue(Forms.Form9.Visible)
        Assert.IsFalse(f.Visible)
        Forms.Form9.Button3.PerformClick()
        Assert.IsTrue(f.Visible)
        Assert.IsFalse(CardPrinted)

        f.FermerToolStripMenuItem.PerformClick()
        Forms.Form9.Button2.PerformClick()
        Assert.IsTrue(f.IsDisposed)
        Assert.IsTrue(CardPrinted)
    End Sub

End Class

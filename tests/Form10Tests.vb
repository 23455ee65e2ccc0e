''' <summary>
''' Form10, the non-cardiologists' screen: six views, two score tables.
''' </summary>
Public Class Form10Tests
    Inherits Ui

    ''' <summary>
    ''' Returns the six view check boxes in view order, so index 1 is view 2 and index 3 is view 4
    ''' in the later checks.
    ''' </summary>
    Private Shared Function Views(f As Form10) As CheckBox()
        Return {f.CheckBox1, f.CheckBox2, f.CheckBox3, f.CheckBox4, f.CheckBox5, f.CheckBox6}
    End Function

    ''' <summary>
    ''' Returns the three totals in the order the report prints them: views 1 to 3 (TextBox28),
    ''' views 4 to 6 (TextBox50) and the overall total (TextBox51), as the report test below shows.
    ''' </summary>
    Private Shared Function Totals(f As Form10) As String()
        Return {f.TextBox28.Text, f.TextBox50.Text, f.TextBox51.Text}
    End Function

    <Test>
    Public Sub OpensWithSixNonEvaluatedAreasAndTotals0()
        Dim f = Opened(Forms.Form10)
        ' A fresh screen has every view unchecked, labelled "Non evaluated" on two lines in red,
        ' and its segment boxes hidden, so all three totals read 0.
        Assert.That(Views(f).All(Function(v) Not v.Checked AndAlso v.Text = "Non " & vbCrLf & "evaluated" AndAlso v.ForeColor = Color.Red))
        Assert.IsFalse(f.TextBox1.Visible)
        CollectionAssert.AreEqual({"0", "0", "0"}, Totals(f))
    End Sub

    <Test>
    Public Sub EvaluatedAreasShowTheirViewsAndAverages()
        Dim f = Opened(Forms.Form10)
        ' Checking view 1 shows its boxes and gives it 60, the all-N value of the default table.
        ' No view of the second group is checked, so the second total stays 0 and the overall
        ' total equals the first.
        f.CheckBox1.Checked = True
        Assert.IsTrue(f.TextBox1.Visible)
        Assert.AreEqual("Evaluated", f.CheckBox1.Text)
        Assert.AreEqual("60", f.TextBox25.Text)
        CollectionAssert.AreEqual({"60", "0", "60"}, Totals(f))
        Grade(f.TextBox1, "A")
        f.CheckBox2.Checked = True
        ' With A, view 1 drops to 20. Checking view 2, still at 60, makes the first total (20 +
        ' 60) / 2 = 40.
        CollectionAssert.AreEqual({"40", "0", "40"}, Totals(f))
        f.CheckBox4.Checked = True
        ' The overall total averages the two group totals, not the views: (40 + 60) / 2 = 50,
        ' whereas the mean of 20, 60 and 60 would be about 47.
        CollectionAssert.AreEqual({"40", "60", "50"}, Totals(f))
        f.CheckBox1.Checked = False
        Assert.IsFalse(f.TextBox1.Visible)
        ' Unchecking view 1 removes its 20 from the first total, leaving view 2's 60 alone.
        CollectionAssert.AreEqual({"60", "60", "60"}, Totals(f))
    End Sub

    <Test>
    Public Sub All6ChambersOrMidAndApical4ChambersOnly()
        Dim f = Opened(Forms.Form10)
        ' All 6 chambers checks every view. With every segment at N, each view and each total
        ' shows 60.
        f.All6ChambersToolStripMenuItem.PerformClick()
        Assert.That(Views(f).All(Function(v) v.Checked))
        CollectionAssert.AreEqual(Enumerable.Repeat("60", 6), {f.TextBox25, f.TextBox26, f.TextBox27, f.TextBox47, f.TextBox48, f.TextBox49}.Select(Function(t) t.Text))
        CollectionAssert.AreEqual({"60", "60", "60"}, Totals(f))

        ' Mid and apical 4 chambers only leaves just views 2 and 4 checked. It shows their boxes
        ' (TextBox5, TextBox29) and hides view 1's, so each group averages a single 60-view.
        f.MidAndApical4ChambersOnlyToolStripMenuItem.PerformClick()
        CollectionAssert.AreEqual({False, True, False, True, False, False}, Views(f).Select(Function(v) v.Checked))
        Assert.IsTrue(f.TextBox5.Visible AndAlso f.TextBox29.Visible)
        Assert.IsFalse(f.TextBox1.Visible)
        CollectionAssert.AreEqual({"60", "60", "60"}, Totals(f))

        f.CheckBox2.Checked = False
        f.CheckBox4.Checked = False
        ' ValidEvaluation is private, so it is reached by reflection. With all six views unchecked
        ' it shows one message box and leaves OneBoxChecked False.
        Dim validEvaluation = GetType(Form10).GetMethod("ValidEvaluation", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim shown = MessageBoxes(Sub() validEvaluation.Invoke(f, Nothing))
        Assert.That(shown.Single(), Does.StartWith("ERROR / WARNING: WARNING - WARNING - WARNING: All 6 evaluation areas are de-activated."))
        Assert.IsFalse(f.OneBoxChecked)
    End Sub

    <Test>
    Public Sub ASegmentIsGradedFromItsMenuOf3OrAll7Options()
        Dim f = Opened(Forms.Form10)
        f.CheckBox1.Checked = True
        ' By default the segment menu offers only three grades: N, H and A.
        CollectionAssert.AreEqual({"Hyperkinesia Normal (N)", "Hypokinesia (H)", "Akinesia (A)"}, Codes(f.TextBox1).Select(Function(i) i.Text))
        Grade(f.TextBox1, "A")
        Assert.AreEqual("A", f.TextBox1.Text)
        Assert.AreEqual(Color.Red, f.TextBox1.BackColor)
        Assert.AreEqual("20", f.TextBox25.Text)

        ' All 7 options widens the menu to seven codes. MH then puts 50 in TextBox13, which shows
        ' the value of TextBox1's grade in the current table.
        f.All7OptionsToolStripMenuItem.PerformClick()
        Assert.AreEqual(7, Codes(f.TextBox1).Count())
        Grade(f.TextBox1, "MH")
        Assert.AreEqual("MH", f.TextBox1.Text)
        Assert.AreEqual(Color.LightYellow, f.TextBox1.BackColor)
        Assert.AreEqual("50", f.TextBox13.Text)
    End Sub

    <Test>
    Public Sub TwoClicksCopyAGrade()
        Dim f = Opened(Forms.Form10)
        f.All6ChambersToolStripMenuItem.PerformClick()
        Grade(f.TextBox1, "A")
        ' The first click picks up the grade and the second copies it. View 2 then gets 20, and
        ' the first total becomes (20 + 20 + 60) / 3 = 33.3, shown as 33.
        ClickBox(f.TextBox1)
        ClickBox(f.TextBox5)
        Assert.AreEqual("A", f.TextBox5.Text)
        Assert.AreEqual(Color.Red, f.TextBox5.BackColor)
        Assert.AreEqual("20", f.TextBox26.Text)
        Assert.AreEqual("33", f.TextBox28.Text)
    End Sub

    <Test>
    Public Sub EachScoreTableGivesItsPercentages()
        Dim f = Opened(Forms.Form10)
        f.All7OptionsToolStripMenuItem.PerformClick()
        ' Expected TextBox13 values for each table, for N, H, A, MH and SH in that order.
        Dim tables = {(f.SimplifiedWallMotionToolStripMenuItem, {"60", "40", "20", "50", "30"}),
                      (f.CardiacMagneticResonanceScoresToolStripMenuItem, {"64", "38", "12", "51", "25"})}
        For Each table In tables
            table.Item1.PerformClick()
            ' Switching tables rescores the existing N grade at once, before any new grade is
            ' given.
            Assert.AreEqual(table.Item2(0), f.TextBox13.Text)
            ' Select is lazy, so each Grade runs only when ToList enumerates. Each code is applied
            ' in order, and TextBox13 is read right after it.
            Dim given = {"N", "H", "A", "MH", "SH"}.Select(Function(code)
                                                              Grade(f.TextBox1, code)
                                                              Return f.TextBox13.Text
                                                          End Function)
            CollectionAssert.AreEqual(table.Item2, given.ToList())
        Next
    End Sub

    <Test>
    Public Sub ReInitializeKeepsTheScoreTableAndColoursCanBeTurnedOff()
        Dim f = Opened(Forms.Form10)
        f.CardiacMagneticResonanceScoresToolStripMenuItem.PerformClick()
        f.CheckBox1.Checked = True
        Grade(f.TextBox1, "A")
        ' Non-colored scores paints graded boxes white. Colored scores restores the code's colour,
        ' here red for A.
        f.NoncoloredScoresToolStripMenuItem.PerformClick()
        Assert.AreEqual(Color.White, f.TextBox1.BackColor)
        f.ColoredScoresToolStripMenuItem1.PerformClick()
        Assert.AreEqual(Color.Red, f.TextBox1.BackColor)

        ' Reinitialize resets grades to N and views to unchecked but keeps the magnetic-resonance
        ' table, so TextBox13 shows that table's N value, 64.
        f.ReinitializeToolStripMenuItem.PerformClick()
        Assert.AreEqual("N", f.TextBox1.Text)
        Assert.AreEqual(Color.LimeGreen, f.TextBox1.BackColor)
        Assert.AreEqual("64", f.TextBox13.Text)
        Assert.IsFalse(f.CheckBox1.Checked)
        CollectionAssert.AreEqual({"0", "0", "0"}, Totals(f))
    End Sub

    <Test>
    Public Sub ATotalUnder10WarnsOnceAnAreaIsEvaluated()
        Dim f = Opened(Forms.Form10)
        f.All7OptionsToolStripMenuItem.PerformClick()
        ' Grading D while no view is evaluated shows nothing. The warning comes only when checking
        ' view 1 brings a total under 10%.
        Assert.IsEmpty(MessageBoxes(Sub() Grade(f.TextBox1, "D")))
        Dim shown = MessageBoxes(Sub() f.CheckBox1.Checked = True)
        CollectionAssert.AreEqual({"WARNING / ERROR: WARNING / ERROR : The computed score is now under 10%"}, shown)
    End Sub

    <Test>
    Public Sub TheMedicalReportIsCompletedAndSavedToAFile()
        Dim f = Opened(Forms.Form10)
        f.TextBox52.Text = "Jean"
        f.TextBox53.Text = "Dupont"
        ' The three notes fill Note#1 to Note#3 from TextBox55, TextBox54 and TextBox56, in that
        ' order.
        f.TextBox55.Text = "one"
        f.TextBox54.Text = "two"
        f.TextBox56.Text = "three"
        f.CheckBox2.Checked = True
        f.MedicalObservationsToolStripMenuItem.PerformClick()
        Dim report = Forms.Form14
        Assert.IsTrue(report.Visible)
        Assert.IsFalse(f.Visible)
        StringAssert.Contains("NAME: Jean" & vbCrLf & "SURNAME: Dupont" & vbCrLf, report.TextBox1.Text)
        StringAssert.Contains("Note#1: one" & vbCrLf & "Note#2: two" & vbCrLf & "Note#3: three" & vbCrLf, report.TextBox1.Text)
        ' The report lists only checked views, so view 2 appears and view 1 does not.
        StringAssert.Contains(vbCrLf & "View 2 EF: 60 %" & vbCrLf & "TOT (views 1 to 3): 60 %" & vbCrLf &
                              "TOT (views 4 to 6): 0 %" & vbCrLf & "TOTAL (SA+AP): 60 %" & vbCrLf, report.TextBox1.Text)
        StringAssert.DoesNotContain("View 1", report.TextBox1.Text)

        ' Saving sets NonCardPrinted. That lets Close dispose the screen at once, without the
        ' Form8 question tested below.
        Assert.AreEqual(report.TextBox1.Text, SavedText(report.SaveFileDialog1, Sub() report.Button1.PerformClick()))
        Assert.IsTrue(NonCardPrinted)

        report.Button2.PerformClick()
        Assert.IsTrue(report.IsDisposed)
        Assert.IsTrue(f.Visible)
        f.CloseToolStripMenuItem.PerformClick()
        Assert.IsTrue(f.IsDisposed)
    End Sub

    <Test>
    Public Sub ClosingAnUnsavedReportWarnsWithForm16()
        Dim f = Opened(Forms.Form10)
        f.MedicalObservationsToolStripMenuItem.PerformClick()
        ' Closing an unsaved report shows Form16. Its Button3 returns to the screen without
        ' setting NonCardPrinted, while its Button2 sets it and closes the report.
        Forms.Form14.Button2.PerformClick()
        Assert.IsTrue(Forms.Form16.Visible)
        Assert.IsFalse(Forms.Form14.Visible)
        Forms.Form16.Button3.PerformClick()
        Assert.IsTrue(f.Visible)
        Assert.IsFalse(NonCardPrinted)

        f.MedicalObservationsToolStripMenuItem.PerformClick()
        Dim report = Forms.Form14
        report.Button2.PerformClick()
        Forms.Form16.Button2.PerformClick()
        Assert.IsTrue(report.IsDisposed)
        Assert.IsTrue(f.Visible)
        Assert.IsTrue(NonCardPrinted)
    End Sub

    <Test>
    Public Sub ClosingWithoutASavedReportAsksFirst()
        Dim f = Opened(Forms.Form10)
        ' Without a saved report, Close hides the screen and shows Form8. Button3 goes back to the
        ' screen, and Button2 sets NonCardPrinted and disposes it.
        f.CloseToolStripMenuItem.PerformClick()
        Assert.IsTrue(Forms.Form8.Visible)
        Assert.IsFalse(f.Visible)
        Forms.Form8.Button3.PerformClick()
        Assert.IsTrue(f.Visible)

        f.CloseToolStripMenuItem.PerformClick()
        Forms.Form8.Button2.PerformClick()
        Assert.IsTrue(f.IsDisposed)
        Assert.IsTrue(NonCardPrinted)
    End Sub

End Class

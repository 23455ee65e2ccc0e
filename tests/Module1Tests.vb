''' <summary>
''' Module1's record split and score colours, which every table and grade rests on.
''' </summary>
Public Class Module1Tests

    <Test>
    Public Sub ARecordSplitsAtEachPipe()
        ' The split keeps empty fields: an empty record gives one empty field, and a trailing pipe
        ' gives an empty last field. The fields land in the shared Champs.
        For Each record In {("ab|cd|e", {"ab", "cd", "e"}),
                            ("abc", {"abc"}), ("", {""}), ("a|", {"a", ""}), ("a||b", {"a", "", "b"})}
            ExtraireChampsDunEnregistrementFichierdelimite(record.Item1)
            CollectionAssert.AreEqual(record.Item2, Champs)
        Next
    End Sub

    <Test>
    Public Sub TextboxesColorFollowsTheCodeAndTheColourChoice()
        Dim box As New TextBox
        ColoredScores = True
        ' TextboxesColor sets the shared col from the box text, ignoring case as "sh" shows. It
        ' gives white for any code while ColoredScores is False.
        For Each code In {("A", Color.Red), ("AN", Color.LightBlue), ("D", Color.SandyBrown), ("H", Color.Yellow),
                          ("MH", Color.LightYellow), ("N", Color.LimeGreen), ("SH", Color.OrangeRed)}
            box.Text = code.Item1
            TextboxesColor(box)
            Assert.AreEqual(code.Item2, col, code.Item1)
        Next
        box.Text = "sh"
        TextboxesColor(box)
        Assert.AreEqual(Color.OrangeRed, col)
        ColoredScores = False
        box.Text = "A"
        TextboxesColor(box)
        Assert.AreEqual(Color.White, col)
    End Sub

End Class

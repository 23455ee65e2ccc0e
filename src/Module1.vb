''' <summary>
''' Holds state shared by the forms and a set of helpers that read it. A group of dispatchers turns
''' the control name stored in CurrentTextBox3 into a call of MajDiagramme2, MajDiagramme3 or
''' MajDiagramme4 on Form1, Form3 or Form10, passing the matching pair of boxes. A splitter breaks a
''' pipe-delimited record into Champs, a colour picker writes col from a short text code, and one
''' routine shows an information dialog. The dispatchers and TextboxesColor take their input from
''' module fields instead of parameters, so callers must set CurrentTextBox3 or ColoredScores first.
''' Callers read the results from Champs or col afterwards.
''' </summary>
Module Module1

    ''' <summary>
    ''' CurrentTextBox3 holds a control name such as "Textbox1", and every
    ''' SelectedMenuItemMaintenance routine matches it to choose which boxes to update. CurrentIndex
    ''' and CurrentData are not read in this module, and inside SelectedMenuItemMaintenance the
    ''' CurrentIndex field is hidden by the parameter of the same name.
    ''' </summary>
    Public CurrentTextBox3, CurrentIndex, CurrentData As String
    ''' <summary>
    ''' Receives the fields from ExtraireChampsDunEnregistrementFichierdelimite, in record order. It
    ''' is cleared at the start of each split, so it only ever holds the fields of the last record
    ''' split.
    ''' </summary>
    Public Champs As New ArrayList
    ''' <summary>
    ''' When False, TextboxesColor forces col to white whatever code the box holds.
    ''' </summary>
    Public ColoredScores As Boolean
    ''' <summary>
    ''' Output of TextboxesColor, which has no return value; callers read this field right after the
    ''' call.
    ''' </summary>
    Public col As Color
    ''' <summary>
    ''' This flag and the score, printed-state and answer fields below are not read or written
    ''' anywhere in this module.
    ''' </summary>
    Public SHowRV As Boolean
    Public NumericScores As Boolean
    Public RightVentricleScore As Decimal
    Public LeftVentricleScore As Decimal
    Public SHowPC As Boolean
    Public CardPrinted, NonCardPrinted As Boolean
    Public MyAnswer As String

    ''' <summary>
    ''' Routes an update to Form1's default instance. The box named in CurrentTextBox3 picks one
    ''' ComboBox and two TextBoxes, and the index is passed through unchanged. If the name matches
    ''' none of the strings below (for example "Textbox33" or an empty string), nothing is called.
    ''' </summary>
    Public Sub SelectedMenuItemMaintenance(CurrentIndex As String)

        ' For TextBox1 to TextBox16, the partner box is sixteen numbers higher and the ComboBox
        ' has the same number. For example, "Textbox5" gives ComboBox5, TextBox5 and TextBox21.
        If CurrentTextBox3 = "Textbox1" Then Form1.MajDiagramme2(Form1.ComboBox1, Form1.TextBox1, Form1.TextBox17, CurrentIndex) : Return
        If CurrentTextBox3 = "Textbox2" Then Form1.MajDiagramme2(Form1.ComboBox2, Form1.TextBox2, Form1.TextBox18, CurrentIndex) : Return
        If CurrentTextBox3 = "Textbox3" Then Form1.MajDiagramme2(Form1.ComboBox3, Form1.TextBox3, Form1.TextBox19, CurrentIndex) : Return
        If CurrentTextBox3 = "Textbox4" Then Form1.MajDiagramme2(Form1.ComboBox4, Form1.TextBox4, Form1.TextBox20, CurrentIndex) : Return
        If CurrentTextBox3 = "Textbox5" Then Form1.MajDiagramme2(Form1.ComboBox5, Form1.TextBox5, Form1.TextBox21, CurrentIndex) : Return
        If CurrentTextBox3 = "Textbox6" Then Form1.MajDiagramme2(Form1.ComboBox6, Form1.TextBox6, Form1.TextBox22, CurrentIndex) : Return
        If CurrentTextBox3 = "Textbox7" Then Form1.MajDiagramme2(Form1.ComboBox7, Form1.TextBox7, Form1.TextBox23, CurrentIndex) : Return
        If CurrentTextBox3 = "Textbox8" Then Form1.MajDiagramme2(Form1.ComboBox8, Form1.TextBox8, Form1.TextBox24, CurrentIndex) : Return
        If CurrentTextBox3 = "Textbox9" Then Form1.MajDiagramme2(Form1.ComboBox9, Form1.TextBox9, Form1.TextBox25, CurrentIndex) : Return
        If CurrentTextBox3 = "Textbox10" Then Form1.MajDiagramme2(Form1.ComboBox10, Form1.TextBox10, Form1.TextBox26, CurrentIndex) : Return
        If CurrentTextBox3 = "Textbox11" Then Form1.MajDiagramme2(Form1.ComboBox11, Form1.TextBox11, Form1.TextBox27, CurrentIndex) : Return
        If CurrentTextBox3 = "Textbox12" Then Form1.MajDiagramme2(Form1.ComboBox12, Form1.TextBox12, Form1.TextBox28, CurrentIndex) : Return
        If CurrentTextBox3 = "Textbox13" Then Form1.MajDiagramme2(Form1.ComboBox13, Form1.TextBox13, Form1.TextBox29, CurrentIndex) : Return
        If CurrentTextBox3 = "Textbox14" Then Form1.MajDiagramme2(Form1.ComboBox14, Form1.TextBox14, Form1.TextBox30, CurrentIndex) : Return
        If CurrentTextBox3 = "Textbox15" Then Form1.MajDiagramme2(Form1.ComboBox15, Form1.TextBox15, Form1.TextBox31, CurrentIndex) : Return
        If CurrentTextBox3 = "Textbox16" Then Form1.MajDiagramme2(Form1.ComboBox16, Form1.TextBox16, Form1.TextBox32, CurrentIndex) : Return

        ' In this second group the numbering changes. TextBox34 to TextBox41 pair with TextBox42
        ' to TextBox49 (eight higher) and with ComboBox17 to ComboBox24. For example, "Textbox36"
        ' gives ComboBox19, TextBox36 and TextBox44.
        If CurrentTextBox3 = "Textbox34" Then Form1.MajDiagramme2(Form1.ComboBox17, Form1.TextBox34, Form1.TextBox42, CurrentIndex) : Return
        If CurrentTextBox3 = "Textbox35" Then Form1.MajDiagramme2(Form1.ComboBox18, Form1.TextBox35, Form1.TextBox43, CurrentIndex) : Return
        If CurrentTextBox3 = "Textbox36" Then Form1.MajDiagramme2(Form1.ComboBox19, Form1.TextBox36, Form1.TextBox44, CurrentIndex) : Return
        If CurrentTextBox3 = "Textbox37" Then Form1.MajDiagramme2(Form1.ComboBox20, Form1.TextBox37, Form1.TextBox45, CurrentIndex) : Return
        If CurrentTextBox3 = "Textbox38" Then Form1.MajDiagramme2(Form1.ComboBox21, Form1.TextBox38, Form1.TextBox46, CurrentIndex) : Return
        If CurrentTextBox3 = "Textbox39" Then Form1.MajDiagramme2(Form1.ComboBox22, Form1.TextBox39, Form1.TextBox47, CurrentIndex) : Return
        If CurrentTextBox3 = "Textbox40" Then Form1.MajDiagramme2(Form1.ComboBox23, Form1.TextBox40, Form1.TextBox48, CurrentIndex) : Return
        If CurrentTextBox3 = "Textbox41" Then Form1.MajDiagramme2(Form1.ComboBox24, Form1.TextBox41, Form1.TextBox49, CurrentIndex) : Return


    End Sub
    ''' <summary>
    ''' Makes the same name-to-controls mapping and the same MajDiagramme2 calls as
    ''' SelectedMenuItemMaintenance; only the parameter name differs. Any change to the pairs should
    ''' be made in both routines to keep them consistent.
    ''' </summary>
    Public Sub SelectedMenuItemMaintenance2(SourceIndex As String)

        If CurrentTextBox3 = "Textbox1" Then Form1.MajDiagramme2(Form1.ComboBox1, Form1.TextBox1, Form1.TextBox17, SourceIndex) : Return
        If CurrentTextBox3 = "Textbox2" Then Form1.MajDiagramme2(Form1.ComboBox2, Form1.TextBox2, Form1.TextBox18, SourceIndex) : Return
        If CurrentTextBox3 = "Textbox3" Then Form1.MajDiagramme2(Form1.ComboBox3, Form1.TextBox3, Form1.TextBox19, SourceIndex) : Return
        If CurrentTextBox3 = "Textbox4" Then Form1.MajDiagramme2(Form1.ComboBox4, Form1.TextBox4, Form1.TextBox20, SourceIndex) : Return
        If CurrentTextBox3 = "Textbox5" Then Form1.MajDiagramme2(Form1.ComboBox5, Form1.TextBox5, Form1.TextBox21, SourceIndex) : Return
        If CurrentTextBox3 = "Textbox6" Then Form1.MajDiagramme2(Form1.ComboBox6, Form1.TextBox6, Form1.TextBox22, SourceIndex) : Return
        If CurrentTextBox3 = "Textbox7" Then Form1.MajDiagramme2(Form1.ComboBox7, Form1.TextBox7, Form1.TextBox23, SourceIndex) : Return
        If CurrentTextBox3 = "Textbox8" Then Form1.MajDiagramme2(Form1.ComboBox8, Form1.TextBox8, Form1.TextBox24, SourceIndex) : Return
        If CurrentTextBox3 = "Textbox9" Then Form1.MajDiagramme2(Form1.ComboBox9, Form1.TextBox9, Form1.TextBox25, SourceIndex) : Return
        If CurrentTextBox3 = "Textbox10" Then Form1.MajDiagramme2(Form1.ComboBox10, Form1.TextBox10, Form1.TextBox26, SourceIndex) : Return
        If CurrentTextBox3 = "Textbox11" Then Form1.MajDiagramme2(Form1.ComboBox11, Form1.TextBox11, Form1.TextBox27, SourceIndex) : Return
        If CurrentTextBox3 = "Textbox12" Then Form1.MajDiagramme2(Form1.ComboBox12, Form1.TextBox12, Form1.TextBox28, SourceIndex) : Return
        If CurrentTextBox3 = "Textbox13" Then Form1.MajDiagramme2(Form1.ComboBox13, Form1.TextBox13, Form1.TextBox29, SourceIndex) : Return
        If CurrentTextBox3 = "Textbox14" Then Form1.MajDiagramme2(Form1.ComboBox14, Form1.TextBox14, Form1.TextBox30, SourceIndex) : Return
        If CurrentTextBox3 = "Textbox15" Then Form1.MajDiagramme2(Form1.ComboBox15, Form1.TextBox15, Form1.TextBox31, SourceIndex) : Return
        If CurrentTextBox3 = "Textbox16" Then Form1.MajDiagramme2(Form1.ComboBox16, Form1.TextBox16, Form1.TextBox32, SourceIndex) : Return

        If CurrentTextBox3 = "Textbox34" Then Form1.MajDiagramme2(Form1.ComboBox17, Form1.TextBox34, Form1.TextBox42, SourceIndex) : Return
        If CurrentTextBox3 = "Textbox35" Then Form1.MajDiagramme2(Form1.ComboBox18, Form1.TextBox35, Form1.TextBox43, SourceIndex) : Return
        If CurrentTextBox3 = "Textbox36" Then Form1.MajDiagramme2(Form1.ComboBox19, Form1.TextBox36, Form1.TextBox44, SourceIndex) : Return
        If CurrentTextBox3 = "Textbox37" Then Form1.MajDiagramme2(Form1.ComboBox20, Form1.TextBox37, Form1.TextBox45, SourceIndex) : Return
        If CurrentTextBox3 = "Textbox38" Then Form1.MajDiagramme2(Form1.ComboBox21, Form1.TextBox38, Form1.TextBox46, SourceIndex) : Return
        If CurrentTextBox3 = "Textbox39" Then Form1.MajDiagramme2(Form1.ComboBox22, Form1.TextBox39, Form1.TextBox47, SourceIndex) : Return
        If CurrentTextBox3 = "Textbox40" Then Form1.MajDiagramme2(Form1.ComboBox23, Form1.TextBox40, Form1.TextBox48, SourceIndex) : Return
        If CurrentTextBox3 = "Textbox41" Then Form1.MajDiagramme2(Form1.ComboBox24, Form1.TextBox41, Form1.TextBox49, SourceIndex) : Return


    End Sub

    ''' <summary>
    ''' Routes to Form3.MajDiagramme3 with a source box and its partner and no index, keyed on
    ''' CurrentTextBox3. Names with no entry below make the call do nothing.
    ''' </summary>
    Public Sub SelectedMenuItemMaintenance3()

        ' TextBox1 to TextBox12 pair with the box twelve numbers higher. For example, "Textbox7"
        ' gives TextBox7 and TextBox19.
        If CurrentTextBox3 = "Textbox1" Then Form3.MajDiagramme3(Form3.TextBox1, Form3.TextBox13) : Return
        If CurrentTextBox3 = "Textbox2" Then Form3.MajDiagramme3(Form3.TextBox2, Form3.TextBox14) : Return
        If CurrentTextBox3 = "Textbox3" Then Form3.MajDiagramme3(Form3.TextBox3, Form3.TextBox15) : Return
        If CurrentTextBox3 = "Textbox4" Then Form3.MajDiagramme3(Form3.TextBox4, Form3.TextBox16) : Return
        If CurrentTextBox3 = "Textbox5" Then Form3.MajDiagramme3(Form3.TextBox5, Form3.TextBox17) : Return
        If CurrentTextBox3 = "Textbox6" Then Form3.MajDiagramme3(Form3.TextBox6, Form3.TextBox18) : Return
        If CurrentTextBox3 = "Textbox7" Then Form3.MajDiagramme3(Form3.TextBox7, Form3.TextBox19) : Return
        If CurrentTextBox3 = "Textbox8" Then Form3.MajDiagramme3(Form3.TextBox8, Form3.TextBox20) : Return
        If CurrentTextBox3 = "Textbox9" Then Form3.MajDiagramme3(Form3.TextBox9, Form3.TextBox21) : Return
        If CurrentTextBox3 = "Textbox10" Then Form3.MajDiagramme3(Form3.TextBox10, Form3.TextBox22) : Return
        If CurrentTextBox3 = "Textbox11" Then Form3.MajDiagramme3(Form3.TextBox11, Form3.TextBox23) : Return
        If CurrentTextBox3 = "Textbox12" Then Form3.MajDiagramme3(Form3.TextBox12, Form3.TextBox24) : Return

        ' TextBox29 to TextBox37 pair with the box nine numbers higher. For example, "Textbox33"
        ' gives TextBox33 and TextBox42.
        If CurrentTextBox3 = "Textbox29" Then Form3.MajDiagramme3(Form3.TextBox29, Form3.TextBox38) : Return
        If CurrentTextBox3 = "Textbox30" Then Form3.MajDiagramme3(Form3.TextBox30, Form3.TextBox39) : Return
        If CurrentTextBox3 = "Textbox31" Then Form3.MajDiagramme3(Form3.TextBox31, Form3.TextBox40) : Return
        If CurrentTextBox3 = "Textbox32" Then Form3.MajDiagramme3(Form3.TextBox32, Form3.TextBox41) : Return
        If CurrentTextBox3 = "Textbox33" Then Form3.MajDiagramme3(Form3.TextBox33, Form3.TextBox42) : Return
        If CurrentTextBox3 = "Textbox34" Then Form3.MajDiagramme3(Form3.TextBox34, Form3.TextBox43) : Return
        If CurrentTextBox3 = "Textbox35" Then Form3.MajDiagramme3(Form3.TextBox35, Form3.TextBox44) : Return
        If CurrentTextBox3 = "Textbox36" Then Form3.MajDiagramme3(Form3.TextBox36, Form3.TextBox45) : Return
        If CurrentTextBox3 = "Textbox37" Then Form3.MajDiagramme3(Form3.TextBox37, Form3.TextBox46) : Return

        ' These three pairs follow no common offset. TextBox57 goes with TextBox58, while
        ' TextBox60 and TextBox62 go with the box one number lower.
        If CurrentTextBox3 = "Textbox57" Then Form3.MajDiagramme3(Form3.TextBox57, Form3.TextBox58) : Return
        If CurrentTextBox3 = "Textbox60" Then Form3.MajDiagramme3(Form3.TextBox60, Form3.TextBox59) : Return
        If CurrentTextBox3 = "Textbox62" Then Form3.MajDiagramme3(Form3.TextBox62, Form3.TextBox61) : Return


    End Sub

    ''' <summary>
    ''' Uses the same Form3 box pairs as SelectedMenuItemMaintenance3, but calls MajDiagramme4 and
    ''' passes on an integer index. Any pair added to one of these two routines needs the matching
    ''' line in the other.
    ''' </summary>
    Public Sub SelectedMenuItemMaintenance4(currentIndex As Integer)

        If CurrentTextBox3 = "Textbox1" Then Form3.MajDiagramme4(Form3.TextBox1, Form3.TextBox13, currentIndex) : Return
        If CurrentTextBox3 = "Textbox2" Then Form3.MajDiagramme4(Form3.TextBox2, Form3.TextBox14, currentIndex) : Return
        If CurrentTextBox3 = "Textbox3" Then Form3.MajDiagramme4(Form3.TextBox3, Form3.TextBox15, currentIndex) : Return
        If CurrentTextBox3 = "Textbox4" Then Form3.MajDiagramme4(Form3.TextBox4, Form3.TextBox16, currentIndex) : Return
        If CurrentTextBox3 = "Textbox5" Then Form3.MajDiagramme4(Form3.TextBox5, Form3.TextBox17, currentIndex) : Return
        If CurrentTextBox3 = "Textbox6" Then Form3.MajDiagramme4(Form3.TextBox6, Form3.TextBox18, currentIndex) : Return
        If CurrentTextBox3 = "Textbox7" Then Form3.MajDiagramme4(Form3.TextBox7, Form3.TextBox19, currentIndex) : Return
        If CurrentTextBox3 = "Textbox8" Then Form3.MajDiagramme4(Form3.TextBox8, Form3.TextBox20, currentIndex) : Return
        If CurrentTextBox3 = "Textbox9" Then Form3.MajDiagramme4(Form3.TextBox9, Form3.TextBox21, currentIndex) : Return
        If CurrentTextBox3 = "Textbox10" Then Form3.MajDiagramme4(Form3.TextBox10, Form3.TextBox22, currentIndex) : Return
        If CurrentTextBox3 = "Textbox11" Then Form3.MajDiagramme4(Form3.TextBox11, Form3.TextBox23, currentIndex) : Return
        If CurrentTextBox3 = "Textbox12" Then Form3.MajDiagramme4(Form3.TextBox12, Form3.TextBox24, currentIndex) : Return

        If CurrentTextBox3 = "Textbox29" Then Form3.MajDiagramme4(Form3.TextBox29, Form3.TextBox38, currentIndex) : Return
        If CurrentTextBox3 = "Textbox30" Then Form3.MajDiagramme4(Form3.TextBox30, Form3.TextBox39, currentIndex) : Return
        If CurrentTextBox3 = "Textbox31" Then Form3.MajDiagramme4(Form3.TextBox31, Form3.TextBox40, currentIndex) : Return
        If CurrentTextBox3 = "Textbox32" Then Form3.MajDiagramme4(Form3.TextBox32, Form3.TextBox41, currentIndex) : Return
        If CurrentTextBox3 = "Textbox33" Then Form3.MajDiagramme4(Form3.TextBox33, Form3.TextBox42, currentIndex) : Return
        If CurrentTextBox3 = "Textbox34" Then Form3.MajDiagramme4(Form3.TextBox34, Form3.TextBox43, currentIndex) : Return
        If CurrentTextBox3 = "Textbox35" Then Form3.MajDiagramme4(Form3.TextBox35, Form3.TextBox44, currentIndex) : Return
        If CurrentTextBox3 = "Textbox36" Then Form3.MajDiagramme4(Form3.TextBox36, Form3.TextBox45, currentIndex) : Return
        If CurrentTextBox3 = "Textbox37" Then Form3.MajDiagramme4(Form3.TextBox37, Form3.TextBox46, currentIndex) : Return

        If CurrentTextBox3 = "Textbox57" Then Form3.MajDiagramme4(Form3.TextBox57, Form3.TextBox58, currentIndex) : Return
        If CurrentTextBox3 = "Textbox60" Then Form3.MajDiagramme4(Form3.TextBox60, Form3.TextBox59, currentIndex) : Return
        If CurrentTextBox3 = "Textbox62" Then Form3.MajDiagramme4(Form3.TextBox62, Form3.TextBox61, currentIndex) : Return


    End Sub

    ''' <summary>
    ''' Covers only six of the Form3 names, and sends each to Form10.MajDiagramme4 with the same
    ''' partner offsets used for Form3. Any other name, such as "Textbox2", does nothing here.
    ''' </summary>
    Public Sub SelectedMenuItemMaintenance5(currentIndex As Integer)

        If CurrentTextBox3 = "Textbox1" Then Form10.MajDiagramme4(Form10.TextBox1, Form10.TextBox13, currentIndex) : Return
        If CurrentTextBox3 = "Textbox5" Then Form10.MajDiagramme4(Form10.TextBox5, Form10.TextBox17, currentIndex) : Return
        If CurrentTextBox3 = "Textbox9" Then Form10.MajDiagramme4(Form10.TextBox9, Form10.TextBox21, currentIndex) : Return
        If CurrentTextBox3 = "Textbox29" Then Form10.MajDiagramme4(Form10.TextBox29, Form10.TextBox38, currentIndex) : Return
        If CurrentTextBox3 = "Textbox32" Then Form10.MajDiagramme4(Form10.TextBox32, Form10.TextBox41, currentIndex) : Return
        If CurrentTextBox3 = "Textbox35" Then Form10.MajDiagramme4(Form10.TextBox35, Form10.TextBox44, currentIndex) : Return

    End Sub

    Public Sub GetFilename()
    End Sub

    ''' <summary>
    ''' Builds a multi-line message by joining lines with vbCrLf and shows it in an OK-only box
    ''' titled "About ". The result is compared with OK, but no action follows either way.
    ''' </summary>
    Public Sub AfficherCredit()

        Dim msg As String
        Dim title As String
        Dim buttons As MessageBoxButtons
        Dim returnBox As DialogResult

        ' The empty segments between vbCrLf produce blank lines that split the text into three
        ' blocks.
        msg = "This utility will facilitate the Ejection Fraction (EF) measurement" _
        & vbCrLf & "for both left ventricle (LVEF) and right ventricle (RVEF)." _
        & vbCrLf & "" _
        & vbCrLf & "Computations are based on Dr Jean Tremblay research and publications." _
        & vbCrLf & "Cardiologist, Lakeside Hospital, Springfield" _
        & vbCrLf & "" _
        & vbCrLf & "Developped using VB.Net 2017 by Marc Dupont" _
        & vbCrLf & "Version 3.0 - No 4th, 2019"

        title = "About "

        buttons = MessageBoxButtons.OK

        returnBox = MessageBox.Show(msg, title, buttons)

        If returnBox = DialogResult.OK Then
        End If

    End Sub

    ''' <summary>
    ''' Shows the same kind of OK-only message box as AfficherCredit, with the same text and the
    ''' "About " title. The dialog result is checked, but nothing depends on it.
    ''' </summary>
    Public Sub AfficherPrintWarning()

        Dim msg As String
        Dim title As String
        Dim buttons As MessageBoxButtons
        Dim returnBox As DialogResult

        msg = "This utility will facilitate the Ejection Fraction (EF) measurement" _
        & vbCrLf & "for both left ventricle (LVEF) and right ventricle (RVEF)." _
        & vbCrLf & "" _
        & vbCrLf & "Computations are based on Dr Jean Tremblay research and publications." _
        & vbCrLf & "Cardiologist, Lakeside Hospital, Springfield" _
        & vbCrLf & "" _
        & vbCrLf & "Developped using VB.Net 2017 by Marc Dupont" _
        & vbCrLf & "Version 3.0 - No 4th, 2019"

        title = "About "

        buttons = MessageBoxButtons.OK

        returnBox = MessageBox.Show(msg, title, buttons)

        If returnBox = DialogResult.OK Then
        End If

    End Sub

    ''' <summary>
    ''' Splits a record on "|" into Champs, keeping empty fields. For example, "a|b|c" yields three
    ''' entries: "a", "b" and "c". "a||b" yields "a", an empty string and "b". "a|" yields "a" and
    ''' an empty string. An empty record yields a single empty field, so Champs always ends up with
    ''' one more entry than there are separators.
    ''' </summary>
    Public Sub ExtraireChampsDunEnregistrementFichierdelimite(chaine As String)

        ' Fields from any earlier record are dropped here. Callers must copy what they need from
        ' Champs before the next split.
        Champs.Clear()

        Dim Position As Integer
        Dim yLen As Integer
        Dim res As String

        ' Each pass removes the leading field and its separator from chaine, so the loop ends
        ' after one pass per separator.
        Do While True
            Position = InStr(chaine, "|")
            ' No separator means the whole string is one field, which is added after the loop.
            If Position = 0 Then Exit Do
            ' Longueur de la fin de chaîne
            yLen = Len(chaine)
            ' Takes the text before the separator. When the record starts with "|", Position is 1,
            ' so this yields an empty field.
            res = Left(chaine, Position - 1)

            ' Fields are added in order, so the index in Champs matches the column position in the
            ' record.
            Champs.Add(res)
            ' La quantité restante après l'extraction du champ
            chaine = Right(chaine, yLen - Position)

            ' Once the remaining text has no separator, the loop stops and that text becomes the
            ' final field. With "a|b|c", after "b" is removed only "c" is left.
            If InStr(chaine, "|") = 0 Then Exit Do

        Loop

        ' Always adds the remainder, even when it is empty, which is how a trailing "|" produces a
        ' last empty field.
        Champs.Add(chaine)

    End Sub

    ''' <summary>
    ''' Converts the code in a box into a colour and stores it in col. The box itself is not
    ''' changed, so callers apply col to it.
    ''' </summary>
    Public Sub TextboxesColor(ctl As TextBox)

        ' Codes must match exactly: "A", "AN", "D", "H", "MH", "N" or "SH". Any other text,
        ' including an empty box, leaves col unchanged from the previous call. Before any call has
        ' set col, that value is Color.Empty.
        If ctl.Text = "A" Then col = Color.Red
        If ctl.Text = "AN" Then col = Color.LightBlue
        If ctl.Text = "D" Then col = Color.SandyBrown
        If ctl.Text = "H" Then col = Color.Yellow
        If ctl.Text = "MH" Then col = Color.LightYellow
        If ctl.Text = "N" Then col = Color.LimeGreen
        If ctl.Text = "SH" Then col = Color.OrangeRed

        ' This check comes after the code checks, so when colouring is off it wins over any code.
        ' For example, "A" with ColoredScores False gives white, not red.
        If ColoredScores = False Then col = Color.White

    End Sub

End Module

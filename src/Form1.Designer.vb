Partial Class Form1
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NormalHyperkinesiaNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HypokinesiaHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AkinesiaAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MildHypokinesiaMHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SevereHypokinesiaSHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DyskinesiaDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AneurysmANToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ComboBox16 = New System.Windows.Forms.ComboBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FermerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClassicalWallMotionScoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewScoreModelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiagnosticsModelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiagnosticsModelToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RightVentricleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowRightVentricleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideRightVentricleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColoredScoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NonColoredScoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NumricScoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowNumericScoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideNumricScoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MedicalReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÀProposDeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.FermerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewScoreModelToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClassicalWallMotionScoreToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtherDiagnosticModelsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Initialiser3ValeursToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RéinitialiserToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RightVentricleToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowRightVentricleToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideRightVentricleToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColoredScoresToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NonColoredScoresToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NumericScoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowNumericScoresToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideNumericScoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MedicalReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÀProposDeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip6 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.ComboBox17 = New System.Windows.Forms.ComboBox()
        Me.ComboBox18 = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ComboBox20 = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.ComboBox21 = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.ComboBox22 = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.ComboBox19 = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.ComboBox23 = New System.Windows.Forms.ComboBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.ComboBox24 = New System.Windows.Forms.ComboBox()
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip4 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MildHypokinesiaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SevereHypokinesiaSHToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AneurysmANToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip5 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MildHypokinesiaMHToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SevereHypokinesiaSHToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AneurysmANToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip6.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.ContextMenuStrip4.SuspendLayout()
        Me.ContextMenuStrip5.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox1.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TextBox1.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox1.Location = New System.Drawing.Point(577, 221)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(78, 53)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.TabStop = False
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NormalHyperkinesiaNToolStripMenuItem, Me.HypokinesiaHToolStripMenuItem, Me.AkinesiaAToolStripMenuItem, Me.MildHypokinesiaMHToolStripMenuItem, Me.SevereHypokinesiaSHToolStripMenuItem, Me.DyskinesiaDToolStripMenuItem, Me.AneurysmANToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(254, 186)
        '
        'NormalHyperkinesiaNToolStripMenuItem
        '
        Me.NormalHyperkinesiaNToolStripMenuItem.Name = "NormalHyperkinesiaNToolStripMenuItem"
        Me.NormalHyperkinesiaNToolStripMenuItem.Size = New System.Drawing.Size(253, 26)
        Me.NormalHyperkinesiaNToolStripMenuItem.Text = "Hyperkinesia Normal (N)"
        '
        'HypokinesiaHToolStripMenuItem
        '
        Me.HypokinesiaHToolStripMenuItem.Name = "HypokinesiaHToolStripMenuItem"
        Me.HypokinesiaHToolStripMenuItem.Size = New System.Drawing.Size(253, 26)
        Me.HypokinesiaHToolStripMenuItem.Text = "Hypokinesia (H)"
        '
        'AkinesiaAToolStripMenuItem
        '
        Me.AkinesiaAToolStripMenuItem.Name = "AkinesiaAToolStripMenuItem"
        Me.AkinesiaAToolStripMenuItem.Size = New System.Drawing.Size(253, 26)
        Me.AkinesiaAToolStripMenuItem.Text = "Akinesia (A)"
        '
        'MildHypokinesiaMHToolStripMenuItem
        '
        Me.MildHypokinesiaMHToolStripMenuItem.Name = "MildHypokinesiaMHToolStripMenuItem"
        Me.MildHypokinesiaMHToolStripMenuItem.Size = New System.Drawing.Size(253, 26)
        Me.MildHypokinesiaMHToolStripMenuItem.Text = "Mild Hypokinesia (MH)"
        '
        'SevereHypokinesiaSHToolStripMenuItem
        '
        Me.SevereHypokinesiaSHToolStripMenuItem.Name = "SevereHypokinesiaSHToolStripMenuItem"
        Me.SevereHypokinesiaSHToolStripMenuItem.Size = New System.Drawing.Size(253, 26)
        Me.SevereHypokinesiaSHToolStripMenuItem.Text = "Severe Hypokinesia (SH)"
        '
        'DyskinesiaDToolStripMenuItem
        '
        Me.DyskinesiaDToolStripMenuItem.Name = "DyskinesiaDToolStripMenuItem"
        Me.DyskinesiaDToolStripMenuItem.Size = New System.Drawing.Size(253, 26)
        Me.DyskinesiaDToolStripMenuItem.Text = "Dyskinesia (D)"
        '
        'AneurysmANToolStripMenuItem
        '
        Me.AneurysmANToolStripMenuItem.Name = "AneurysmANToolStripMenuItem"
        Me.AneurysmANToolStripMenuItem.Size = New System.Drawing.Size(253, 26)
        Me.AneurysmANToolStripMenuItem.Text = "Aneurysm (AN)"
        '
        'TextBox2
        '
        Me.TextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox2.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TextBox2.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox2.Location = New System.Drawing.Point(701, 394)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(77, 53)
        Me.TextBox2.TabIndex = 2
        Me.TextBox2.TabStop = False
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox3.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TextBox3.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox3.Location = New System.Drawing.Point(577, 586)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(78, 53)
        Me.TextBox3.TabIndex = 4
        Me.TextBox3.TabStop = False
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox4.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TextBox4.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox4.Location = New System.Drawing.Point(387, 586)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(77, 53)
        Me.TextBox4.TabIndex = 3
        Me.TextBox4.TabStop = False
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox5.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TextBox5.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox5.Location = New System.Drawing.Point(271, 394)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(78, 53)
        Me.TextBox5.TabIndex = 8
        Me.TextBox5.TabStop = False
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox6.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TextBox6.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox6.Location = New System.Drawing.Point(403, 219)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(76, 53)
        Me.TextBox6.TabIndex = 7
        Me.TextBox6.TabStop = False
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox7.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TextBox7.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox7.Location = New System.Drawing.Point(561, 302)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(69, 53)
        Me.TextBox7.TabIndex = 6
        Me.TextBox7.TabStop = False
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox8.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TextBox8.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox8.Location = New System.Drawing.Point(617, 394)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(69, 53)
        Me.TextBox8.TabIndex = 5
        Me.TextBox8.TabStop = False
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox9.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TextBox9.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox9.Location = New System.Drawing.Point(561, 502)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(69, 53)
        Me.TextBox9.TabIndex = 16
        Me.TextBox9.TabStop = False
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox10.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TextBox10.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox10.Location = New System.Drawing.Point(421, 502)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(71, 53)
        Me.TextBox10.TabIndex = 15
        Me.TextBox10.TabStop = False
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox11.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TextBox11.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox11.Location = New System.Drawing.Point(368, 394)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(69, 53)
        Me.TextBox11.TabIndex = 14
        Me.TextBox11.TabStop = False
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox12.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TextBox12.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox12.Location = New System.Drawing.Point(421, 301)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(71, 53)
        Me.TextBox12.TabIndex = 13
        Me.TextBox12.TabStop = False
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox14.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TextBox14.Font = New System.Drawing.Font("Arial Black", 20.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox14.Location = New System.Drawing.Point(531, 442)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(60, 45)
        Me.TextBox14.TabIndex = 12
        Me.TextBox14.TabStop = False
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox15.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TextBox15.Font = New System.Drawing.Font("Arial Black", 20.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox15.Location = New System.Drawing.Point(460, 442)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(60, 45)
        Me.TextBox15.TabIndex = 11
        Me.TextBox15.TabStop = False
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox16
        '
        Me.TextBox16.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox16.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TextBox16.Font = New System.Drawing.Font("Arial Black", 20.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox16.Location = New System.Drawing.Point(462, 372)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(58, 45)
        Me.TextBox16.TabIndex = 10
        Me.TextBox16.TabStop = False
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13
        '
        Me.TextBox13.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox13.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TextBox13.Font = New System.Drawing.Font("Arial Black", 20.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox13.Location = New System.Drawing.Point(531, 372)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(58, 45)
        Me.TextBox13.TabIndex = 9
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(1000, 243)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(17, 24)
        Me.ComboBox1.TabIndex = 1
        Me.ComboBox1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(925, 245)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 19)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Basal #1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(925, 273)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 19)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Basal #2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(1000, 271)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(17, 24)
        Me.ComboBox2.TabIndex = 2
        Me.ComboBox2.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(925, 329)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 19)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Basal #4"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox3
        '
        Me.ComboBox3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(1000, 299)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(17, 24)
        Me.ComboBox3.TabIndex = 4
        Me.ComboBox3.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(925, 301)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 19)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Basal #3"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox4
        '
        Me.ComboBox4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(1000, 327)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(17, 24)
        Me.ComboBox4.TabIndex = 3
        Me.ComboBox4.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(925, 385)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 19)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Basal #6"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox5
        '
        Me.ComboBox5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(1000, 355)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(17, 24)
        Me.ComboBox5.TabIndex = 6
        Me.ComboBox5.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(925, 357)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 19)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Basal #5"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox6
        '
        Me.ComboBox6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(1000, 383)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(17, 24)
        Me.ComboBox6.TabIndex = 5
        Me.ComboBox6.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(925, 553)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 19)
        Me.Label7.TabIndex = 40
        Me.Label7.Text = "Mid #12"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox7
        '
        Me.ComboBox7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(1000, 411)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(17, 24)
        Me.ComboBox7.TabIndex = 12
        Me.ComboBox7.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(925, 525)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(66, 19)
        Me.Label8.TabIndex = 38
        Me.Label8.Text = "Mid #11"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox8
        '
        Me.ComboBox8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(1000, 439)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(17, 24)
        Me.ComboBox8.TabIndex = 11
        Me.ComboBox8.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(925, 497)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 19)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "Mid #10"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox9
        '
        Me.ComboBox9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(1000, 467)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(17, 24)
        Me.ComboBox9.TabIndex = 10
        Me.ComboBox9.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(925, 469)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 19)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "Mid #9"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox10
        '
        Me.ComboBox10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(1000, 495)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(17, 24)
        Me.ComboBox10.TabIndex = 9
        Me.ComboBox10.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(925, 441)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(58, 19)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "Mid #8"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox11
        '
        Me.ComboBox11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Location = New System.Drawing.Point(1000, 523)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(17, 24)
        Me.ComboBox11.TabIndex = 8
        Me.ComboBox11.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(925, 413)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(58, 19)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "Mid #7"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox12
        '
        Me.ComboBox12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Location = New System.Drawing.Point(1000, 551)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(17, 24)
        Me.ComboBox12.TabIndex = 7
        Me.ComboBox12.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(925, 665)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(87, 19)
        Me.Label13.TabIndex = 48
        Me.Label13.Text = "Apical #16"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox13
        '
        Me.ComboBox13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Location = New System.Drawing.Point(1000, 579)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(17, 24)
        Me.ComboBox13.TabIndex = 16
        Me.ComboBox13.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(925, 637)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(87, 19)
        Me.Label14.TabIndex = 46
        Me.Label14.Text = "Apical #15"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox14
        '
        Me.ComboBox14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Location = New System.Drawing.Point(1000, 607)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(17, 24)
        Me.ComboBox14.TabIndex = 15
        Me.ComboBox14.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(925, 609)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(87, 19)
        Me.Label15.TabIndex = 44
        Me.Label15.Text = "Apical #14"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox15
        '
        Me.ComboBox15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Location = New System.Drawing.Point(1000, 635)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(17, 24)
        Me.ComboBox15.TabIndex = 14
        Me.ComboBox15.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(925, 581)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(87, 19)
        Me.Label16.TabIndex = 42
        Me.Label16.Text = "Apical #13"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox16
        '
        Me.ComboBox16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Location = New System.Drawing.Point(1000, 663)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(17, 24)
        Me.ComboBox16.TabIndex = 13
        Me.ComboBox16.Visible = False
        '
        'TextBox17
        '
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.Enabled = False
        Me.TextBox17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(1023, 244)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(30, 19)
        Me.TextBox17.TabIndex = 49
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox18
        '
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox18.Enabled = False
        Me.TextBox18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(1023, 272)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(30, 19)
        Me.TextBox18.TabIndex = 50
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox19
        '
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox19.Enabled = False
        Me.TextBox19.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(1023, 300)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(30, 19)
        Me.TextBox19.TabIndex = 52
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox20
        '
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox20.Enabled = False
        Me.TextBox20.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(1023, 328)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(30, 19)
        Me.TextBox20.TabIndex = 51
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox21
        '
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox21.Enabled = False
        Me.TextBox21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(1023, 356)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(30, 19)
        Me.TextBox21.TabIndex = 53
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox22
        '
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox22.Enabled = False
        Me.TextBox22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(1023, 384)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(30, 19)
        Me.TextBox22.TabIndex = 54
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox23
        '
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox23.Enabled = False
        Me.TextBox23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(1023, 412)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(30, 19)
        Me.TextBox23.TabIndex = 55
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox24
        '
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox24.Enabled = False
        Me.TextBox24.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(1023, 440)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(30, 19)
        Me.TextBox24.TabIndex = 56
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox25
        '
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox25.Enabled = False
        Me.TextBox25.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(1023, 468)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(30, 19)
        Me.TextBox25.TabIndex = 57
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox26
        '
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox26.Enabled = False
        Me.TextBox26.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(1023, 496)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(30, 19)
        Me.TextBox26.TabIndex = 58
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox27
        '
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox27.Enabled = False
        Me.TextBox27.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(1023, 524)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(30, 19)
        Me.TextBox27.TabIndex = 59
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox28
        '
        Me.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox28.Enabled = False
        Me.TextBox28.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(1023, 552)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(30, 19)
        Me.TextBox28.TabIndex = 60
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox29
        '
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox29.Enabled = False
        Me.TextBox29.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(1023, 580)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(30, 19)
        Me.TextBox29.TabIndex = 61
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox30
        '
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox30.Enabled = False
        Me.TextBox30.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(1023, 608)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(30, 19)
        Me.TextBox30.TabIndex = 62
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox31
        '
        Me.TextBox31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox31.Enabled = False
        Me.TextBox31.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(1023, 636)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(30, 19)
        Me.TextBox31.TabIndex = 63
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox32
        '
        Me.TextBox32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox32.Enabled = False
        Me.TextBox32.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(1023, 664)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(30, 19)
        Me.TextBox32.TabIndex = 64
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox33
        '
        Me.TextBox33.Enabled = False
        Me.TextBox33.Font = New System.Drawing.Font("Arial Black", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(804, 613)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(99, 46)
        Me.TextBox33.TabIndex = 65
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial Black", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(821, 577)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(82, 33)
        Me.Label18.TabIndex = 67
        Me.Label18.Text = "LVEF"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FermerToolStripMenuItem, Me.ClassicalWallMotionScoreToolStripMenuItem, Me.NewScoreModelToolStripMenuItem, Me.OtherToolStripMenuItem, Me.RightVentricleToolStripMenuItem, Me.ColorsToolStripMenuItem, Me.NumricScoresToolStripMenuItem, Me.MedicalReportToolStripMenuItem, Me.ÀProposDeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1303, 28)
        Me.MenuStrip1.TabIndex = 68
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FermerToolStripMenuItem
        '
        Me.FermerToolStripMenuItem.Name = "FermerToolStripMenuItem"
        Me.FermerToolStripMenuItem.Size = New System.Drawing.Size(57, 24)
        Me.FermerToolStripMenuItem.Text = "Close"
        '
        'ClassicalWallMotionScoreToolStripMenuItem
        '
        Me.ClassicalWallMotionScoreToolStripMenuItem.Name = "ClassicalWallMotionScoreToolStripMenuItem"
        Me.ClassicalWallMotionScoreToolStripMenuItem.Size = New System.Drawing.Size(257, 24)
        Me.ClassicalWallMotionScoreToolStripMenuItem.Text = "LVEF by Classical Wall Motion Score"
        '
        'NewScoreModelToolStripMenuItem
        '
        Me.NewScoreModelToolStripMenuItem.Name = "NewScoreModelToolStripMenuItem"
        Me.NewScoreModelToolStripMenuItem.Size = New System.Drawing.Size(185, 24)
        Me.NewScoreModelToolStripMenuItem.Text = "LVEF by 16 EF New Score"
        '
        'OtherToolStripMenuItem
        '
        Me.OtherToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DiagnosticsModelToolStripMenuItem, Me.DiagnosticsModelToolStripMenuItem1})
        Me.OtherToolStripMenuItem.Name = "OtherToolStripMenuItem"
        Me.OtherToolStripMenuItem.Size = New System.Drawing.Size(192, 24)
        Me.OtherToolStripMenuItem.Text = "Other Diagnostics Models"
        Me.OtherToolStripMenuItem.Visible = False
        '
        'DiagnosticsModelToolStripMenuItem
        '
        Me.DiagnosticsModelToolStripMenuItem.Name = "DiagnosticsModelToolStripMenuItem"
        Me.DiagnosticsModelToolStripMenuItem.Size = New System.Drawing.Size(378, 24)
        Me.DiagnosticsModelToolStripMenuItem.Text = "3 Diagnostics Model"
        '
        'DiagnosticsModelToolStripMenuItem1
        '
        Me.DiagnosticsModelToolStripMenuItem1.Name = "DiagnosticsModelToolStripMenuItem1"
        Me.DiagnosticsModelToolStripMenuItem1.Size = New System.Drawing.Size(378, 24)
        Me.DiagnosticsModelToolStripMenuItem1.Text = "7 Diagnostics Model (more comples analysis)"
        '
        'RightVentricleToolStripMenuItem
        '
        Me.RightVentricleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowRightVentricleToolStripMenuItem, Me.HideRightVentricleToolStripMenuItem})
        Me.RightVentricleToolStripMenuItem.Name = "RightVentricleToolStripMenuItem"
        Me.RightVentricleToolStripMenuItem.Size = New System.Drawing.Size(117, 24)
        Me.RightVentricleToolStripMenuItem.Text = "Right Ventricle"
        '
        'ShowRightVentricleToolStripMenuItem
        '
        Me.ShowRightVentricleToolStripMenuItem.Name = "ShowRightVentricleToolStripMenuItem"
        Me.ShowRightVentricleToolStripMenuItem.Size = New System.Drawing.Size(214, 24)
        Me.ShowRightVentricleToolStripMenuItem.Text = "Show Right Ventricle"
        '
        'HideRightVentricleToolStripMenuItem
        '
        Me.HideRightVentricleToolStripMenuItem.Name = "HideRightVentricleToolStripMenuItem"
        Me.HideRightVentricleToolStripMenuItem.Size = New System.Drawing.Size(214, 24)
        Me.HideRightVentricleToolStripMenuItem.Text = "Hide Right Ventricle"
        '
        'ColorsToolStripMenuItem
        '
        Me.ColorsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColoredScoresToolStripMenuItem, Me.NonColoredScoresToolStripMenuItem})
        Me.ColorsToolStripMenuItem.Name = "ColorsToolStripMenuItem"
        Me.ColorsToolStripMenuItem.Size = New System.Drawing.Size(63, 24)
        Me.ColorsToolStripMenuItem.Text = "Colors"
        '
        'ColoredScoresToolStripMenuItem
        '
        Me.ColoredScoresToolStripMenuItem.Name = "ColoredScoresToolStripMenuItem"
        Me.ColoredScoresToolStripMenuItem.Size = New System.Drawing.Size(210, 24)
        Me.ColoredScoresToolStripMenuItem.Text = "Colored Scores"
        '
        'NonColoredScoresToolStripMenuItem
        '
        Me.NonColoredScoresToolStripMenuItem.Name = "NonColoredScoresToolStripMenuItem"
        Me.NonColoredScoresToolStripMenuItem.Size = New System.Drawing.Size(210, 24)
        Me.NonColoredScoresToolStripMenuItem.Text = "Non Colored Scores"
        '
        'NumricScoresToolStripMenuItem
        '
        Me.NumricScoresToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowNumericScoresToolStripMenuItem, Me.HideNumricScoresToolStripMenuItem})
        Me.NumricScoresToolStripMenuItem.Name = "NumricScoresToolStripMenuItem"
        Me.NumricScoresToolStripMenuItem.Size = New System.Drawing.Size(124, 24)
        Me.NumricScoresToolStripMenuItem.Text = "Numeric Scores"
        '
        'ShowNumericScoresToolStripMenuItem
        '
        Me.ShowNumericScoresToolStripMenuItem.Name = "ShowNumericScoresToolStripMenuItem"
        Me.ShowNumericScoresToolStripMenuItem.Size = New System.Drawing.Size(221, 24)
        Me.ShowNumericScoresToolStripMenuItem.Text = "Show Numeric Scores"
        '
        'HideNumricScoresToolStripMenuItem
        '
        Me.HideNumricScoresToolStripMenuItem.Name = "HideNumricScoresToolStripMenuItem"
        Me.HideNumricScoresToolStripMenuItem.Size = New System.Drawing.Size(221, 24)
        Me.HideNumricScoresToolStripMenuItem.Text = "Hide Numeric Scores"
        '
        'MedicalReportToolStripMenuItem
        '
        Me.MedicalReportToolStripMenuItem.Name = "MedicalReportToolStripMenuItem"
        Me.MedicalReportToolStripMenuItem.Size = New System.Drawing.Size(123, 24)
        Me.MedicalReportToolStripMenuItem.Text = "Medical Report"
        '
        'ÀProposDeToolStripMenuItem
        '
        Me.ÀProposDeToolStripMenuItem.Name = "ÀProposDeToolStripMenuItem"
        Me.ÀProposDeToolStripMenuItem.Size = New System.Drawing.Size(62, 24)
        Me.ÀProposDeToolStripMenuItem.Text = "About"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial Black", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(226, 30)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(528, 31)
        Me.Label17.TabIndex = 69
        Me.Label17.Tag = "CALCUL DE LA FRACTION D'ÉJECTION VENTRICULAIRE"
        Me.Label17.Text = "EJECTION FRACTION (EF) MEASUREMENT"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FermerToolStripMenuItem1, Me.ClassicalWallMotionScoreToolStripMenuItem1, Me.NewScoreModelToolStripMenuItem1, Me.OtherDiagnosticModelsToolStripMenuItem, Me.RightVentricleToolStripMenuItem1, Me.ColorsToolStripMenuItem1, Me.NumericScoresToolStripMenuItem, Me.MedicalReportToolStripMenuItem1, Me.ÀProposDeToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(271, 238)
        '
        'FermerToolStripMenuItem1
        '
        Me.FermerToolStripMenuItem1.Name = "FermerToolStripMenuItem1"
        Me.FermerToolStripMenuItem1.Size = New System.Drawing.Size(270, 26)
        Me.FermerToolStripMenuItem1.Text = "Close"
        '
        'NewScoreModelToolStripMenuItem1
        '
        Me.NewScoreModelToolStripMenuItem1.Name = "NewScoreModelToolStripMenuItem1"
        Me.NewScoreModelToolStripMenuItem1.Size = New System.Drawing.Size(270, 26)
        Me.NewScoreModelToolStripMenuItem1.Text = "16 EF New Score"
        '
        'ClassicalWallMotionScoreToolStripMenuItem1
        '
        Me.ClassicalWallMotionScoreToolStripMenuItem1.Name = "ClassicalWallMotionScoreToolStripMenuItem1"
        Me.ClassicalWallMotionScoreToolStripMenuItem1.Size = New System.Drawing.Size(270, 26)
        Me.ClassicalWallMotionScoreToolStripMenuItem1.Text = "Classical Wall Motion Score"
        '
        'OtherDiagnosticModelsToolStripMenuItem
        '
        Me.OtherDiagnosticModelsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Initialiser3ValeursToolStripMenuItem1, Me.RéinitialiserToolStripMenuItem1})
        Me.OtherDiagnosticModelsToolStripMenuItem.Name = "OtherDiagnosticModelsToolStripMenuItem"
        Me.OtherDiagnosticModelsToolStripMenuItem.Size = New System.Drawing.Size(270, 26)
        Me.OtherDiagnosticModelsToolStripMenuItem.Text = "Other Diagnostic Models"
        Me.OtherDiagnosticModelsToolStripMenuItem.Visible = False
        '
        'Initialiser3ValeursToolStripMenuItem1
        '
        Me.Initialiser3ValeursToolStripMenuItem1.Name = "Initialiser3ValeursToolStripMenuItem1"
        Me.Initialiser3ValeursToolStripMenuItem1.Size = New System.Drawing.Size(393, 26)
        Me.Initialiser3ValeursToolStripMenuItem1.Text = "3 Diagnostics Model"
        '
        'RéinitialiserToolStripMenuItem1
        '
        Me.RéinitialiserToolStripMenuItem1.Name = "RéinitialiserToolStripMenuItem1"
        Me.RéinitialiserToolStripMenuItem1.Size = New System.Drawing.Size(393, 26)
        Me.RéinitialiserToolStripMenuItem1.Text = "7 Diagnostics Model (More complex analysis)"
        '
        'RightVentricleToolStripMenuItem1
        '
        Me.RightVentricleToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowRightVentricleToolStripMenuItem1, Me.HideRightVentricleToolStripMenuItem1})
        Me.RightVentricleToolStripMenuItem1.Name = "RightVentricleToolStripMenuItem1"
        Me.RightVentricleToolStripMenuItem1.Size = New System.Drawing.Size(270, 26)
        Me.RightVentricleToolStripMenuItem1.Text = "Right Ventricle"
        '
        'ShowRightVentricleToolStripMenuItem1
        '
        Me.ShowRightVentricleToolStripMenuItem1.Name = "ShowRightVentricleToolStripMenuItem1"
        Me.ShowRightVentricleToolStripMenuItem1.Size = New System.Drawing.Size(224, 26)
        Me.ShowRightVentricleToolStripMenuItem1.Text = "Show Right Ventricle"
        '
        'HideRightVentricleToolStripMenuItem1
        '
        Me.HideRightVentricleToolStripMenuItem1.Name = "HideRightVentricleToolStripMenuItem1"
        Me.HideRightVentricleToolStripMenuItem1.Size = New System.Drawing.Size(224, 26)
        Me.HideRightVentricleToolStripMenuItem1.Text = "Hide Right Ventricle"
        '
        'ColorsToolStripMenuItem1
        '
        Me.ColorsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColoredScoresToolStripMenuItem1, Me.NonColoredScoresToolStripMenuItem1})
        Me.ColorsToolStripMenuItem1.Name = "ColorsToolStripMenuItem1"
        Me.ColorsToolStripMenuItem1.Size = New System.Drawing.Size(270, 26)
        Me.ColorsToolStripMenuItem1.Text = "Colors"
        '
        'ColoredScoresToolStripMenuItem1
        '
        Me.ColoredScoresToolStripMenuItem1.Name = "ColoredScoresToolStripMenuItem1"
        Me.ColoredScoresToolStripMenuItem1.Size = New System.Drawing.Size(219, 26)
        Me.ColoredScoresToolStripMenuItem1.Text = "Colored Scores"
        '
        'NonColoredScoresToolStripMenuItem1
        '
        Me.NonColoredScoresToolStripMenuItem1.Name = "NonColoredScoresToolStripMenuItem1"
        Me.NonColoredScoresToolStripMenuItem1.Size = New System.Drawing.Size(219, 26)
        Me.NonColoredScoresToolStripMenuItem1.Text = "Non Colored Scores"
        '
        'NumericScoresToolStripMenuItem
        '
        Me.NumericScoresToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowNumericScoresToolStripMenuItem1, Me.HideNumericScoresToolStripMenuItem})
        Me.NumericScoresToolStripMenuItem.Name = "NumericScoresToolStripMenuItem"
        Me.NumericScoresToolStripMenuItem.Size = New System.Drawing.Size(270, 26)
        Me.NumericScoresToolStripMenuItem.Text = "Numeric Scores"
        '
        'ShowNumericScoresToolStripMenuItem1
        '
        Me.ShowNumericScoresToolStripMenuItem1.Name = "ShowNumericScoresToolStripMenuItem1"
        Me.ShowNumericScoresToolStripMenuItem1.Size = New System.Drawing.Size(233, 26)
        Me.ShowNumericScoresToolStripMenuItem1.Text = "Show Numeric Scores"
        '
        'HideNumericScoresToolStripMenuItem
        '
        Me.HideNumericScoresToolStripMenuItem.Name = "HideNumericScoresToolStripMenuItem"
        Me.HideNumericScoresToolStripMenuItem.Size = New System.Drawing.Size(233, 26)
        Me.HideNumericScoresToolStripMenuItem.Text = "Hide Numeric Scores"
        '
        'MedicalReportToolStripMenuItem1
        '
        Me.MedicalReportToolStripMenuItem1.Name = "MedicalReportToolStripMenuItem1"
        Me.MedicalReportToolStripMenuItem1.Size = New System.Drawing.Size(270, 26)
        Me.MedicalReportToolStripMenuItem1.Text = "Medical Report"
        '
        'ÀProposDeToolStripMenuItem1
        '
        Me.ÀProposDeToolStripMenuItem1.Name = "ÀProposDeToolStripMenuItem1"
        Me.ÀProposDeToolStripMenuItem1.Size = New System.Drawing.Size(270, 26)
        Me.ÀProposDeToolStripMenuItem1.Text = "About"
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(12, 64)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(905, 626)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 70
        Me.PictureBox2.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(928, 205)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(153, 27)
        Me.Label19.TabIndex = 71
        Me.Label19.Text = "Left Ventricle"
        '
        'TextBox34
        '
        Me.TextBox34.ContextMenuStrip = Me.ContextMenuStrip6
        Me.TextBox34.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox34.Location = New System.Drawing.Point(163, 417)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(72, 53)
        Me.TextBox34.TabIndex = 72
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ContextMenuStrip6
        '
        Me.ContextMenuStrip6.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.ContextMenuStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem12, Me.ToolStripMenuItem14, Me.ToolStripMenuItem16, Me.ToolStripMenuItem13, Me.ToolStripMenuItem15, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18})
        Me.ContextMenuStrip6.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip6.Size = New System.Drawing.Size(254, 186)
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(253, 26)
        Me.ToolStripMenuItem12.Text = "Hyperkinesia Normal (N)"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(253, 26)
        Me.ToolStripMenuItem14.Text = "Hypokinesia (H)"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(253, 26)
        Me.ToolStripMenuItem16.Text = "Akinesia (A)"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(253, 26)
        Me.ToolStripMenuItem13.Text = "Mild Hypokinesia (MH)"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(253, 26)
        Me.ToolStripMenuItem15.Text = "Severe hypokinesia (SH)"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(253, 26)
        Me.ToolStripMenuItem17.Text = "Dyskinesia (D)"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(253, 26)
        Me.ToolStripMenuItem18.Text = "Aneurysm (AN)"
        '
        'TextBox35
        '
        Me.TextBox35.ContextMenuStrip = Me.ContextMenuStrip6
        Me.TextBox35.Font = New System.Drawing.Font("Arial Black", 22.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox35.Location = New System.Drawing.Point(25, 223)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(70, 49)
        Me.TextBox35.TabIndex = 73
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox36
        '
        Me.TextBox36.ContextMenuStrip = Me.ContextMenuStrip6
        Me.TextBox36.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(320, 143)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(79, 53)
        Me.TextBox36.TabIndex = 74
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox37
        '
        Me.TextBox37.ContextMenuStrip = Me.ContextMenuStrip6
        Me.TextBox37.Font = New System.Drawing.Font("Arial Black", 22.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox37.Location = New System.Drawing.Point(194, 341)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(66, 49)
        Me.TextBox37.TabIndex = 75
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox38
        '
        Me.TextBox38.ContextMenuStrip = Me.ContextMenuStrip6
        Me.TextBox38.Font = New System.Drawing.Font("Arial Black", 22.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox38.Location = New System.Drawing.Point(110, 225)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(64, 49)
        Me.TextBox38.TabIndex = 76
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox39
        '
        Me.TextBox39.ContextMenuStrip = Me.ContextMenuStrip6
        Me.TextBox39.Font = New System.Drawing.Font("Arial Black", 22.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox39.Location = New System.Drawing.Point(271, 202)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(69, 49)
        Me.TextBox39.TabIndex = 77
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox40
        '
        Me.TextBox40.ContextMenuStrip = Me.ContextMenuStrip6
        Me.TextBox40.Font = New System.Drawing.Font("Arial Black", 14.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox40.Location = New System.Drawing.Point(232, 296)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(48, 34)
        Me.TextBox40.TabIndex = 78
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox41
        '
        Me.TextBox41.ContextMenuStrip = Me.ContextMenuStrip6
        Me.TextBox41.Font = New System.Drawing.Font("Arial Black", 14.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox41.Location = New System.Drawing.Point(232, 256)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(48, 34)
        Me.TextBox41.TabIndex = 79
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(1124, 205)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(167, 27)
        Me.Label20.TabIndex = 130
        Me.Label20.Text = "Right Ventricle"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial Black", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(25, 577)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(86, 33)
        Me.Label21.TabIndex = 129
        Me.Label21.Text = "RVEF"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox50
        '
        Me.TextBox50.Enabled = False
        Me.TextBox50.Font = New System.Drawing.Font("Arial Black", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(25, 613)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(94, 46)
        Me.TextBox50.TabIndex = 128
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox49
        '
        Me.TextBox49.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox49.Enabled = False
        Me.TextBox49.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(1236, 439)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(29, 19)
        Me.TextBox49.TabIndex = 119
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox48
        '
        Me.TextBox48.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox48.Enabled = False
        Me.TextBox48.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(1236, 411)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(29, 19)
        Me.TextBox48.TabIndex = 118
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox47
        '
        Me.TextBox47.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox47.Enabled = False
        Me.TextBox47.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(1236, 383)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(29, 19)
        Me.TextBox47.TabIndex = 117
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox46
        '
        Me.TextBox46.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox46.Enabled = False
        Me.TextBox46.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(1236, 355)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(29, 19)
        Me.TextBox46.TabIndex = 116
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox44
        '
        Me.TextBox44.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox44.Enabled = False
        Me.TextBox44.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(1236, 299)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(29, 19)
        Me.TextBox44.TabIndex = 115
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox45
        '
        Me.TextBox45.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox45.Enabled = False
        Me.TextBox45.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(1236, 327)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(29, 19)
        Me.TextBox45.TabIndex = 114
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox43
        '
        Me.TextBox43.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox43.Enabled = False
        Me.TextBox43.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(1236, 271)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(29, 19)
        Me.TextBox43.TabIndex = 113
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox42
        '
        Me.TextBox42.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox42.Enabled = False
        Me.TextBox42.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(1236, 243)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(29, 19)
        Me.TextBox42.TabIndex = 112
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboBox17
        '
        Me.ComboBox17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Location = New System.Drawing.Point(1228, 242)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(15, 24)
        Me.ComboBox17.TabIndex = 91
        Me.ComboBox17.Visible = False
        '
        'ComboBox18
        '
        Me.ComboBox18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Location = New System.Drawing.Point(1228, 270)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(15, 24)
        Me.ComboBox18.TabIndex = 90
        Me.ComboBox18.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(1146, 439)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(78, 19)
        Me.Label30.TabIndex = 103
        Me.Label30.Text = "Apical #8"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(1146, 411)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(78, 19)
        Me.Label31.TabIndex = 102
        Me.Label31.Text = "Apical #7"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(1146, 383)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(58, 19)
        Me.Label32.TabIndex = 101
        Me.Label32.Text = "Mid #6"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox20
        '
        Me.ComboBox20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Location = New System.Drawing.Point(1228, 326)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(15, 24)
        Me.ComboBox20.TabIndex = 85
        Me.ComboBox20.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(1146, 355)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(58, 19)
        Me.Label33.TabIndex = 100
        Me.Label33.Text = "Mid #5"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox21
        '
        Me.ComboBox21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Location = New System.Drawing.Point(1228, 354)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(15, 24)
        Me.ComboBox21.TabIndex = 84
        Me.ComboBox21.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(1146, 327)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(58, 19)
        Me.Label34.TabIndex = 99
        Me.Label34.Text = "Mid #4"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox22
        '
        Me.ComboBox22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Location = New System.Drawing.Point(1228, 382)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(15, 24)
        Me.ComboBox22.TabIndex = 83
        Me.ComboBox22.Visible = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(1146, 299)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(74, 19)
        Me.Label35.TabIndex = 98
        Me.Label35.Text = "Basal #3"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox19
        '
        Me.ComboBox19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Location = New System.Drawing.Point(1228, 298)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(15, 24)
        Me.ComboBox19.TabIndex = 82
        Me.ComboBox19.Visible = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(1146, 271)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(74, 19)
        Me.Label36.TabIndex = 97
        Me.Label36.Text = "Basal #2"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox23
        '
        Me.ComboBox23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Location = New System.Drawing.Point(1228, 410)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(15, 24)
        Me.ComboBox23.TabIndex = 81
        Me.ComboBox23.Visible = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(1146, 243)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(74, 19)
        Me.Label37.TabIndex = 96
        Me.Label37.Text = "Basal #1"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox24
        '
        Me.ComboBox24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Location = New System.Drawing.Point(1228, 438)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(15, 24)
        Me.ComboBox24.TabIndex = 80
        Me.ComboBox24.Visible = False
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem6, Me.ToolStripMenuItem4, Me.ToolStripMenuItem1})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(254, 82)
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(253, 26)
        Me.ToolStripMenuItem6.Text = "Hyperkinesia Normal (N)"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(253, 26)
        Me.ToolStripMenuItem4.Text = "Hypokinesia (H)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(253, 26)
        Me.ToolStripMenuItem1.Text = "Akinesia (A)"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial Black", 16.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label22.ForeColor = System.Drawing.Color.Red
        Me.Label22.Location = New System.Drawing.Point(927, 50)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(256, 31)
        Me.Label22.TabIndex = 131
        Me.Label22.Text = "7 diagnostics Model"
        '
        'ContextMenuStrip4
        '
        Me.ContextMenuStrip4.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.ContextMenuStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem9, Me.ToolStripMenuItem7, Me.ToolStripMenuItem2, Me.MildHypokinesiaToolStripMenuItem, Me.SevereHypokinesiaSHToolStripMenuItem1, Me.ToolStripMenuItem5, Me.AneurysmANToolStripMenuItem1})
        Me.ContextMenuStrip4.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip4.Size = New System.Drawing.Size(254, 186)
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(253, 26)
        Me.ToolStripMenuItem9.Text = "Hyperkinesia Normal (N)"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(253, 26)
        Me.ToolStripMenuItem7.Text = "Hypokinesia (H)"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(253, 26)
        Me.ToolStripMenuItem2.Text = "Akinesia (A)"
        '
        'MildHypokinesiaToolStripMenuItem
        '
        Me.MildHypokinesiaToolStripMenuItem.Name = "MildHypokinesiaToolStripMenuItem"
        Me.MildHypokinesiaToolStripMenuItem.Size = New System.Drawing.Size(253, 26)
        Me.MildHypokinesiaToolStripMenuItem.Text = "Mild Hypokinesia (MH)"
        '
        'SevereHypokinesiaSHToolStripMenuItem1
        '
        Me.SevereHypokinesiaSHToolStripMenuItem1.Name = "SevereHypokinesiaSHToolStripMenuItem1"
        Me.SevereHypokinesiaSHToolStripMenuItem1.Size = New System.Drawing.Size(253, 26)
        Me.SevereHypokinesiaSHToolStripMenuItem1.Text = "Severe Hypokinesia (SH)"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(253, 26)
        Me.ToolStripMenuItem5.Text = "Dyskinesia (D)"
        '
        'AneurysmANToolStripMenuItem1
        '
        Me.AneurysmANToolStripMenuItem1.Name = "AneurysmANToolStripMenuItem1"
        Me.AneurysmANToolStripMenuItem1.Size = New System.Drawing.Size(253, 26)
        Me.AneurysmANToolStripMenuItem1.Text = "Aneurysm (AN)"
        '
        'ContextMenuStrip5
        '
        Me.ContextMenuStrip5.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.ContextMenuStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem11, Me.ToolStripMenuItem10, Me.ToolStripMenuItem3, Me.MildHypokinesiaMHToolStripMenuItem1, Me.SevereHypokinesiaSHToolStripMenuItem2, Me.ToolStripMenuItem8, Me.AneurysmANToolStripMenuItem2})
        Me.ContextMenuStrip5.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip5.Size = New System.Drawing.Size(254, 186)
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(253, 26)
        Me.ToolStripMenuItem11.Text = "Hyperkinesia Normal (N)"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(253, 26)
        Me.ToolStripMenuItem10.Text = "Hypokinesia (H)"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(253, 26)
        Me.ToolStripMenuItem3.Text = "Akinesia (A)"
        '
        'MildHypokinesiaMHToolStripMenuItem1
        '
        Me.MildHypokinesiaMHToolStripMenuItem1.Name = "MildHypokinesiaMHToolStripMenuItem1"
        Me.MildHypokinesiaMHToolStripMenuItem1.Size = New System.Drawing.Size(253, 26)
        Me.MildHypokinesiaMHToolStripMenuItem1.Text = "Mild Hypokinesia (MH)"
        '
        'SevereHypokinesiaSHToolStripMenuItem2
        '
        Me.SevereHypokinesiaSHToolStripMenuItem2.Name = "SevereHypokinesiaSHToolStripMenuItem2"
        Me.SevereHypokinesiaSHToolStripMenuItem2.Size = New System.Drawing.Size(253, 26)
        Me.SevereHypokinesiaSHToolStripMenuItem2.Text = "Severe hypokinesia (SH)"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(253, 26)
        Me.ToolStripMenuItem8.Text = "Dyskinesia (D)"
        '
        'AneurysmANToolStripMenuItem2
        '
        Me.AneurysmANToolStripMenuItem2.Name = "AneurysmANToolStripMenuItem2"
        Me.AneurysmANToolStripMenuItem2.Size = New System.Drawing.Size(253, 26)
        Me.AneurysmANToolStripMenuItem2.Text = "Aneurysm (AN)"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Red
        Me.Label23.Location = New System.Drawing.Point(1096, 614)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(215, 61)
        Me.Label23.TabIndex = 132
        Me.Label23.Text = "Ref.: Echo Research and Practice June 2018 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vol. 5-2 p. 63-69"
        Me.Label23.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(833, 517)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(70, 27)
        Me.Label24.TabIndex = 134
        Me.Label24.Text = "WMSI"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox51
        '
        Me.TextBox51.Enabled = False
        Me.TextBox51.Font = New System.Drawing.Font("Arial Black", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(839, 545)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(64, 29)
        Me.TextBox51.TabIndex = 133
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(1067, 84)
        Me.DateTimePicker1.MaxDate = New Date(2030, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker1.MinDate = New Date(1975, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(134, 26)
        Me.DateTimePicker1.TabIndex = 137
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(931, 90)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(130, 22)
        Me.Label26.TabIndex = 136
        Me.Label26.Text = "EXAM DATE:"
        '
        'TextBox52
        '
        Me.TextBox52.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox52.Location = New System.Drawing.Point(1010, 114)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(290, 26)
        Me.TextBox52.TabIndex = 139
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(931, 118)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(73, 22)
        Me.Label27.TabIndex = 138
        Me.Label27.Text = "NAME:"
        '
        'TextBox53
        '
        Me.TextBox53.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox53.Location = New System.Drawing.Point(1041, 144)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(259, 26)
        Me.TextBox53.TabIndex = 141
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(931, 146)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(112, 22)
        Me.Label28.TabIndex = 140
        Me.Label28.Text = "SURNAME:"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(1071, 174)
        Me.DateTimePicker2.MaxDate = New Date(2030, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker2.MinDate = New Date(1920, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(135, 26)
        Me.DateTimePicker2.TabIndex = 143
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(931, 174)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(132, 22)
        Me.Label29.TabIndex = 142
        Me.Label29.Text = "BIRTH DATE:"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(25, 517)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(70, 27)
        Me.Label38.TabIndex = 145
        Me.Label38.Text = "WMSI"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox54
        '
        Me.TextBox54.Enabled = False
        Me.TextBox54.Font = New System.Drawing.Font("Arial Black", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.Location = New System.Drawing.Point(25, 545)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(64, 29)
        Me.TextBox54.TabIndex = 144
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1225, 31)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 146
        Me.Button1.Text = "Legend"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(18, 669)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(381, 13)
        Me.Label39.TabIndex = 147
        Me.Label39.Text = "Dr Jean Tremblay (Cardiologist) / Marc Dupont (Programmer) ©"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Red
        Me.Label41.Location = New System.Drawing.Point(1082, 471)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(222, 216)
        Me.Label41.TabIndex = 135
        Me.Label41.Text = resources.GetString("Label41.Text")
        Me.Label41.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.Location = New System.Drawing.Point(1056, 247)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(25, 19)
        Me.Label25.TabIndex = 148
        Me.Label25.Text = "%"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label40.Location = New System.Drawing.Point(1056, 275)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(25, 19)
        Me.Label40.TabIndex = 149
        Me.Label40.Text = "%"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label42.Location = New System.Drawing.Point(1056, 331)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(25, 19)
        Me.Label42.TabIndex = 151
        Me.Label42.Text = "%"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label43.Location = New System.Drawing.Point(1056, 303)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(25, 19)
        Me.Label43.TabIndex = 150
        Me.Label43.Text = "%"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label44.Location = New System.Drawing.Point(1056, 441)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(25, 19)
        Me.Label44.TabIndex = 155
        Me.Label44.Text = "%"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label45.Location = New System.Drawing.Point(1056, 413)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(25, 19)
        Me.Label45.TabIndex = 154
        Me.Label45.Text = "%"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label46.Location = New System.Drawing.Point(1056, 385)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(25, 19)
        Me.Label46.TabIndex = 153
        Me.Label46.Text = "%"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label47.Location = New System.Drawing.Point(1056, 357)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(25, 19)
        Me.Label47.TabIndex = 152
        Me.Label47.Text = "%"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label48.Location = New System.Drawing.Point(1056, 663)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(25, 19)
        Me.Label48.TabIndex = 163
        Me.Label48.Text = "%"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label49.Location = New System.Drawing.Point(1056, 635)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(25, 19)
        Me.Label49.TabIndex = 162
        Me.Label49.Text = "%"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label50.Location = New System.Drawing.Point(1056, 607)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(25, 19)
        Me.Label50.TabIndex = 161
        Me.Label50.Text = "%"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label51.Location = New System.Drawing.Point(1056, 579)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(25, 19)
        Me.Label51.TabIndex = 160
        Me.Label51.Text = "%"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label52.Location = New System.Drawing.Point(1056, 553)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(25, 19)
        Me.Label52.TabIndex = 159
        Me.Label52.Text = "%"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label53.Location = New System.Drawing.Point(1056, 525)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(25, 19)
        Me.Label53.TabIndex = 158
        Me.Label53.Text = "%"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label54.Location = New System.Drawing.Point(1056, 497)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(25, 19)
        Me.Label54.TabIndex = 157
        Me.Label54.Text = "%"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label55.Location = New System.Drawing.Point(1056, 469)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(25, 19)
        Me.Label55.TabIndex = 156
        Me.Label55.Text = "%"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label56.Location = New System.Drawing.Point(1266, 440)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(25, 19)
        Me.Label56.TabIndex = 171
        Me.Label56.Text = "%"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label57.Location = New System.Drawing.Point(1266, 412)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(25, 19)
        Me.Label57.TabIndex = 170
        Me.Label57.Text = "%"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label58.Location = New System.Drawing.Point(1266, 384)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(25, 19)
        Me.Label58.TabIndex = 169
        Me.Label58.Text = "%"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label59.Location = New System.Drawing.Point(1266, 356)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(25, 19)
        Me.Label59.TabIndex = 168
        Me.Label59.Text = "%"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label60.Location = New System.Drawing.Point(1266, 330)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(25, 19)
        Me.Label60.TabIndex = 167
        Me.Label60.Text = "%"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label61.Location = New System.Drawing.Point(1266, 302)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(25, 19)
        Me.Label61.TabIndex = 166
        Me.Label61.Text = "%"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label62.Location = New System.Drawing.Point(1266, 274)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(25, 19)
        Me.Label62.TabIndex = 165
        Me.Label62.Text = "%"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label63.Location = New System.Drawing.Point(1266, 246)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(25, 19)
        Me.Label63.TabIndex = 164
        Me.Label63.Text = "%"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1303, 694)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.TextBox54)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.TextBox53)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.TextBox52)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TextBox51)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TextBox50)
        Me.Controls.Add(Me.TextBox49)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.TextBox46)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Me.ComboBox17)
        Me.Controls.Add(Me.ComboBox18)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.ComboBox20)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.ComboBox21)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.ComboBox22)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.ComboBox19)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.ComboBox23)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.ComboBox24)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.ComboBox13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.ComboBox14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.ComboBox15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.ComboBox16)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ComboBox8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ComboBox9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ComboBox10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.ComboBox11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ComboBox12)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.PictureBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximumSize = New System.Drawing.Size(1328, 733)
        Me.Name = "Form1"
        Me.Text = "EJECTION FRACTION (EF) MEASUREMENT BY WMS 16 SEGMENTS (Cardiologists, experienc" &
    "ed physicians or sonographers - Level 3) -Version 3.0"
        Me.TopMost = True
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip6.ResumeLayout(False)
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.ContextMenuStrip4.ResumeLayout(False)
        Me.ContextMenuStrip5.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

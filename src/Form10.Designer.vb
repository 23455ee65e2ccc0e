Partial Class Form10
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form10))
        Me.DyskinesiaDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MildHypokinesiaMHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AkinesiaAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HypokinesiaHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NormalHyperkinesiaNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SevereHypokinesiaSHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AneurysmANToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CloseToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReinitializeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MidAndApical4ChambersOnlyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.All6ChambersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NumberOfOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsNHADefaultToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.All7OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.ColoredScoresToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoncoloredScoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MedicalObservationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ReinitializeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MidAndApical4ChambersOnlyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.All6ChambersToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NumberOfOptionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsNHADefaultToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.All7OptionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColoredScoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoncoloredScoresToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScoresUsedToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SimplifiedWallMotionScoresDefaultToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CardiacMagneticResonanceScoresToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MedicalObservationsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ColorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ScoresUsedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SimplifiedWallMotionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CardiacMagneticResonanceScoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DyskinesiaDToolStripMenuItem
        '
        Me.DyskinesiaDToolStripMenuItem.Name = "DyskinesiaDToolStripMenuItem"
        Me.DyskinesiaDToolStripMenuItem.Size = New System.Drawing.Size(291, 30)
        Me.DyskinesiaDToolStripMenuItem.Text = "Dyskinesia (D)"
        '
        'MildHypokinesiaMHToolStripMenuItem
        '
        Me.MildHypokinesiaMHToolStripMenuItem.Name = "MildHypokinesiaMHToolStripMenuItem"
        Me.MildHypokinesiaMHToolStripMenuItem.Size = New System.Drawing.Size(291, 30)
        Me.MildHypokinesiaMHToolStripMenuItem.Text = "Mild Hypokinesia (MH)"
        '
        'AkinesiaAToolStripMenuItem
        '
        Me.AkinesiaAToolStripMenuItem.Name = "AkinesiaAToolStripMenuItem"
        Me.AkinesiaAToolStripMenuItem.Size = New System.Drawing.Size(291, 30)
        Me.AkinesiaAToolStripMenuItem.Text = "Akinesia (A)"
        '
        'HypokinesiaHToolStripMenuItem
        '
        Me.HypokinesiaHToolStripMenuItem.Name = "HypokinesiaHToolStripMenuItem"
        Me.HypokinesiaHToolStripMenuItem.Size = New System.Drawing.Size(291, 30)
        Me.HypokinesiaHToolStripMenuItem.Text = "Hypokinesia (H)"
        '
        'NormalHyperkinesiaNToolStripMenuItem
        '
        Me.NormalHyperkinesiaNToolStripMenuItem.Name = "NormalHyperkinesiaNToolStripMenuItem"
        Me.NormalHyperkinesiaNToolStripMenuItem.Size = New System.Drawing.Size(291, 30)
        Me.NormalHyperkinesiaNToolStripMenuItem.Text = "Hyperkinesia Normal (N)"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Font = New System.Drawing.Font("Segoe UI", 14.0!)
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NormalHyperkinesiaNToolStripMenuItem, Me.HypokinesiaHToolStripMenuItem, Me.AkinesiaAToolStripMenuItem, Me.MildHypokinesiaMHToolStripMenuItem, Me.SevereHypokinesiaSHToolStripMenuItem, Me.DyskinesiaDToolStripMenuItem, Me.AneurysmANToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(292, 214)
        '
        'SevereHypokinesiaSHToolStripMenuItem
        '
        Me.SevereHypokinesiaSHToolStripMenuItem.Name = "SevereHypokinesiaSHToolStripMenuItem"
        Me.SevereHypokinesiaSHToolStripMenuItem.Size = New System.Drawing.Size(291, 30)
        Me.SevereHypokinesiaSHToolStripMenuItem.Text = "Severe Hypokinesia (SH)"
        '
        'AneurysmANToolStripMenuItem
        '
        Me.AneurysmANToolStripMenuItem.Name = "AneurysmANToolStripMenuItem"
        Me.AneurysmANToolStripMenuItem.Size = New System.Drawing.Size(291, 30)
        Me.AneurysmANToolStripMenuItem.Text = "Aneurysm (AN)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(1094, 649)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(149, 23)
        Me.Label9.TabIndex = 169
        Me.Label9.Text = "TOTAL (SA+AP):"
        '
        'TextBox51
        '
        Me.TextBox51.Enabled = False
        Me.TextBox51.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(1248, 642)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(59, 30)
        Me.TextBox51.TabIndex = 168
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(1193, 610)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 23)
        Me.Label8.TabIndex = 167
        Me.Label8.Text = "TOT:"
        '
        'TextBox50
        '
        Me.TextBox50.Enabled = False
        Me.TextBox50.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(1248, 606)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(59, 30)
        Me.TextBox50.TabIndex = 166
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(1118, 566)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 23)
        Me.Label7.TabIndex = 165
        Me.Label7.Text = "EF:"
        '
        'TextBox49
        '
        Me.TextBox49.Enabled = False
        Me.TextBox49.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(1161, 563)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(59, 30)
        Me.TextBox49.TabIndex = 164
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(697, 566)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 23)
        Me.Label6.TabIndex = 163
        Me.Label6.Text = "EF:"
        '
        'TextBox48
        '
        Me.TextBox48.Enabled = False
        Me.TextBox48.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(741, 563)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(59, 30)
        Me.TextBox48.TabIndex = 162
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(260, 570)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 23)
        Me.Label5.TabIndex = 161
        Me.Label5.Text = "EF:"
        '
        'TextBox47
        '
        Me.TextBox47.Enabled = False
        Me.TextBox47.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(310, 566)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(59, 30)
        Me.TextBox47.TabIndex = 160
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox44
        '
        Me.TextBox44.Enabled = False
        Me.TextBox44.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(871, 541)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(59, 30)
        Me.TextBox44.TabIndex = 157
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox41
        '
        Me.TextBox41.Enabled = False
        Me.TextBox41.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(440, 541)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(59, 30)
        Me.TextBox41.TabIndex = 154
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox38
        '
        Me.TextBox38.Enabled = False
        Me.TextBox38.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(4, 543)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(59, 30)
        Me.TextBox38.TabIndex = 151
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox32
        '
        Me.TextBox32.Font = New System.Drawing.Font("Arial Black", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(546, 543)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(98, 75)
        Me.TextBox32.TabIndex = 145
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(1161, 53)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 199
        Me.Button2.Text = "References"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(291, 30)
        Me.ToolStripMenuItem3.Text = "Akinesia (A)"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(291, 30)
        Me.ToolStripMenuItem2.Text = "Hypokinesia (H)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(291, 30)
        Me.ToolStripMenuItem1.Text = "Hyperkinesia Normal (N)"
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Font = New System.Drawing.Font("Segoe UI", 14.0!)
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(292, 94)
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(3, 659)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(381, 13)
        Me.Label18.TabIndex = 192
        Me.Label18.Text = "Dr Jean Martin (Cardiologist) / Paul Durand (Programmer) ©"
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox6.Checked = True
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.Location = New System.Drawing.Point(1180, 413)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(118, 27)
        Me.CheckBox6.TabIndex = 191
        Me.CheckBox6.Text = "Evaluated"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.Location = New System.Drawing.Point(741, 413)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(118, 27)
        Me.CheckBox5.TabIndex = 190
        Me.CheckBox5.Text = "Evaluated"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.CausesValidation = False
        Me.CheckBox4.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(310, 413)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(118, 27)
        Me.CheckBox4.TabIndex = 189
        Me.CheckBox4.Text = "Evaluated"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(1180, 163)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(118, 27)
        Me.CheckBox3.TabIndex = 188
        Me.CheckBox3.Text = "Evaluated"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(741, 163)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(118, 27)
        Me.CheckBox2.TabIndex = 187
        Me.CheckBox2.Tag = ""
        Me.CheckBox2.Text = "Evaluated"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(310, 163)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(118, 27)
        Me.CheckBox1.TabIndex = 186
        Me.CheckBox1.Text = "Evaluated"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TextBox56
        '
        Me.TextBox56.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(979, 114)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(339, 30)
        Me.TextBox56.TabIndex = 185
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(899, 117)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(74, 23)
        Me.Label16.TabIndex = 184
        Me.Label16.Text = "Note#3"
        '
        'TextBox54
        '
        Me.TextBox54.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.Location = New System.Drawing.Point(543, 114)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(339, 30)
        Me.TextBox54.TabIndex = 183
        '
        'TextBox55
        '
        Me.TextBox55.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox55.Location = New System.Drawing.Point(93, 114)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(349, 30)
        Me.TextBox55.TabIndex = 182
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(463, 117)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(74, 23)
        Me.Label14.TabIndex = 181
        Me.Label14.Text = "Note#2"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(14, 118)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(74, 23)
        Me.Label15.TabIndex = 180
        Me.Label15.Text = "Note#1"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1242, 53)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 179
        Me.Button1.Text = "Legend"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox53
        '
        Me.TextBox53.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.Location = New System.Drawing.Point(706, 79)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(339, 30)
        Me.TextBox53.TabIndex = 178
        '
        'TextBox52
        '
        Me.TextBox52.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(235, 78)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(349, 30)
        Me.TextBox52.TabIndex = 177
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(1183, 79)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(135, 30)
        Me.DateTimePicker2.TabIndex = 176
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(1051, 85)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(121, 23)
        Me.Label13.TabIndex = 175
        Me.Label13.Text = "BIRTH DATE:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(592, 82)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 23)
        Me.Label12.TabIndex = 174
        Me.Label12.Text = "SURNAME:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(156, 82)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(67, 23)
        Me.Label11.TabIndex = 173
        Me.Label11.Text = "NAME:"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(14, 77)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(134, 30)
        Me.DateTimePicker1.TabIndex = 172
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(10, 50)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(117, 23)
        Me.Label10.TabIndex = 171
        Me.Label10.Text = "EXAM DATE:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial Black", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(359, 38)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(650, 38)
        Me.Label17.TabIndex = 170
        Me.Label17.Tag = "CALCUL DE LA FRACTION D'ÉJECTION VENTRICULAIRE"
        Me.Label17.Text = "EJECTION FRACTION (EF) MEASUREMENT"
        '
        'CloseToolStripMenuItem1
        '
        Me.CloseToolStripMenuItem1.Name = "CloseToolStripMenuItem1"
        Me.CloseToolStripMenuItem1.Size = New System.Drawing.Size(362, 30)
        Me.CloseToolStripMenuItem1.Text = "Close"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(60, 25)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'ReinitializeToolStripMenuItem
        '
        Me.ReinitializeToolStripMenuItem.Name = "ReinitializeToolStripMenuItem"
        Me.ReinitializeToolStripMenuItem.Size = New System.Drawing.Size(103, 25)
        Me.ReinitializeToolStripMenuItem.Text = "Re-initialize"
        '
        'MidAndApical4ChambersOnlyToolStripMenuItem
        '
        Me.MidAndApical4ChambersOnlyToolStripMenuItem.Name = "MidAndApical4ChambersOnlyToolStripMenuItem"
        Me.MidAndApical4ChambersOnlyToolStripMenuItem.Size = New System.Drawing.Size(252, 25)
        Me.MidAndApical4ChambersOnlyToolStripMenuItem.Text = "Mid And Apical 4 Chambers Only"
        '
        'All6ChambersToolStripMenuItem
        '
        Me.All6ChambersToolStripMenuItem.Name = "All6ChambersToolStripMenuItem"
        Me.All6ChambersToolStripMenuItem.Size = New System.Drawing.Size(125, 25)
        Me.All6ChambersToolStripMenuItem.Text = "All 6 chambers"
        '
        'NumberOfOptionsToolStripMenuItem
        '
        Me.NumberOfOptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsNHADefaultToolStripMenuItem, Me.All7OptionsToolStripMenuItem})
        Me.NumberOfOptionsToolStripMenuItem.Name = "NumberOfOptionsToolStripMenuItem"
        Me.NumberOfOptionsToolStripMenuItem.Size = New System.Drawing.Size(160, 25)
        Me.NumberOfOptionsToolStripMenuItem.Text = "Number Of Options"
        '
        'OptionsNHADefaultToolStripMenuItem
        '
        Me.OptionsNHADefaultToolStripMenuItem.Name = "OptionsNHADefaultToolStripMenuItem"
        Me.OptionsNHADefaultToolStripMenuItem.Size = New System.Drawing.Size(342, 26)
        Me.OptionsNHADefaultToolStripMenuItem.Text = "3 Options (NHA) (Default)"
        '
        'All7OptionsToolStripMenuItem
        '
        Me.All7OptionsToolStripMenuItem.Name = "All7OptionsToolStripMenuItem"
        Me.All7OptionsToolStripMenuItem.Size = New System.Drawing.Size(342, 26)
        Me.All7OptionsToolStripMenuItem.Text = "All 7 Options (More complex analysis)"
        '
        'TextBox29
        '
        Me.TextBox29.Font = New System.Drawing.Font("Arial Black", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(114, 543)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(98, 75)
        Me.TextBox29.TabIndex = 142
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColoredScoresToolStripMenuItem1
        '
        Me.ColoredScoresToolStripMenuItem1.Name = "ColoredScoresToolStripMenuItem1"
        Me.ColoredScoresToolStripMenuItem1.Size = New System.Drawing.Size(216, 26)
        Me.ColoredScoresToolStripMenuItem1.Text = "Colored scores"
        '
        'NoncoloredScoresToolStripMenuItem
        '
        Me.NoncoloredScoresToolStripMenuItem.Name = "NoncoloredScoresToolStripMenuItem"
        Me.NoncoloredScoresToolStripMenuItem.Size = New System.Drawing.Size(216, 26)
        Me.NoncoloredScoresToolStripMenuItem.Text = "Non-colored scores"
        '
        'MedicalObservationsToolStripMenuItem
        '
        Me.MedicalObservationsToolStripMenuItem.Name = "MedicalObservationsToolStripMenuItem"
        Me.MedicalObservationsToolStripMenuItem.Size = New System.Drawing.Size(127, 25)
        Me.MedicalObservationsToolStripMenuItem.Text = "Medical Report"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(64, 25)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 14.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseToolStripMenuItem1, Me.ReinitializeToolStripMenuItem1, Me.MidAndApical4ChambersOnlyToolStripMenuItem1, Me.All6ChambersToolStripMenuItem1, Me.NumberOfOptionsToolStripMenuItem1, Me.ColorsToolStripMenuItem1, Me.ScoresUsedToolStripMenuItem1, Me.MedicalObservationsToolStripMenuItem1, Me.AboutToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(363, 274)
        '
        'ReinitializeToolStripMenuItem1
        '
        Me.ReinitializeToolStripMenuItem1.Name = "ReinitializeToolStripMenuItem1"
        Me.ReinitializeToolStripMenuItem1.Size = New System.Drawing.Size(362, 30)
        Me.ReinitializeToolStripMenuItem1.Text = "Re-initialize"
        '
        'MidAndApical4ChambersOnlyToolStripMenuItem1
        '
        Me.MidAndApical4ChambersOnlyToolStripMenuItem1.Name = "MidAndApical4ChambersOnlyToolStripMenuItem1"
        Me.MidAndApical4ChambersOnlyToolStripMenuItem1.Size = New System.Drawing.Size(362, 30)
        Me.MidAndApical4ChambersOnlyToolStripMenuItem1.Text = "Mid And Apical 4 Chambers Only"
        '
        'All6ChambersToolStripMenuItem1
        '
        Me.All6ChambersToolStripMenuItem1.Name = "All6ChambersToolStripMenuItem1"
        Me.All6ChambersToolStripMenuItem1.Size = New System.Drawing.Size(362, 30)
        Me.All6ChambersToolStripMenuItem1.Text = "All 6 chambers"
        '
        'NumberOfOptionsToolStripMenuItem1
        '
        Me.NumberOfOptionsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsNHADefaultToolStripMenuItem1, Me.All7OptionsToolStripMenuItem1})
        Me.NumberOfOptionsToolStripMenuItem1.Name = "NumberOfOptionsToolStripMenuItem1"
        Me.NumberOfOptionsToolStripMenuItem1.Size = New System.Drawing.Size(362, 30)
        Me.NumberOfOptionsToolStripMenuItem1.Text = "Number Of Options"
        '
        'OptionsNHADefaultToolStripMenuItem1
        '
        Me.OptionsNHADefaultToolStripMenuItem1.Name = "OptionsNHADefaultToolStripMenuItem1"
        Me.OptionsNHADefaultToolStripMenuItem1.Size = New System.Drawing.Size(401, 30)
        Me.OptionsNHADefaultToolStripMenuItem1.Text = "3 Options (NHA) (Default)"
        '
        'All7OptionsToolStripMenuItem1
        '
        Me.All7OptionsToolStripMenuItem1.Name = "All7OptionsToolStripMenuItem1"
        Me.All7OptionsToolStripMenuItem1.Size = New System.Drawing.Size(401, 30)
        Me.All7OptionsToolStripMenuItem1.Text = "All 7 Options (More complex analysis)"
        '
        'ColorsToolStripMenuItem1
        '
        Me.ColorsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColoredScoresToolStripMenuItem, Me.NoncoloredScoresToolStripMenuItem1})
        Me.ColorsToolStripMenuItem1.Name = "ColorsToolStripMenuItem1"
        Me.ColorsToolStripMenuItem1.Size = New System.Drawing.Size(362, 30)
        Me.ColorsToolStripMenuItem1.Text = "Colors"
        '
        'ColoredScoresToolStripMenuItem
        '
        Me.ColoredScoresToolStripMenuItem.Name = "ColoredScoresToolStripMenuItem"
        Me.ColoredScoresToolStripMenuItem.Size = New System.Drawing.Size(250, 30)
        Me.ColoredScoresToolStripMenuItem.Text = "Colored scores"
        '
        'NoncoloredScoresToolStripMenuItem1
        '
        Me.NoncoloredScoresToolStripMenuItem1.Name = "NoncoloredScoresToolStripMenuItem1"
        Me.NoncoloredScoresToolStripMenuItem1.Size = New System.Drawing.Size(250, 30)
        Me.NoncoloredScoresToolStripMenuItem1.Text = "Non-colored scores"
        '
        'ScoresUsedToolStripMenuItem1
        '
        Me.ScoresUsedToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SimplifiedWallMotionScoresDefaultToolStripMenuItem, Me.CardiacMagneticResonanceScoresToolStripMenuItem1})
        Me.ScoresUsedToolStripMenuItem1.Name = "ScoresUsedToolStripMenuItem1"
        Me.ScoresUsedToolStripMenuItem1.Size = New System.Drawing.Size(362, 30)
        Me.ScoresUsedToolStripMenuItem1.Text = "Scores Used"
        '
        'SimplifiedWallMotionScoresDefaultToolStripMenuItem
        '
        Me.SimplifiedWallMotionScoresDefaultToolStripMenuItem.Name = "SimplifiedWallMotionScoresDefaultToolStripMenuItem"
        Me.SimplifiedWallMotionScoresDefaultToolStripMenuItem.Size = New System.Drawing.Size(419, 30)
        Me.SimplifiedWallMotionScoresDefaultToolStripMenuItem.Text = "Simplified  Wall Motion Scores (Default)"
        '
        'CardiacMagneticResonanceScoresToolStripMenuItem1
        '
        Me.CardiacMagneticResonanceScoresToolStripMenuItem1.Name = "CardiacMagneticResonanceScoresToolStripMenuItem1"
        Me.CardiacMagneticResonanceScoresToolStripMenuItem1.Size = New System.Drawing.Size(419, 30)
        Me.CardiacMagneticResonanceScoresToolStripMenuItem1.Text = "Cardiac Magnetic Resonance Scores"
        '
        'MedicalObservationsToolStripMenuItem1
        '
        Me.MedicalObservationsToolStripMenuItem1.Name = "MedicalObservationsToolStripMenuItem1"
        Me.MedicalObservationsToolStripMenuItem1.Size = New System.Drawing.Size(362, 30)
        Me.MedicalObservationsToolStripMenuItem1.Text = "Medical Report"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(362, 30)
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(1192, 362)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 23)
        Me.Label4.TabIndex = 141
        Me.Label4.Text = "TOT:"
        '
        'ColorsToolStripMenuItem
        '
        Me.ColorsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColoredScoresToolStripMenuItem1, Me.NoncoloredScoresToolStripMenuItem})
        Me.ColorsToolStripMenuItem.Name = "ColorsToolStripMenuItem"
        Me.ColorsToolStripMenuItem.Size = New System.Drawing.Size(67, 25)
        Me.ColorsToolStripMenuItem.Text = "Colors"
        '
        'TextBox28
        '
        Me.TextBox28.Enabled = False
        Me.TextBox28.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(1248, 359)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(58, 30)
        Me.TextBox28.TabIndex = 140
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(1119, 320)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 23)
        Me.Label3.TabIndex = 139
        Me.Label3.Text = "EF:"
        '
        'TextBox27
        '
        Me.TextBox27.Enabled = False
        Me.TextBox27.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(1161, 318)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(58, 30)
        Me.TextBox27.TabIndex = 138
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(260, 329)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 23)
        Me.Label2.TabIndex = 137
        Me.Label2.Text = "EF:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(697, 325)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 23)
        Me.Label1.TabIndex = 136
        Me.Label1.Text = "EF:"
        '
        'TextBox26
        '
        Me.TextBox26.Enabled = False
        Me.TextBox26.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(742, 322)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(58, 30)
        Me.TextBox26.TabIndex = 135
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox25
        '
        Me.TextBox25.Enabled = False
        Me.TextBox25.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(311, 322)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(58, 30)
        Me.TextBox25.TabIndex = 134
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox21
        '
        Me.TextBox21.Enabled = False
        Me.TextBox21.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(875, 297)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(58, 30)
        Me.TextBox21.TabIndex = 130
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox17
        '
        Me.TextBox17.Enabled = False
        Me.TextBox17.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(442, 297)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(58, 30)
        Me.TextBox17.TabIndex = 126
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13
        '
        Me.TextBox13.Enabled = False
        Me.TextBox13.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(6, 297)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(58, 30)
        Me.TextBox13.TabIndex = 122
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Arial Black", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(973, 297)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(97, 75)
        Me.TextBox9.TabIndex = 118
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Arial Black", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(542, 297)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(97, 75)
        Me.TextBox5.TabIndex = 114
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Arial Black", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(111, 297)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(97, 75)
        Me.TextBox1.TabIndex = 110
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.InitialImage = CType(resources.GetObject("PictureBox8.InitialImage"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(936, 532)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(170, 108)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 109
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.InitialImage = CType(resources.GetObject("PictureBox7.InitialImage"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(505, 532)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(181, 108)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 108
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.InitialImage = CType(resources.GetObject("PictureBox6.InitialImage"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(74, 532)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(180, 108)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 107
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(3, 397)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(1315, 128)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 106
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(939, 287)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(168, 102)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 105
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(506, 287)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(181, 102)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 104
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(75, 287)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(180, 102)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 103
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 153)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1315, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 102
        Me.PictureBox1.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseToolStripMenuItem, Me.ReinitializeToolStripMenuItem, Me.MidAndApical4ChambersOnlyToolStripMenuItem, Me.All6ChambersToolStripMenuItem, Me.NumberOfOptionsToolStripMenuItem, Me.ColorsToolStripMenuItem, Me.ScoresUsedToolStripMenuItem, Me.MedicalObservationsToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1323, 29)
        Me.MenuStrip1.TabIndex = 101
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ScoresUsedToolStripMenuItem
        '
        Me.ScoresUsedToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SimplifiedWallMotionToolStripMenuItem, Me.CardiacMagneticResonanceScoresToolStripMenuItem})
        Me.ScoresUsedToolStripMenuItem.Name = "ScoresUsedToolStripMenuItem"
        Me.ScoresUsedToolStripMenuItem.Size = New System.Drawing.Size(107, 25)
        Me.ScoresUsedToolStripMenuItem.Text = "Scores Used"
        '
        'SimplifiedWallMotionToolStripMenuItem
        '
        Me.SimplifiedWallMotionToolStripMenuItem.Name = "SimplifiedWallMotionToolStripMenuItem"
        Me.SimplifiedWallMotionToolStripMenuItem.Size = New System.Drawing.Size(356, 26)
        Me.SimplifiedWallMotionToolStripMenuItem.Text = "Simplified  Wall Motion Scores (Default)"
        '
        'CardiacMagneticResonanceScoresToolStripMenuItem
        '
        Me.CardiacMagneticResonanceScoresToolStripMenuItem.Name = "CardiacMagneticResonanceScoresToolStripMenuItem"
        Me.CardiacMagneticResonanceScoresToolStripMenuItem.Size = New System.Drawing.Size(356, 26)
        Me.CardiacMagneticResonanceScoresToolStripMenuItem.Text = "Cardiac Magnetic Resonance Scores"
        '
        'TextBox35
        '
        Me.TextBox35.Font = New System.Drawing.Font("Arial Black", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(973, 543)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(98, 75)
        Me.TextBox35.TabIndex = 200
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Form10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1323, 678)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox51)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox50)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox49)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.TextBox56)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TextBox54)
        Me.Controls.Add(Me.TextBox55)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox53)
        Me.Controls.Add(Me.TextBox52)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "Form10"
        Me.Text = "EJECTION FRACTION (EF) MEASUREMENT 6 SEGMENTS (Non-cardiologists - Level 1 - Te" &
    "chnology training) -Version 3.0"
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

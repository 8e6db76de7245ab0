Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Variabili e Dichiarazioni Private "

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))

        '
        'Button29
        '
        Button29.Location = New System.Drawing.Point(184, 368)
        Button29.Name = "Button29"
        Button29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Button29.Size = New System.Drawing.Size(48, 40)
        Button29.TabIndex = 0
        ToolTip1.SetToolTip(Me.Button29, "Definisci Serra solare")
        '
        'Button23
        '
        Button23.Cursor = System.Windows.Forms.Cursors.Hand
        Button23.ForeColor = System.Drawing.Color.Black
        Button23.Image = CType(resources.GetObject("Button23.Image"), System.Drawing.Image)
        Button23.Location = New System.Drawing.Point(640, 288)
        Button23.Name = "Button23"
        Button23.Size = New System.Drawing.Size(32, 32)
        Button23.TabIndex = 1
        ToolTip1.SetToolTip(Me.Button23, "Elimina componente selezionato")
        '
        'Button26
        '
        Button26.Cursor = System.Windows.Forms.Cursors.Hand
        Button26.ForeColor = System.Drawing.Color.Black
        Button26.Image = CType(resources.GetObject("Button26.Image"), System.Drawing.Image)
        Button26.Location = New System.Drawing.Point(672, 288)
        Button26.Name = "Button26"
        Button26.Size = New System.Drawing.Size(32, 32)
        Button26.TabIndex = 0
        ToolTip1.SetToolTip(Me.Button26, "Aggiungi/Modifica componente")
        '
        'AxMSFlexGrid1
        '
        AxMSFlexGrid1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        AxMSFlexGrid1.ContainingControl = Me
        AxMSFlexGrid1.ImeMode = System.Windows.Forms.ImeMode.On
        AxMSFlexGrid1.Location = New System.Drawing.Point(16, 80)
        AxMSFlexGrid1.Name = "AxMSFlexGrid1"
        AxMSFlexGrid1.OcxState = CType(resources.GetObject("AxMSFlexGrid1.OcxState"), System.Windows.Forms.AxHost.State)
        AxMSFlexGrid1.Rows = 100
        AxMSFlexGrid1.Cols = 45
        AxMSFlexGrid1.Size = New System.Drawing.Size(696, 192)
        AxMSFlexGrid1.TabIndex = 128
        AxMSFlexGrid1.TabStop = False
        '
        'Button171
        '
        Button171.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Button171.Cursor = System.Windows.Forms.Cursors.Hand
        Button171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button171.Image = CType(resources.GetObject("Button171.Image"), System.Drawing.Image)
        Button171.Location = New System.Drawing.Point(16, 448)
        Button171.Name = "Button171"
        Button171.Size = New System.Drawing.Size(72, 32)
        Button171.TabIndex = 4
        ToolTip1.SetToolTip(Me.Button171, "Involucro Opaco")
        '
        'Label577
        '
        Label577.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label577.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label577.ForeColor = System.Drawing.SystemColors.ControlDark
        Label577.Location = New System.Drawing.Point(24, 8)
        Label577.Name = "Label577"
        Label577.Size = New System.Drawing.Size(696, 40)
        Label577.TabIndex = 39
        Label577.Text = "Involucro Trasparente"
        Label577.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button27
        '
        Button27.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Button27.Cursor = System.Windows.Forms.Cursors.Hand
        Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button27.ForeColor = System.Drawing.SystemColors.ControlText
        Button27.Image = CType(resources.GetObject("Button27.Image"), System.Drawing.Image)
        Button27.Location = New System.Drawing.Point(640, 448)
        Button27.Name = "Button27"
        Button27.Size = New System.Drawing.Size(72, 32)
        Button27.TabIndex = 3
        ToolTip1.SetToolTip(Me.Button27, "Calcola Fabbisogno Energetico - Salva")
        '
        'Panel45
        '
        Panel45.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Panel45.Location = New System.Drawing.Point(648, 456)
        Panel45.Name = "Panel45"
        Panel45.Size = New System.Drawing.Size(72, 32)
        Panel45.TabIndex = 84
        '
        'GroupBox24
        '
        GroupBox24.Controls.Add(Me.CheckBox1)
        GroupBox24.Location = New System.Drawing.Point(16, 304)
        GroupBox24.Name = "GroupBox24"
        GroupBox24.Size = New System.Drawing.Size(256, 128)
        GroupBox24.TabIndex = 2
        GroupBox24.TabStop = False
        GroupBox24.Text = "Serra solare"
        '
        'CheckBox1
        '
        CheckBox1.Location = New System.Drawing.Point(16, 32)
        CheckBox1.Name = "CheckBox1"
        CheckBox1.Size = New System.Drawing.Size(24, 24)
        CheckBox1.TabIndex = 134
        '
        'Panel16
        '
        Panel16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Panel16.AutoScroll = True
        Panel16.BackColor = System.Drawing.SystemColors.Control
        Panel16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel16.Controls.Add(Me.GroupBox64)
        Panel16.Controls.Add(Me.GroupBox55)
        Panel16.Controls.Add(Me.GroupBox40)
        Panel16.Controls.Add(Me.GroupBox35)
        Panel16.Controls.Add(Me.ComboBox44)
        Panel16.Controls.Add(Me.ComboBox26)
        Panel16.Controls.Add(Me.ComboBox14)
        Panel16.Controls.Add(Me.Label9)
        Panel16.Controls.Add(Me.ComboBox11)
        Panel16.Controls.Add(Me.Label8)
        Panel16.Controls.Add(Me.Button160)
        Panel16.Controls.Add(Me.Label95)
        Panel16.Controls.Add(Me.Button15)
        Panel16.Controls.Add(Me.Panel46)
        Panel16.Location = New System.Drawing.Point(8, 8)
        Panel16.Name = "Panel16"
        Panel16.Size = New System.Drawing.Size(728, 496)
        Panel16.TabIndex = 2
        Panel16.TabStop = True
        Panel16.Visible = False
        '
        'GroupBox64
        '
        GroupBox64.Controls.Add(Me.Label835)
        GroupBox64.Controls.Add(Me.Label836)
        GroupBox64.Controls.Add(Me.TextBox188)
        GroupBox64.Controls.Add(Me.Label837)
        GroupBox64.Controls.Add(Me.Label832)
        GroupBox64.Controls.Add(Me.Label833)
        GroupBox64.Controls.Add(Me.TextBox187)
        GroupBox64.Controls.Add(Me.Label834)
        GroupBox64.Controls.Add(Me.Label829)
        GroupBox64.Controls.Add(Me.Label830)
        GroupBox64.Controls.Add(Me.TextBox185)
        GroupBox64.Controls.Add(Me.Label831)
        GroupBox64.Controls.Add(Me.Label823)
        GroupBox64.Controls.Add(Me.Label828)
        GroupBox64.Controls.Add(Me.TextBox184)
        GroupBox64.Controls.Add(Me.Label827)
        GroupBox64.Controls.Add(Me.PictureBox135)
        GroupBox64.Controls.Add(Me.Button189)
        GroupBox64.Controls.Add(Me.Label826)
        GroupBox64.Controls.Add(Me.PictureBox133)
        GroupBox64.Controls.Add(Me.Label816)
        GroupBox64.Controls.Add(Me.NumericUpDown47)
        GroupBox64.Controls.Add(Me.Label818)
        GroupBox64.Controls.Add(Me.Label819)
        GroupBox64.Controls.Add(Me.NumericUpDown48)
        GroupBox64.Controls.Add(Me.Label820)
        GroupBox64.Controls.Add(Me.PictureBox134)
        GroupBox64.Controls.Add(Me.Label821)
        GroupBox64.Controls.Add(Me.Label814)
        GroupBox64.Controls.Add(Me.NumericUpDown46)
        GroupBox64.Controls.Add(Me.Label810)
        GroupBox64.Controls.Add(Me.Label811)
        GroupBox64.Controls.Add(Me.NumericUpDown45)
        GroupBox64.Controls.Add(Me.Label812)
        GroupBox64.Controls.Add(Me.PictureBox131)
        GroupBox64.Controls.Add(Me.PictureBox132)
        GroupBox64.Controls.Add(Me.Label813)
        GroupBox64.Controls.Add(Me.ComboBox51)
        GroupBox64.Controls.Add(Me.Label250)
        GroupBox64.Controls.Add(Me.Label817)
        GroupBox64.Controls.Add(Me.Label815)
        GroupBox64.Controls.Add(Me.TextBox171)
        GroupBox64.Controls.Add(Me.Label780)
        GroupBox64.Controls.Add(Me.Label784)
        GroupBox64.Controls.Add(Me.Panel166)
        GroupBox64.Controls.Add(Me.Label783)
        GroupBox64.Location = New System.Drawing.Point(360, 208)
        GroupBox64.Name = "GroupBox64"
        GroupBox64.Size = New System.Drawing.Size(352, 232)
        GroupBox64.TabIndex = 92
        GroupBox64.TabStop = False
        GroupBox64.Text = "ACS"
        '
        'Label835
        '
        Label835.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label835.ForeColor = System.Drawing.Color.DimGray
        Label835.Location = New System.Drawing.Point(320, 160)
        Label835.Name = "Label835"
        Label835.Size = New System.Drawing.Size(8, 24)
        Label835.TabIndex = 138
        Label835.Text = "2"
        '
        'Label836
        '
        Label836.ForeColor = System.Drawing.Color.DimGray
        Label836.Location = New System.Drawing.Point(304, 160)
        Label836.Name = "Label836"
        Label836.Size = New System.Drawing.Size(16, 24)
        Label836.TabIndex = 137
        Label836.Text = "m"
        Label836.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox188
        '
        TextBox188.Location = New System.Drawing.Point(248, 160)
        TextBox188.Name = "TextBox188"
        TextBox188.Size = New System.Drawing.Size(56, 20)
        TextBox188.TabIndex = 136
        TextBox188.Text = "0"
        TextBox188.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label837
        '
        Label837.Location = New System.Drawing.Point(200, 160)
        Label837.Name = "Label837"
        Label837.Size = New System.Drawing.Size(64, 24)
        Label837.TabIndex = 135
        Label837.Text = "Sup. tot."
        Label837.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label832
        '
        Label832.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label832.ForeColor = System.Drawing.Color.DimGray
        Label832.Location = New System.Drawing.Point(320, 128)
        Label832.Name = "Label832"
        Label832.Size = New System.Drawing.Size(8, 24)
        Label832.TabIndex = 134
        Label832.Text = "2"
        '
        'Label833
        '
        Label833.ForeColor = System.Drawing.Color.DimGray
        Label833.Location = New System.Drawing.Point(304, 128)
        Label833.Name = "Label833"
        Label833.Size = New System.Drawing.Size(16, 24)
        Label833.TabIndex = 133
        Label833.Text = "m"
        Label833.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox187
        '
        TextBox187.Location = New System.Drawing.Point(248, 128)
        TextBox187.Name = "TextBox187"
        TextBox187.Size = New System.Drawing.Size(56, 20)
        TextBox187.TabIndex = 132
        TextBox187.Text = "0"
        TextBox187.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label834
        '
        Label834.Location = New System.Drawing.Point(200, 128)
        Label834.Name = "Label834"
        Label834.Size = New System.Drawing.Size(64, 24)
        Label834.TabIndex = 131
        Label834.Text = "Sup. tot."
        Label834.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label829
        '
        Label829.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label829.ForeColor = System.Drawing.Color.DimGray
        Label829.Location = New System.Drawing.Point(320, 96)
        Label829.Name = "Label829"
        Label829.Size = New System.Drawing.Size(8, 24)
        Label829.TabIndex = 130
        Label829.Text = "2"
        '
        'Label830
        '
        Label830.ForeColor = System.Drawing.Color.DimGray
        Label830.Location = New System.Drawing.Point(304, 96)
        Label830.Name = "Label830"
        Label830.Size = New System.Drawing.Size(16, 24)
        Label830.TabIndex = 129
        Label830.Text = "m"
        Label830.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox185
        '
        TextBox185.Location = New System.Drawing.Point(248, 96)
        TextBox185.Name = "TextBox185"
        TextBox185.Size = New System.Drawing.Size(56, 20)
        TextBox185.TabIndex = 128
        TextBox185.Text = "0"
        TextBox185.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label831
        '
        Label831.Location = New System.Drawing.Point(200, 96)
        Label831.Name = "Label831"
        Label831.Size = New System.Drawing.Size(64, 24)
        Label831.TabIndex = 127
        Label831.Text = "Sup. tot."
        Label831.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label823
        '
        Label823.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label823.ForeColor = System.Drawing.Color.DimGray
        Label823.Location = New System.Drawing.Point(320, 64)
        Label823.Name = "Label823"
        Label823.Size = New System.Drawing.Size(8, 24)
        Label823.TabIndex = 126
        Label823.Text = "2"
        '
        'Label828
        '
        Label828.ForeColor = System.Drawing.Color.DimGray
        Label828.Location = New System.Drawing.Point(304, 64)
        Label828.Name = "Label828"
        Label828.Size = New System.Drawing.Size(16, 24)
        Label828.TabIndex = 125
        Label828.Text = "m"
        Label828.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox184
        '
        TextBox184.Location = New System.Drawing.Point(248, 64)
        TextBox184.Name = "TextBox184"
        TextBox184.Size = New System.Drawing.Size(56, 20)
        TextBox184.TabIndex = 124
        TextBox184.Text = "0"
        TextBox184.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label827
        '
        Label827.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label827.Location = New System.Drawing.Point(16, 40)
        Label827.Name = "Label827"
        Label827.Size = New System.Drawing.Size(152, 24)
        Label827.TabIndex = 123
        Label827.Text = "Descrizione appartamenti:"
        Label827.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox135
        '
        PictureBox135.BackColor = System.Drawing.SystemColors.Control
        PictureBox135.Image = CType(resources.GetObject("PictureBox135.Image"), System.Drawing.Image)
        PictureBox135.Location = New System.Drawing.Point(320, 200)
        PictureBox135.Name = "PictureBox135"
        PictureBox135.Size = New System.Drawing.Size(16, 16)
        PictureBox135.TabIndex = 97
        PictureBox135.TabStop = False
        ToolTip1.SetToolTip(Me.PictureBox135, "Premendo il pulsante verrà calcolato il fabbisogno specifico di ACS di default")
        '
        'Button189
        '
        Button189.Cursor = System.Windows.Forms.Cursors.Hand
        Button189.Image = CType(resources.GetObject("Button189.Image"), System.Drawing.Image)
        Button189.Location = New System.Drawing.Point(272, 200)
        Button189.Name = "Button189"
        Button189.Size = New System.Drawing.Size(32, 20)
        Button189.TabIndex = 96
        ToolTip1.SetToolTip(Me.Button189, "Calcola ricambi d'aria")
        '
        'Label826
        '
        Label826.Location = New System.Drawing.Point(200, 64)
        Label826.Name = "Label826"
        Label826.Size = New System.Drawing.Size(64, 24)
        Label826.TabIndex = 122
        Label826.Text = "Sup. tot."
        Label826.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox133
        '
        PictureBox133.BackColor = System.Drawing.SystemColors.Control
        PictureBox133.Image = CType(resources.GetObject("PictureBox133.Image"), System.Drawing.Image)
        PictureBox133.Location = New System.Drawing.Point(328, 128)
        PictureBox133.Name = "PictureBox133"
        PictureBox133.Size = New System.Drawing.Size(16, 16)
        PictureBox133.TabIndex = 120
        PictureBox133.TabStop = False
        ToolTip1.SetToolTip(Me.PictureBox133, "Superficie utile compresa tra 120 e 200 m2")
        '
        'Label816
        '
        Label816.Enabled = False
        Label816.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label816.ForeColor = System.Drawing.Color.Black
        Label816.Location = New System.Drawing.Point(128, 128)
        Label816.Name = "Label816"
        Label816.Size = New System.Drawing.Size(8, 24)
        Label816.TabIndex = 117
        Label816.Text = "2"
        '
        'NumericUpDown47
        '
        NumericUpDown47.Enabled = False
        NumericUpDown47.Location = New System.Drawing.Point(136, 128)
        NumericUpDown47.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        NumericUpDown47.Name = "NumericUpDown47"
        NumericUpDown47.Size = New System.Drawing.Size(56, 20)
        NumericUpDown47.TabIndex = 115
        NumericUpDown47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label818
        '
        Label818.Enabled = False
        Label818.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label818.ForeColor = System.Drawing.Color.Black
        Label818.Location = New System.Drawing.Point(80, 176)
        Label818.Name = "Label818"
        Label818.Size = New System.Drawing.Size(8, 8)
        Label818.TabIndex = 114
        Label818.Text = "U"
        '
        'Label819
        '
        Label819.Enabled = False
        Label819.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label819.ForeColor = System.Drawing.Color.Black
        Label819.Location = New System.Drawing.Point(128, 160)
        Label819.Name = "Label819"
        Label819.Size = New System.Drawing.Size(8, 24)
        Label819.TabIndex = 113
        Label819.Text = "2"
        '
        'NumericUpDown48
        '
        NumericUpDown48.Enabled = False
        NumericUpDown48.Location = New System.Drawing.Point(136, 160)
        NumericUpDown48.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        NumericUpDown48.Name = "NumericUpDown48"
        NumericUpDown48.Size = New System.Drawing.Size(56, 20)
        NumericUpDown48.TabIndex = 111
        NumericUpDown48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label820
        '
        Label820.Enabled = False
        Label820.Location = New System.Drawing.Point(16, 160)
        Label820.Name = "Label820"
        Label820.Size = New System.Drawing.Size(176, 24)
        Label820.TabIndex = 112
        Label820.Text = "n° app. con S  > 200 m"
        Label820.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox134
        '
        PictureBox134.BackColor = System.Drawing.SystemColors.Control
        PictureBox134.Image = CType(resources.GetObject("PictureBox134.Image"), System.Drawing.Image)
        PictureBox134.Location = New System.Drawing.Point(328, 160)
        PictureBox134.Name = "PictureBox134"
        PictureBox134.Size = New System.Drawing.Size(16, 16)
        PictureBox134.TabIndex = 119
        PictureBox134.TabStop = False
        ToolTip1.SetToolTip(Me.PictureBox134, "Superficie utile maggiore di 200 m2")
        '
        'Label821
        '
        Label821.Enabled = False
        Label821.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label821.ForeColor = System.Drawing.Color.Black
        Label821.Location = New System.Drawing.Point(80, 144)
        Label821.Name = "Label821"
        Label821.Size = New System.Drawing.Size(8, 8)
        Label821.TabIndex = 118
        Label821.Text = "U"
        '
        'Label814
        '
        Label814.Enabled = False
        Label814.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label814.ForeColor = System.Drawing.Color.Black
        Label814.Location = New System.Drawing.Point(122, 64)
        Label814.Name = "Label814"
        Label814.Size = New System.Drawing.Size(8, 24)
        Label814.TabIndex = 105
        Label814.Text = "2"
        '
        'NumericUpDown46
        '
        NumericUpDown46.Enabled = False
        NumericUpDown46.Location = New System.Drawing.Point(136, 64)
        NumericUpDown46.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        NumericUpDown46.Name = "NumericUpDown46"
        NumericUpDown46.Size = New System.Drawing.Size(56, 20)
        NumericUpDown46.TabIndex = 103
        NumericUpDown46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label810
        '
        Label810.Enabled = False
        Label810.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label810.ForeColor = System.Drawing.Color.Black
        Label810.Location = New System.Drawing.Point(80, 112)
        Label810.Name = "Label810"
        Label810.Size = New System.Drawing.Size(8, 8)
        Label810.TabIndex = 102
        Label810.Text = "U"
        '
        'Label811
        '
        Label811.Enabled = False
        Label811.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label811.ForeColor = System.Drawing.Color.Black
        Label811.Location = New System.Drawing.Point(128, 96)
        Label811.Name = "Label811"
        Label811.Size = New System.Drawing.Size(8, 24)
        Label811.TabIndex = 101
        Label811.Text = "2"
        '
        'NumericUpDown45
        '
        NumericUpDown45.Enabled = False
        NumericUpDown45.Location = New System.Drawing.Point(136, 96)
        NumericUpDown45.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        NumericUpDown45.Name = "NumericUpDown45"
        NumericUpDown45.Size = New System.Drawing.Size(56, 20)
        NumericUpDown45.TabIndex = 99
        NumericUpDown45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label812
        '
        Label812.Enabled = False
        Label812.Location = New System.Drawing.Point(16, 96)
        Label812.Name = "Label812"
        Label812.Size = New System.Drawing.Size(176, 24)
        Label812.TabIndex = 100
        Label812.Text = "n° app. con S  < 120 m"
        Label812.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox131
        '
        PictureBox131.BackColor = System.Drawing.SystemColors.Control
        PictureBox131.Image = CType(resources.GetObject("PictureBox131.Image"), System.Drawing.Image)
        PictureBox131.Location = New System.Drawing.Point(328, 64)
        PictureBox131.Name = "PictureBox131"
        PictureBox131.Size = New System.Drawing.Size(16, 16)
        PictureBox131.TabIndex = 110
        PictureBox131.TabStop = False
        ToolTip1.SetToolTip(Me.PictureBox131, "Superficie utile minore di 50 m2")
        '
        'PictureBox132
        '
        PictureBox132.BackColor = System.Drawing.SystemColors.Control
        PictureBox132.Image = CType(resources.GetObject("PictureBox132.Image"), System.Drawing.Image)
        PictureBox132.Location = New System.Drawing.Point(328, 96)
        PictureBox132.Name = "PictureBox132"
        PictureBox132.Size = New System.Drawing.Size(16, 16)
        PictureBox132.TabIndex = 108
        PictureBox132.TabStop = False
        ToolTip1.SetToolTip(Me.PictureBox132, "Superficie utile compresa tra 50 e 120 m2")
        '
        'Label813
        '
        Label813.Enabled = False
        Label813.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label813.ForeColor = System.Drawing.Color.Black
        Label813.Location = New System.Drawing.Point(80, 80)
        Label813.Name = "Label813"
        Label813.Size = New System.Drawing.Size(8, 8)
        Label813.TabIndex = 106
        Label813.Text = "U"
        '
        'ComboBox51
        '
        ComboBox51.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox51.Enabled = False
        ComboBox51.Items.AddRange(New Object() {"1", "2", "3 o più"})
        ComboBox51.Location = New System.Drawing.Point(248, 16)
        ComboBox51.Name = "ComboBox51"
        ComboBox51.Size = New System.Drawing.Size(72, 21)
        ComboBox51.TabIndex = 1
        '
        'Label250
        '
        Label250.Enabled = False
        Label250.Location = New System.Drawing.Point(16, 16)
        Label250.Name = "Label250"
        Label250.Size = New System.Drawing.Size(152, 24)
        Label250.TabIndex = 90
        Label250.Text = "Numero di servizi"
        Label250.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label817
        '
        Label817.Enabled = False
        Label817.Location = New System.Drawing.Point(16, 128)
        Label817.Name = "Label817"
        Label817.Size = New System.Drawing.Size(176, 24)
        Label817.TabIndex = 116
        Label817.Text = "n° app. con S  < 200 m"
        Label817.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label815
        '
        Label815.Enabled = False
        Label815.Location = New System.Drawing.Point(16, 64)
        Label815.Name = "Label815"
        Label815.Size = New System.Drawing.Size(176, 24)
        Label815.TabIndex = 104
        Label815.Text = "n° app. con S  < 50 m"
        Label815.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox171
        '
        TextBox171.Location = New System.Drawing.Point(136, 200)
        TextBox171.Name = "TextBox171"
        TextBox171.Size = New System.Drawing.Size(56, 20)
        TextBox171.TabIndex = 79
        TextBox171.Text = ""
        TextBox171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label780
        '
        Label780.Location = New System.Drawing.Point(16, 200)
        Label780.Name = "Label780"
        Label780.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label780.Size = New System.Drawing.Size(144, 24)
        Label780.TabIndex = 78
        Label780.Text = "Fabbisogno specifico"
        Label780.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label784
        '
        Label784.ForeColor = System.Drawing.Color.DimGray
        Label784.Location = New System.Drawing.Point(200, 200)
        Label784.Name = "Label784"
        Label784.Size = New System.Drawing.Size(56, 24)
        Label784.TabIndex = 97
        Label784.Text = "Wh/g"
        Label784.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label784.Visible = False
        '
        'Panel166
        '
        Panel166.Controls.Add(Me.GroupBox79)
        Panel166.Location = New System.Drawing.Point(8, 176)
        Panel166.Name = "Panel166"
        Panel166.Size = New System.Drawing.Size(336, 16)
        Panel166.TabIndex = 94
        '
        'GroupBox79
        '
        GroupBox79.Location = New System.Drawing.Point(-8, 8)
        GroupBox79.Name = "GroupBox79"
        GroupBox79.Size = New System.Drawing.Size(360, 32)
        GroupBox79.TabIndex = 93
        GroupBox79.TabStop = False
        '
        'Label783
        '
        Label783.ForeColor = System.Drawing.Color.DimGray
        Label783.Location = New System.Drawing.Point(200, 200)
        Label783.Name = "Label783"
        Label783.Size = New System.Drawing.Size(72, 24)
        Label783.TabIndex = 96
        Label783.Text = "Wh/pers g"
        Label783.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label783.Visible = False
        '
        'GroupBox55
        '
        GroupBox55.Controls.Add(Me.PictureBox137)
        GroupBox55.Controls.Add(Me.PictureBox136)
        GroupBox55.Controls.Add(Me.PictureBox128)
        GroupBox55.Controls.Add(Me.Button185)
        GroupBox55.Controls.Add(Me.Label782)
        GroupBox55.Controls.Add(Me.Label781)
        GroupBox55.Controls.Add(Me.TextBox172)
        GroupBox55.Controls.Add(Me.Label779)
        GroupBox55.Controls.Add(Me.NumericUpDown9)
        GroupBox55.Controls.Add(Me.Label796)
        GroupBox55.Controls.Add(Me.Label797)
        GroupBox55.Controls.Add(Me.NumericUpDown10)
        GroupBox55.Controls.Add(Me.Label793)
        GroupBox55.Controls.Add(Me.Label792)
        GroupBox55.Controls.Add(Me.Label798)
        GroupBox55.Controls.Add(Me.Label790)
        GroupBox55.Controls.Add(Me.GroupBox80)
        GroupBox55.Location = New System.Drawing.Point(16, 272)
        GroupBox55.Name = "GroupBox55"
        GroupBox55.Size = New System.Drawing.Size(336, 168)
        GroupBox55.TabIndex = 91
        GroupBox55.TabStop = False
        GroupBox55.Text = "Apporti interni"
        '
        'PictureBox137
        '
        PictureBox137.BackColor = System.Drawing.SystemColors.Control
        PictureBox137.Image = CType(resources.GetObject("PictureBox137.Image"), System.Drawing.Image)
        PictureBox137.Location = New System.Drawing.Point(304, 96)
        PictureBox137.Name = "PictureBox137"
        PictureBox137.Size = New System.Drawing.Size(16, 16)
        PictureBox137.TabIndex = 121
        PictureBox137.TabStop = False
        ToolTip1.SetToolTip(Me.PictureBox137, "Superficie lorda minore di 200 m2")
        '
        'PictureBox136
        '
        PictureBox136.BackColor = System.Drawing.SystemColors.Control
        PictureBox136.Image = CType(resources.GetObject("PictureBox136.Image"), System.Drawing.Image)
        PictureBox136.Location = New System.Drawing.Point(304, 128)
        PictureBox136.Name = "PictureBox136"
        PictureBox136.Size = New System.Drawing.Size(16, 16)
        PictureBox136.TabIndex = 120
        PictureBox136.TabStop = False
        ToolTip1.SetToolTip(Me.PictureBox136, "Superficie lorda maggiore di 200 m2")
        '
        'PictureBox128
        '
        PictureBox128.BackColor = System.Drawing.SystemColors.Control
        PictureBox128.Image = CType(resources.GetObject("PictureBox128.Image"), System.Drawing.Image)
        PictureBox128.Location = New System.Drawing.Point(304, 40)
        PictureBox128.Name = "PictureBox128"
        PictureBox128.Size = New System.Drawing.Size(16, 16)
        PictureBox128.TabIndex = 100
        PictureBox128.TabStop = False
        ToolTip1.SetToolTip(Me.PictureBox128, "Premendo il pulsante verranno calcolati il tipo di fruizione degli ambienti di de" & _
                "fault")
        '
        'Button185
        '
        Button185.Cursor = System.Windows.Forms.Cursors.Hand
        Button185.Image = CType(resources.GetObject("Button185.Image"), System.Drawing.Image)
        Button185.Location = New System.Drawing.Point(272, 40)
        Button185.Name = "Button185"
        Button185.Size = New System.Drawing.Size(24, 20)
        Button185.TabIndex = 99
        ToolTip1.SetToolTip(Me.Button185, "Calcola")
        '
        'Label782
        '
        Label782.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label782.ForeColor = System.Drawing.Color.DimGray
        Label782.Location = New System.Drawing.Point(256, 40)
        Label782.Name = "Label782"
        Label782.Size = New System.Drawing.Size(8, 24)
        Label782.TabIndex = 95
        Label782.Text = "2"
        '
        'Label781
        '
        Label781.ForeColor = System.Drawing.Color.DimGray
        Label781.Location = New System.Drawing.Point(200, 40)
        Label781.Name = "Label781"
        Label781.Size = New System.Drawing.Size(64, 24)
        Label781.TabIndex = 94
        Label781.Text = "persone/m"
        Label781.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox172
        '
        TextBox172.Location = New System.Drawing.Point(128, 40)
        TextBox172.Name = "TextBox172"
        TextBox172.Size = New System.Drawing.Size(48, 20)
        TextBox172.TabIndex = 80
        TextBox172.Text = ""
        TextBox172.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label779
        '
        Label779.Location = New System.Drawing.Point(16, 40)
        Label779.Name = "Label779"
        Label779.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label779.Size = New System.Drawing.Size(120, 24)
        Label779.TabIndex = 77
        Label779.Text = "Indice di affollamento"
        Label779.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown9
        '
        NumericUpDown9.Enabled = False
        NumericUpDown9.Location = New System.Drawing.Point(232, 128)
        NumericUpDown9.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        NumericUpDown9.Name = "NumericUpDown9"
        NumericUpDown9.Size = New System.Drawing.Size(64, 20)
        NumericUpDown9.TabIndex = 88
        NumericUpDown9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label796
        '
        Label796.Enabled = False
        Label796.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label796.ForeColor = System.Drawing.Color.Black
        Label796.Location = New System.Drawing.Point(124, 112)
        Label796.Name = "Label796"
        Label796.Size = New System.Drawing.Size(8, 8)
        Label796.TabIndex = 98
        Label796.Text = "L"
        '
        'Label797
        '
        Label797.Enabled = False
        Label797.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label797.ForeColor = System.Drawing.Color.Black
        Label797.Location = New System.Drawing.Point(172, 96)
        Label797.Name = "Label797"
        Label797.Size = New System.Drawing.Size(8, 24)
        Label797.TabIndex = 97
        Label797.Text = "2"
        '
        'NumericUpDown10
        '
        NumericUpDown10.Enabled = False
        NumericUpDown10.Location = New System.Drawing.Point(232, 96)
        NumericUpDown10.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        NumericUpDown10.Name = "NumericUpDown10"
        NumericUpDown10.Size = New System.Drawing.Size(64, 20)
        NumericUpDown10.TabIndex = 95
        NumericUpDown10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label793
        '
        Label793.Enabled = False
        Label793.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label793.ForeColor = System.Drawing.Color.Black
        Label793.Location = New System.Drawing.Point(124, 144)
    End Sub

#End Region

#End Region

End Class

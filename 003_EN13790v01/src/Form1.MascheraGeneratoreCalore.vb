Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        '
        'GroupBox19
        '
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(480, 208)
        Me.GroupBox19.TabIndex = 2
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Caratteristiche"
        '
        'Label238
        '
        Me.Label238.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(336, 32)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(8, 16)
        Me.Label238.TabIndex = 15
        Me.Label238.Text = "T"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label238.Visible = False
        '
        'Label237
        '
        Me.Label237.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.Location = New System.Drawing.Point(336, 32)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(8, 16)
        Me.Label237.TabIndex = 14
        Me.Label237.Text = "E"
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(368, 88)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(56, 20)
        Me.TextBox30.TabIndex = 2
        Me.TextBox30.Text = "0"
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label234
        '
        Me.Label234.Location = New System.Drawing.Point(8, 24)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(232, 23)
        Me.Label234.TabIndex = 11
        Me.Label234.Text = "Coefficiente di prestazione medio mensile"
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox25
        '
        Me.TextBox25.Enabled = False
        Me.TextBox25.Location = New System.Drawing.Point(368, 24)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(56, 20)
        Me.TextBox25.TabIndex = 0
        Me.TextBox25.Text = "0"
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label232
        '
        Me.Label232.Location = New System.Drawing.Point(348, 64)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(8, 16)
        Me.Label232.TabIndex = 10
        Me.Label232.Text = "r"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label126
        '
        Me.Label126.Location = New System.Drawing.Point(312, 24)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(40, 23)
        Me.Label126.TabIndex = 2
        Me.Label126.Text = "COP"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(368, 56)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(56, 20)
        Me.TextBox29.TabIndex = 1
        Me.TextBox29.Text = "0"
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label236
        '
        Me.Label236.Location = New System.Drawing.Point(8, 88)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(232, 23)
        Me.Label236.TabIndex = 13
        Me.Label236.Text = "Temperatura esterna nominale"
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label231
        '
        Me.Label231.Location = New System.Drawing.Point(322, 96)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(8, 16)
        Me.Label231.TabIndex = 8
        Me.Label231.Text = "r"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label233
        '
        Me.Label233.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label233.Location = New System.Drawing.Point(336, 56)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(48, 23)
        Me.Label233.TabIndex = 9
        Me.Label233.Text = "(q  )"
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label228
        '
        Me.Label228.Location = New System.Drawing.Point(312, 56)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(40, 23)
        Me.Label228.TabIndex = 4
        Me.Label228.Text = "COP"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label235
        '
        Me.Label235.Location = New System.Drawing.Point(8, 56)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(312, 23)
        Me.Label235.TabIndex = 12
        Me.Label235.Text = "Coefficiente di effetto utile alla temperatura esterna nominale"
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label230
        '
        Me.Label230.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label230.Location = New System.Drawing.Point(312, 88)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(24, 23)
        Me.Label230.TabIndex = 6
        Me.Label230.Text = "q"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox53
        '
        Me.GroupBox53.Controls.Add(Me.Panel143)
        Me.GroupBox53.Controls.Add(Me.Label272)
        Me.GroupBox53.Controls.Add(Me.PictureBox130)
        Me.GroupBox53.Controls.Add(Me.Label243)
        Me.GroupBox53.Controls.Add(Me.Label241)
        Me.GroupBox53.Controls.Add(Me.TextBox34)
        Me.GroupBox53.Controls.Add(Me.TextBox31)
        Me.GroupBox53.Controls.Add(Me.Label224)
        Me.GroupBox53.Controls.Add(Me.TextBox22)
        Me.GroupBox53.Controls.Add(Me.Label226)
        Me.GroupBox53.Controls.Add(Me.Label213)
        Me.GroupBox53.Controls.Add(Me.TextBox21)
        Me.GroupBox53.Controls.Add(Me.Label222)
        Me.GroupBox53.Controls.Add(Me.Label205)
        Me.GroupBox53.Controls.Add(Me.TextBox20)
        Me.GroupBox53.Controls.Add(Me.Label204)
        Me.GroupBox53.Controls.Add(Me.ComboBox29)
        Me.GroupBox53.Controls.Add(Me.Label188)
        Me.GroupBox53.Controls.Add(Me.ComboBox49)
        Me.GroupBox53.Controls.Add(Me.Label187)
        Me.GroupBox53.Controls.Add(Me.ComboBox38)
        Me.GroupBox53.Controls.Add(Me.Label598)
        Me.GroupBox53.Controls.Add(Me.ComboBox28)
        Me.GroupBox53.Controls.Add(Me.Label597)
        Me.GroupBox53.Controls.Add(Me.Label127)
        Me.GroupBox53.Controls.Add(Me.TextBox433)
        Me.GroupBox53.Controls.Add(Me.Label596)
        Me.GroupBox53.Controls.Add(Me.Label240)
        Me.GroupBox53.Controls.Add(Me.Label242)
        Me.GroupBox53.Controls.Add(Me.Label239)
        Me.GroupBox53.Controls.Add(Me.ComboBox41)
        Me.GroupBox53.Controls.Add(Me.Label255)
        Me.GroupBox53.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.Size = New System.Drawing.Size(672, 240)
        Me.GroupBox53.TabIndex = 0
        Me.GroupBox53.TabStop = False
        Me.GroupBox53.Text = "Generatore multistadio e modulante"
        '
        'Panel143
        '
        Me.Panel143.Controls.Add(Me.Label806)
        Me.Panel143.Controls.Add(Me.AxMSFlexGrid2)
        Me.Panel143.Controls.Add(Me.Button187)
        Me.Panel143.Location = New System.Drawing.Point(8, 16)
        Me.Panel143.Name = "Panel143"
        Me.Panel143.Size = New System.Drawing.Size(656, 216)
        Me.Panel143.TabIndex = 179
        '
        'Label806
        '
        Me.Label806.Location = New System.Drawing.Point(400, 184)
        Me.Label806.Name = "Label806"
        Me.Label806.Size = New System.Drawing.Size(200, 23)
        Me.Label806.TabIndex = 180
        Me.Label806.Text = "Inserire caratteristiche del generatore"
        '
        'AxMSFlexGrid2
        '
        Me.AxMSFlexGrid2.ContainingControl = Me
        Me.AxMSFlexGrid2.Location = New System.Drawing.Point(8, 8)
        Me.AxMSFlexGrid2.Name = "AxMSFlexGrid2"
        Me.AxMSFlexGrid2.OcxState = CType(resources.GetObject("AxMSFlexGrid2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMSFlexGrid2.Rows = 7
        Me.AxMSFlexGrid2.Cols = 14
        Me.AxMSFlexGrid2.Size = New System.Drawing.Size(640, 152)
        Me.AxMSFlexGrid2.TabIndex = 179
        Me.AxMSFlexGrid2.TabStop = False
        '
        'Button187
        '
        Me.Button187.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button187.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button187.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button187.Image = CType(resources.GetObject("Button187.Image"), System.Drawing.Image)
        Me.Button187.Location = New System.Drawing.Point(608, 176)
        Me.Button187.Name = "Button187"
        Me.Button187.Size = New System.Drawing.Size(40, 32)
        Me.Button187.TabIndex = 178
        Me.ToolTip1.SetToolTip(Me.Button187, "Inserire caratteristiche tecniche del generatore")
        '
        'Label272
        '
        Me.Label272.Location = New System.Drawing.Point(552, 88)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(112, 40)
        Me.Label272.TabIndex = 177
        Me.Label272.Text = "Perdite per caldaia con funzionamento a condensazione"
        Me.Label272.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label272.Visible = False
        '
        'PictureBox130
        '
        Me.PictureBox130.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox130.Image = CType(resources.GetObject("PictureBox130.Image"), System.Drawing.Image)
        Me.PictureBox130.Location = New System.Drawing.Point(360, 114)
        Me.PictureBox130.Name = "PictureBox130"
        Me.PictureBox130.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox130.TabIndex = 176
        Me.PictureBox130.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox130, "La potenza termica deve essere ponderata attraverso il rapporto tra Volume lordo " & _
                "dell'involucro considerato e il Volume lordo dell'involucro il cui fabbisogno è s" & _
                "oddisfatto dal medesimo impianto")
        Me.PictureBox130.Visible = False
        '
        'Label243
        '
        Me.Label243.ForeColor = System.Drawing.Color.DimGray
        Me.Label243.Location = New System.Drawing.Point(648, 160)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(16, 24)
        Me.Label243.TabIndex = 175
        Me.Label243.Text = "%"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label243.Visible = False
        '
        'Label241
        '
        Me.Label241.ForeColor = System.Drawing.Color.DimGray
        Me.Label241.Location = New System.Drawing.Point(648, 136)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(16, 24)
        Me.Label241.TabIndex = 173
        Me.Label241.Text = "%"
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label241.Visible = False
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(576, 136)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(64, 20)
        Me.TextBox34.TabIndex = 9
        Me.TextBox34.Text = "0"
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox34, "Lasciare la casella vuota nel caso non si conosca tale valore")
        Me.TextBox34.Visible = False
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(576, 160)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(64, 20)
        Me.TextBox31.TabIndex = 10
        Me.TextBox31.Text = "0"
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox31, "Lasciare la casella vuota nel caso non si conosca tale valore")
        Me.TextBox31.Visible = False
        '
        'Label224
        '
        Me.Label224.ForeColor = System.Drawing.Color.DimGray
        Me.Label224.Location = New System.Drawing.Point(336, 160)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(40, 24)
        Me.Label224.TabIndex = 167
        Me.Label224.Text = "kW"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label224.Visible = False
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(272, 160)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(64, 20)
        Me.TextBox22.TabIndex = 8
        Me.TextBox22.Text = "0"
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox22.Visible = False
        '
        'Label226
        '
        Me.Label226.Location = New System.Drawing.Point(16, 160)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(288, 24)
        Me.Label226.TabIndex = 166
        Me.Label226.Text = "Potenza totale elettrica delle pompe interne"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label226.Visible = False
        '
        'Label213
        '
        Me.Label213.ForeColor = System.Drawing.Color.DimGray
        Me.Label213.Location = New System.Drawing.Point(336, 136)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(40, 24)
        Me.Label213.TabIndex = 164
        Me.Label213.Text = "kW"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label213.Visible = False
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(272, 136)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(64, 20)
        Me.TextBox21.TabIndex = 7
        Me.TextBox21.Text = "0"
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox21.Visible = False
        '
        'Label222
        '
        Me.Label222.Location = New System.Drawing.Point(16, 136)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(288, 24)
        Me.Label222.TabIndex = 163
        Me.Label222.Text = "Potenza totale elettrica dei bruciatori"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label222.Visible = False
        '
        'Label205
        '
        Me.Label205.ForeColor = System.Drawing.Color.DimGray
        Me.Label205.Location = New System.Drawing.Point(648, 184)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(16, 24)
        Me.Label205.TabIndex = 161
        Me.Label205.Text = "%"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label205.Visible = False
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(576, 184)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(64, 20)
        Me.TextBox20.TabIndex = 11
        Me.TextBox20.Text = "0"
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox20.Visible = False
        '
        'Label204
        '
        Me.Label204.Location = New System.Drawing.Point(288, 184)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(288, 24)
        Me.Label204.TabIndex = 160
        Me.Label204.Text = "Perdita termica nominale al camino a bruciatore acceso"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label204.Visible = False
        '
        'ComboBox29
        '
        Me.ComboBox29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox29.Items.AddRange(New Object() {"Bruciatori ad aria soffiata con chiusura all`aria comburente all`arresto", "Bruciatori soffiati a premiscelazione totale", "Generatori con scarico a parete", "Bruciatori ad aria soffiata senza chiusura all`aria comburente all`arresto", "Bruciatori atmosferici a gas"})
        Me.ComboBox29.Location = New System.Drawing.Point(152, 24)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(512, 21)
        Me.ComboBox29.TabIndex = 3
        Me.ComboBox29.Visible = False
        '
        'Label188
        '
        Me.Label188.Location = New System.Drawing.Point(16, 24)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(96, 24)
        Me.Label188.TabIndex = 159
        Me.Label188.Text = "Tipo di generatore"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label188.Visible = False
        '
        'ComboBox49
        '
        Me.ComboBox49.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox49.Items.AddRange(New Object() {"fino a 5 anni", "da 6 a 11 anni", "superiore a 12 anni"})
        Me.ComboBox49.Location = New System.Drawing.Point(480, 48)
        Me.ComboBox49.Name = "ComboBox49"
        Me.ComboBox49.Size = New System.Drawing.Size(184, 21)
        Me.ComboBox49.TabIndex = 2
        Me.ComboBox49.Visible = False
        '
        'Label187
        '
        Me.Label187.Location = New System.Drawing.Point(392, 48)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(112, 24)
        Me.Label187.TabIndex = 156
        Me.Label187.Text = "Età generatore"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label187.Visible = False
        '
        'ComboBox38
        '
        Me.ComboBox38.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox38.Items.AddRange(New Object() {"<10 m", ">10 m"})
        Me.ComboBox38.Location = New System.Drawing.Point(152, 72)
        Me.ComboBox38.Name = "ComboBox38"
        Me.ComboBox38.Size = New System.Drawing.Size(224, 21)
        Me.ComboBox38.TabIndex = 4
        Me.ComboBox38.Visible = False
        '
        'Label598
        '
        Me.Label598.Location = New System.Drawing.Point(16, 72)
        Me.Label598.Name = "Label598"
        Me.Label598.Size = New System.Drawing.Size(176, 24)
        Me.Label598.TabIndex = 21
        Me.Label598.Text = "Altezza camino"
        Me.Label598.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label598.Visible = False
        '
        'ComboBox28
        '
        Me.ComboBox28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox28.Items.AddRange(New Object() {"entro lo spazio riscaldato", "tipo B installato entro lo spazio riscaldato", "installato in centrale termica", "installato all`esterno"})
        Me.ComboBox28.Location = New System.Drawing.Point(152, 48)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(224, 21)
        Me.ComboBox28.TabIndex = 5
        Me.ComboBox28.Visible = False
        '
        'Label597
        '
        Me.Label597.Location = New System.Drawing.Point(16, 48)
        Me.Label597.Name = "Label597"
        Me.Label597.Size = New System.Drawing.Size(176, 24)
        Me.Label597.TabIndex = 19
        Me.Label597.Text = "Installazione del generatore"
        Me.Label597.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label597.Visible = False
        '
        'Label127
        '
        Me.Label127.ForeColor = System.Drawing.Color.DimGray
        Me.Label127.Location = New System.Drawing.Point(336, 112)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(40, 24)
        Me.Label127.TabIndex = 18
        Me.Label127.Text = "kW"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label127.Visible = False
        '
        'TextBox433
        '
        Me.TextBox433.Location = New System.Drawing.Point(272, 112)
        Me.TextBox433.Name = "TextBox433"
        Me.TextBox433.Size = New System.Drawing.Size(64, 20)
        Me.TextBox433.TabIndex = 6
        Me.TextBox433.Text = "0"
        Me.TextBox433.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox433.Visible = False
        '
        'Label596
        '
        Me.Label596.Location = New System.Drawing.Point(16, 112)
        Me.Label596.Name = "Label596"
        Me.Label596.Size = New System.Drawing.Size(288, 24)
        Me.Label596.TabIndex = 16
        Me.Label596.Text = "Potenza termica nominale al focolare del generatore"
        Me.Label596.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label596.Visible = False
        '
        'Label240
        '
        Me.Label240.Location = New System.Drawing.Point(392, 136)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(152, 24)
        Me.Label240.TabIndex = 172
        Me.Label240.Text = "Perdite attraverso il mantello"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label240.Visible = False
        '
        'Label242
        '
        Me.Label242.Location = New System.Drawing.Point(392, 160)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(192, 24)
        Me.Label242.TabIndex = 174
        Me.Label242.Text = "Perdite al camino a bruciatore spento"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label242.Visible = False
        '
        'Label239
        '
        Me.Label239.Location = New System.Drawing.Point(16, 184)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(544, 24)
        Me.Label239.TabIndex = 169
        Me.Label239.Text = "Perdita termica nominale al camino a bruciatore acceso nelle condizioni di funzion" & _
            "amento a condensazione "
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label239.Visible = False
        '
        'ComboBox41
        '
        Me.ComboBox41.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox41.Items.AddRange(New Object() {"Metano", "Gasolio", "GPL", "Olio combustibile"})
        Me.ComboBox41.Location = New System.Drawing.Point(440, 104)
        Me.ComboBox41.Name = "ComboBox41"
        Me.ComboBox41.Size = New System.Drawing.Size(112, 21)
        Me.ComboBox41.TabIndex = 149
        Me.ComboBox41.Visible = False
        '
        'Label255
        '
        Me.Label255.Location = New System.Drawing.Point(368, 104)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(104, 24)
        Me.Label255.TabIndex = 148
        Me.Label255.Text = "Combustibile"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label255.Visible = False
        '
        'GroupBox54
        '
        Me.GroupBox54.Controls.Add(Me.Label807)
        Me.GroupBox54.Controls.Add(Me.TextBox182)
        Me.GroupBox54.Controls.Add(Me.Label808)
        Me.GroupBox54.Controls.Add(Me.RadioButton21)
        Me.GroupBox54.Controls.Add(Me.RadioButton22)
        Me.GroupBox54.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.Size = New System.Drawing.Size(672, 240)
        Me.GroupBox54.TabIndex = 3
        Me.GroupBox54.TabStop = False
        Me.GroupBox54.Text = "Generatore a combustione di biomassa"
        Me.GroupBox54.Visible = False
        '
        'Label807
        '
        Me.Label807.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label807.Location = New System.Drawing.Point(640, 184)
        Me.Label807.Name = "Label807"
        Me.Label807.Size = New System.Drawing.Size(24, 24)
        Me.Label807.TabIndex = 15
        Me.Label807.Text = "kW"
        Me.Label807.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox182
        '
        Me.TextBox182.Location = New System.Drawing.Point(592, 184)
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New System.Drawing.Size(48, 20)
        Me.TextBox182.TabIndex = 2
        Me.TextBox182.Text = "0"
        Me.TextBox182.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label808
        '
        Me.Label808.Location = New System.Drawing.Point(360, 184)
        Me.Label808.Name = "Label808"
        Me.Label808.Size = New System.Drawing.Size(208, 24)
        Me.Label808.TabIndex = 14
        Me.Label808.Text = "Potenza ausiliari"
        Me.Label808.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton21
        '
        Me.RadioButton21.Location = New System.Drawing.Point(24, 72)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(136, 16)
        Me.RadioButton21.TabIndex = 1
        Me.RadioButton21.Text = "a pellets"
        '
        'RadioButton22
        '
        Me.RadioButton22.Checked = True
        Me.RadioButton22.Location = New System.Drawing.Point(24, 40)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(136, 16)
        Me.RadioButton22.TabIndex = 0
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.Text = "a legna"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox26)
        Me.GroupBox2.Controls.Add(Me.Label227)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(672, 241)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Teleriscaldamento"
        Me.GroupBox2.Visible = False
        '
        'TextBox26
        '
        Me.TextBox26.Enabled = False
        Me.TextBox26.Location = New System.Drawing.Point(240, 32)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(56, 20)
        Me.TextBox26.TabIndex = 1
        Me.TextBox26.Text = "1"
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label227
        '
        Me.Label227.Location = New System.Drawing.Point(16, 32)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(232, 23)
        Me.Label227.TabIndex = 0
        Me.Label227.Text = "Rendimento di generazione medio mensile"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label38)
        Me.GroupBox16.Controls.Add(Me.ComboBox27)
        Me.GroupBox16.Location = New System.Drawing.Point(16, 48)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(176, 104)
        Me.GroupBox16.TabIndex = 0
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Utilizzo"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(16, 32)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(144, 23)
        Me.Label38.TabIndex = 138
        Me.Label38.Text = "Generazione di calore per:"
        '
        'ComboBox27
        '
        Me.ComboBox27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox27.Items.AddRange(New Object() {"Riscaldamento", "Riscaldamento + ACS"})
        Me.ComboBox27.Location = New System.Drawing.Point(16, 56)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox27.TabIndex = 0
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.Label251)
        Me.GroupBox31.Controls.Add(Me.PictureBox129)
        Me.GroupBox31.Controls.Add(Me.Button158)
        Me.GroupBox31.Controls.Add(Me.RadioButton10)
        Me.GroupBox31.Controls.Add(Me.RadioButton9)
        Me.GroupBox31.Controls.Add(Me.RadioButton48)
        Me.GroupBox31.Controls.Add(Me.RadioButton45)
        Me.GroupBox31.Controls.Add(Me.RadioButton26)
        Me.GroupBox31.Controls.Add(Me.RadioButton25)
        Me.GroupBox31.Controls.Add(Me.RadioButton24)
        Me.GroupBox31.Location = New System.Drawing.Point(200, 48)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(512, 104)
        Me.GroupBox31.TabIndex = 1
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Impianto di riscaldamento"
        '
        'Label251
        '
        Me.Label251.Location = New System.Drawing.Point(202, 24)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(72, 24)
        Me.Label251.TabIndex = 147
        Me.Label251.Text = ", tradizionale"
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox129
        '
        Me.PictureBox129.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox129.Image = CType(resources.GetObject("PictureBox129.Image"), System.Drawing.Image)
        Me.PictureBox129.Location = New System.Drawing.Point(208, 28)
        Me.PictureBox129.Name = "PictureBox129"
        Me.PictureBox129.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox129.TabIndex = 146
        Me.PictureBox129.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox129, "Esempio: Caldaia standard, Generatore modulante o multistadio")
        Me.PictureBox129.Visible = False
        '
        'Button158
        '
        Me.Button158.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button158.Image = CType(resources.GetObject("Button158.Image"), System.Drawing.Image)
        Me.Button158.Location = New System.Drawing.Point(456, 80)
        Me.Button158.Name = "Button158"
        Me.Button158.Size = New System.Drawing.Size(24, 24)
        Me.Button158.TabIndex = 145
        Me.ToolTip1.SetToolTip(Me.Button158, "Personalizza impianto")
        Me.Button158.Visible = False
        '
        'RadioButton10
        '
        Me.RadioButton10.Location = New System.Drawing.Point(280, 80)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(152, 24)
        Me.RadioButton10.TabIndex = 143
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "Pompa di calore elettrica"
        Me.RadioButton10.Visible = False
        '
        'RadioButton9
        '
        Me.RadioButton9.Location = New System.Drawing.Point(16, 72)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(144, 24)
        Me.RadioButton9.TabIndex = 142
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "Pompa di calore"
        '
        'RadioButton48
        '
        Me.RadioButton48.Location = New System.Drawing.Point(280, 96)
        Me.RadioButton48.Name = "RadioButton48"
        Me.RadioButton48.TabIndex = 141
        Me.RadioButton48.TabStop = True
        Me.RadioButton48.Text = "Stufa elettrica"
        Me.RadioButton48.Visible = False
        '
        'RadioButton45
        '
        Me.RadioButton45.Location = New System.Drawing.Point(16, 48)
        Me.RadioButton45.Name = "RadioButton45"
        Me.RadioButton45.Size = New System.Drawing.Size(152, 24)
        Me.RadioButton45.TabIndex = 139
        Me.RadioButton45.TabStop = True
        Me.RadioButton45.Text = "Caldaia a condensazione"
        '
        'RadioButton26
        '
        Me.RadioButton26.Location = New System.Drawing.Point(280, 48)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(144, 24)
        Me.RadioButton26.TabIndex = 144
        Me.RadioButton26.TabStop = True
        Me.RadioButton26.Text = "Teleriscaldamento"
        '
        'RadioButton25
        '
        Me.RadioButton25.Location = New System.Drawing.Point(280, 24)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(224, 24)
        Me.RadioButton25.TabIndex = 140
        Me.RadioButton25.TabStop = True
        Me.RadioButton25.Text = "Generatore a combustione di biomassa"
        '
        'RadioButton24
        '
        Me.RadioButton24.Checked = True
        Me.RadioButton24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButton24.Location = New System.Drawing.Point(16, 24)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(208, 24)
        Me.RadioButton24.TabIndex = 0
        Me.RadioButton24.TabStop = True
        Me.RadioButton24.Text = "Generatore multistadio e modulante"
        '
        'Panel17
        '
        Me.Panel17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel17.BackColor = System.Drawing.Color.DarkGray
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel17.Controls.Add(Me.Button32)
        Me.Panel17.Controls.Add(Me.Panel129)
        Me.Panel17.Controls.Add(Me.Label105)
        Me.Panel17.Controls.Add(Me.Button30)
        Me.Panel17.Controls.Add(Me.Panel43)
        Me.Panel17.Controls.Add(Me.Panel50)
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(752, 48)
        Me.Panel17.TabIndex = 9
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.SystemColors.Control
        Me.Button32.Cursor = System.Windows.Forms.Cursors.No
        Me.Button32.Image = CType(resources.GetObject("Button32.Image"), System.Drawing.Image)
        Me.Button32.Location = New System.Drawing.Point(8, 8)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(40, 32)
        Me.Button32.TabIndex = 42
        Me.Button32.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button32, "Riscaldamento")
        '
        'Panel129
        '
        Me.Panel129.Controls.Add(Me.Button156)
        Me.Panel129.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel129.Location = New System.Drawing.Point(88, 8)
        Me.Panel129.Name = "Panel129"
        Me.Panel129.Size = New System.Drawing.Size(40, 32)
        Me.Panel129.TabIndex = 54
        '
        'Button156
        '
        Me.Button156.BackColor = System.Drawing.SystemColors.Control
        Me.Button156.Cursor = System.Windows.Forms.Cursors.No
        Me.Button156.Enabled = False
        Me.Button156.Image = CType(resources.GetObject("Button156.Image"), System.Drawing.Image)
        Me.Button156.Location = New System.Drawing.Point(0, 0)
        Me.Button156.Name = "Button156"
        Me.Button156.Size = New System.Drawing.Size(40, 32)
        Me.Button156.TabIndex = 53
        Me.Button156.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button156, "Altri Carichi Elettrici")
        '
        'Label105
        '
        Me.Label105.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label105.Location = New System.Drawing.Point(288, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(456, 40)
        Me.Label105.TabIndex = 52
        Me.Label105.Text = "Energia Primaria"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.SystemColors.Control
        Me.Button30.Cursor = System.Windows.Forms.Cursors.No
        Me.Button30.Enabled = False
        Me.Button30.Image = CType(resources.GetObject("Button30.Image"), System.Drawing.Image)
        Me.Button30.Location = New System.Drawing.Point(48, 8)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(40, 32)
        Me.Button30.TabIndex = 44
        Me.Button30.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button30, "Acqua Calda Sanitaria prEN 15316-3-1")
        '
        'Panel43
        '
        Me.Panel43.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel43.Location = New System.Drawing.Point(8, 8)
        Me.Panel43.Name = "Panel43"
    End Sub

End Class

Imports excel = Microsoft.Office.Interop.Excel      ' add .net (Microsoft Excel 11.0 Object Library) reference
Imports System.Object
Imports Microsoft.VisualBasic.DateAndTime

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart21()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        '
        'Button168
        '
        Me.Button168.Name = "Button168"
        Me.Button168.Size = New System.Drawing.Size(72, 32)
        Me.Button168.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Button168, "Calcola Energia Primaria - Salva")

        '
        'Panel140
        '
        Me.Panel140.Location = New System.Drawing.Point(648, 456)
        Me.Panel140.Name = "Panel140"
        Me.Panel140.Size = New System.Drawing.Size(72, 32)
        Me.Panel140.TabIndex = 62

        '
        'Panel55
        '
        Me.Panel55.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel55.AutoScroll = True
        Me.Panel55.BackColor = System.Drawing.SystemColors.Control
        Me.Panel55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel55.Controls.Add(Me.TabControl1)
        Me.Panel55.Controls.Add(Me.Button166)
        Me.Panel55.Controls.Add(Me.Label102)
        Me.Panel55.Controls.Add(Me.Button49)
        Me.Panel55.Controls.Add(Me.Panel141)
        Me.Panel55.Controls.Add(Me.GroupBox38)
        Me.Panel55.Location = New System.Drawing.Point(8, 8)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(728, 496)
        Me.Panel55.TabIndex = 1
        Me.Panel55.TabStop = True
        Me.Panel55.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage16)
        Me.TabControl1.Controls.Add(Me.TabPage18)
        Me.TabControl1.Controls.Add(Me.TabPage17)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Location = New System.Drawing.Point(16, 64)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(696, 368)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.GroupBox26)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(688, 342)
        Me.TabPage16.TabIndex = 2
        Me.TabPage16.Text = "Sistema di erogazione"
        Me.TabPage16.Visible = False
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.Label717)
        Me.GroupBox26.Controls.Add(Me.TextBox135)
        Me.GroupBox26.Controls.Add(Me.TextBox137)
        Me.GroupBox26.Controls.Add(Me.Label733)
        Me.GroupBox26.Controls.Add(Me.Label735)
        Me.GroupBox26.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(672, 328)
        Me.GroupBox26.TabIndex = 0
        Me.GroupBox26.TabStop = False
        '
        'Label717
        '
        Me.Label717.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label717.Location = New System.Drawing.Point(640, 272)
        Me.Label717.Name = "Label717"
        Me.Label717.Size = New System.Drawing.Size(24, 24)
        Me.Label717.TabIndex = 9
        Me.Label717.Text = "kW"
        Me.Label717.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox135
        '
        Me.TextBox135.Location = New System.Drawing.Point(592, 272)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(48, 20)
        Me.TextBox135.TabIndex = 1
        Me.TextBox135.Text = "0"
        Me.TextBox135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox137
        '
        Me.TextBox137.Enabled = False
        Me.TextBox137.Location = New System.Drawing.Point(592, 296)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(48, 20)
        Me.TextBox137.TabIndex = 2
        Me.TextBox137.Text = ""
        Me.TextBox137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label733
        '
        Me.Label733.Location = New System.Drawing.Point(400, 272)
        Me.Label733.Name = "Label733"
        Me.Label733.Size = New System.Drawing.Size(208, 24)
        Me.Label733.TabIndex = 7
        Me.Label733.Text = "Potenza ausiliari"
        Me.Label733.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label735
        '
        Me.Label735.Location = New System.Drawing.Point(400, 296)
        Me.Label735.Name = "Label735"
        Me.Label735.Size = New System.Drawing.Size(208, 24)
        Me.Label735.TabIndex = 5
        Me.Label735.Text = "Rendimento del sistema di erogazione"
        Me.Label735.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.GroupBox77)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(688, 342)
        Me.TabPage18.TabIndex = 5
        Me.TabPage18.Text = "Sistema di accumulo"
        Me.TabPage18.Visible = False
        '
        'GroupBox77
        '
        Me.GroupBox77.Controls.Add(Me.PictureBox122)
        Me.GroupBox77.Controls.Add(Me.TextBox151)
        Me.GroupBox77.Controls.Add(Me.Label749)
        Me.GroupBox77.Controls.Add(Me.ComboBox60)
        Me.GroupBox77.Controls.Add(Me.Label750)
        Me.GroupBox77.Controls.Add(Me.Label751)
        Me.GroupBox77.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox77.Name = "GroupBox77"
        Me.GroupBox77.Size = New System.Drawing.Size(672, 328)
        Me.GroupBox77.TabIndex = 0
        Me.GroupBox77.TabStop = False
        '
        'PictureBox122
        '
        Me.PictureBox122.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox122.Image = CType(resources.GetObject("PictureBox122.Image"), System.Drawing.Image)
        Me.PictureBox122.Location = New System.Drawing.Point(288, 26)
        Me.PictureBox122.Name = "PictureBox122"
        Me.PictureBox122.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox122.TabIndex = 143
        Me.PictureBox122.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox122, "In assenza di sistema di accumulo lasciare la casella vuota")
        '
        'TextBox151
        '
        Me.TextBox151.Location = New System.Drawing.Point(592, 272)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(48, 20)
        Me.TextBox151.TabIndex = 1
        Me.TextBox151.Text = "0"
        Me.TextBox151.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label749
        '
        Me.Label749.Location = New System.Drawing.Point(440, 272)
        Me.Label749.Name = "Label749"
        Me.Label749.Size = New System.Drawing.Size(120, 24)
        Me.Label749.TabIndex = 139
        Me.Label749.Text = "Potenza ausiliari"
        Me.Label749.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox60
        '
        Me.ComboBox60.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox60.Items.AddRange(New Object() {"", "da 10 fino a 50 litri", "da 50 a 200 litri", "da 200 a 1500 litri", "da 1500 a 10000 litri", "oltre 10000 litri"})
        Me.ComboBox60.Location = New System.Drawing.Point(136, 24)
        Me.ComboBox60.Name = "ComboBox60"
        Me.ComboBox60.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox60.TabIndex = 0
        '
        'Label750
        '
        Me.Label750.Location = New System.Drawing.Point(16, 24)
        Me.Label750.Name = "Label750"
        Me.Label750.Size = New System.Drawing.Size(120, 24)
        Me.Label750.TabIndex = 0
        Me.Label750.Text = "Volume di accumulo"
        Me.Label750.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label751
        '
        Me.Label751.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label751.Location = New System.Drawing.Point(640, 272)
        Me.Label751.Name = "Label751"
        Me.Label751.Size = New System.Drawing.Size(24, 24)
        Me.Label751.TabIndex = 141
        Me.Label751.Text = "kW"
        Me.Label751.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.GroupBox76)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(688, 342)
        Me.TabPage17.TabIndex = 3
        Me.TabPage17.Text = "Sistema di distribuzione"
        Me.TabPage17.Visible = False
        '
        'GroupBox76
        '
        Me.GroupBox76.Controls.Add(Me.ComboBox54)
        Me.GroupBox76.Controls.Add(Me.Label252)
        Me.GroupBox76.Controls.Add(Me.ComboBox59)
        Me.GroupBox76.Controls.Add(Me.Label748)
        Me.GroupBox76.Controls.Add(Me.TextBox150)
        Me.GroupBox76.Controls.Add(Me.Label747)
        Me.GroupBox76.Controls.Add(Me.Label738)
        Me.GroupBox76.Controls.Add(Me.TextBox149)
        Me.GroupBox76.Controls.Add(Me.Label746)
        Me.GroupBox76.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox76.Name = "GroupBox76"
        Me.GroupBox76.Size = New System.Drawing.Size(672, 328)
        Me.GroupBox76.TabIndex = 0
        Me.GroupBox76.TabStop = False
        '
        'ComboBox54
        '
        Me.ComboBox54.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox54.Location = New System.Drawing.Point(168, 48)
        Me.ComboBox54.Name = "ComboBox54"
        Me.ComboBox54.Size = New System.Drawing.Size(432, 21)
        Me.ComboBox54.TabIndex = 1
        '
        'Label252
        '
        Me.Label252.Location = New System.Drawing.Point(16, 48)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(160, 24)
        Me.Label252.TabIndex = 157
        Me.Label252.Text = "Tipo di distribuzione"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox59
        '
        Me.ComboBox59.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox59.Items.AddRange(New Object() {"Sistema installato prima della 373/76", "Sistema installato dopo la 373/76", "Sistema autonomo con generatore combinato o dedicato con portata termica <35kW"})
        Me.ComboBox59.Location = New System.Drawing.Point(168, 24)
        Me.ComboBox59.Name = "ComboBox59"
        Me.ComboBox59.Size = New System.Drawing.Size(432, 21)
        Me.ComboBox59.TabIndex = 0
        '
        'Label748
        '
        Me.Label748.Location = New System.Drawing.Point(16, 24)
        Me.Label748.Name = "Label748"
        Me.Label748.Size = New System.Drawing.Size(160, 24)
        Me.Label748.TabIndex = 18
        Me.Label748.Text = "Tipologia del sistema"
        Me.Label748.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox150
        '
        Me.TextBox150.Location = New System.Drawing.Point(592, 296)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New System.Drawing.Size(48, 20)
        Me.TextBox150.TabIndex = 3
        Me.TextBox150.Text = ""
        Me.TextBox150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label747
        '
        Me.Label747.Location = New System.Drawing.Point(440, 296)
        Me.Label747.Name = "Label747"
        Me.Label747.Size = New System.Drawing.Size(208, 24)
        Me.Label747.TabIndex = 7
        Me.Label747.Text = "Rendimento di distribuzione"
        Me.Label747.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label738
        '
        Me.Label738.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label738.Location = New System.Drawing.Point(640, 272)
        Me.Label738.Name = "Label738"
        Me.Label738.Size = New System.Drawing.Size(24, 24)
        Me.Label738.TabIndex = 12
        Me.Label738.Text = "kW"
        Me.Label738.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox149
        '
        Me.TextBox149.Location = New System.Drawing.Point(592, 272)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New System.Drawing.Size(48, 20)
        Me.TextBox149.TabIndex = 2
        Me.TextBox149.Text = "0"
        Me.TextBox149.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label746
        '
        Me.Label746.Location = New System.Drawing.Point(440, 272)
        Me.Label746.Name = "Label746"
        Me.Label746.Size = New System.Drawing.Size(208, 24)
        Me.Label746.TabIndex = 10
        Me.Label746.Text = "Potenza ausiliari"
        Me.Label746.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox56)
        Me.TabPage7.Controls.Add(Me.CheckBox52)
        Me.TabPage7.Controls.Add(Me.GroupBox25)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(688, 342)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "Generatore di calore"
        '
        'GroupBox56
        '
        Me.GroupBox56.Controls.Add(Me.TextBox177)
        Me.GroupBox56.Controls.Add(Me.TextBox175)
        Me.GroupBox56.Controls.Add(Me.TextBox173)
        Me.GroupBox56.Controls.Add(Me.Label788)
        Me.GroupBox56.Controls.Add(Me.Label787)
        Me.GroupBox56.Controls.Add(Me.Label786)
        Me.GroupBox56.Controls.Add(Me.Label771)
        Me.GroupBox56.Controls.Add(Me.Label772)
        Me.GroupBox56.Controls.Add(Me.Button64)
        Me.GroupBox56.Controls.Add(Me.TextBox167)
        Me.GroupBox56.Controls.Add(Me.Button180)
        Me.GroupBox56.Controls.Add(Me.TextBox87)
        Me.GroupBox56.Controls.Add(Me.TextBox440)
        Me.GroupBox56.Controls.Add(Me.Label641)
        Me.GroupBox56.Controls.Add(Me.ComboBox30)
        Me.GroupBox56.Controls.Add(Me.ComboBox22)
        Me.GroupBox56.Controls.Add(Me.Label601)
        Me.GroupBox56.Controls.Add(Me.Label609)
        Me.GroupBox56.Controls.Add(Me.Label610)
        Me.GroupBox56.Controls.Add(Me.Label608)
        Me.GroupBox56.Controls.Add(Me.Label770)
        Me.GroupBox56.Controls.Add(Me.Label323)
        Me.GroupBox56.Controls.Add(Me.GroupBox62)
        Me.GroupBox56.Location = New System.Drawing.Point(136, 104)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Size = New System.Drawing.Size(544, 224)
        Me.GroupBox56.TabIndex = 4
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Text = "Solare termico"
        Me.GroupBox56.Visible = False
        '
        'TextBox177
        '
        Me.TextBox177.Location = New System.Drawing.Point(200, 176)
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New System.Drawing.Size(72, 20)
        Me.TextBox177.TabIndex = 2
        Me.TextBox177.Text = "0"
        Me.TextBox177.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox175
        '
        Me.TextBox175.Location = New System.Drawing.Point(200, 152)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New System.Drawing.Size(72, 20)
        Me.TextBox175.TabIndex = 1
        Me.TextBox175.Text = "0"
        Me.TextBox175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox173
        '
        Me.TextBox173.Location = New System.Drawing.Point(200, 128)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New System.Drawing.Size(72, 20)
        Me.TextBox173.TabIndex = 0
        Me.TextBox173.Text = "0"
        Me.TextBox173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label788
        '
        Me.Label788.Location = New System.Drawing.Point(32, 176)
        Me.Label788.Name = "Label788"
        Me.Label788.Size = New System.Drawing.Size(176, 24)
        Me.Label788.TabIndex = 79
        Me.Label788.Text = "Coeff. di perdita globale II°ordine"
        Me.Label788.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label787
        '
        Me.Label787.Location = New System.Drawing.Point(32, 152)
        Me.Label787.Name = "Label787"
        Me.Label787.Size = New System.Drawing.Size(168, 24)
        Me.Label787.TabIndex = 78
        Me.Label787.Text = "Coeff. di perdita globale I°ordine"
        Me.Label787.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label786
        '
        Me.Label786.Location = New System.Drawing.Point(32, 128)
        Me.Label786.Name = "Label786"
        Me.Label786.Size = New System.Drawing.Size(168, 24)
        Me.Label786.TabIndex = 77
        Me.Label786.Text = "Efficienza ottica"
        Me.Label786.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label771
        '
        Me.Label771.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label771.ForeColor = System.Drawing.Color.DimGray
        Me.Label771.Location = New System.Drawing.Point(480, 152)
        Me.Label771.Name = "Label771"
        Me.Label771.Size = New System.Drawing.Size(8, 8)
        Me.Label771.TabIndex = 76
        Me.Label771.Text = "2"
        Me.Label771.Visible = False
        '
        'Label772
        '
        Me.Label772.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label772.ForeColor = System.Drawing.Color.DimGray
        Me.Label772.Location = New System.Drawing.Point(448, 152)
        Me.Label772.Name = "Label772"
        Me.Label772.Size = New System.Drawing.Size(32, 24)
        Me.Label772.TabIndex = 75
        Me.Label772.Text = "kWh/m"
        Me.Label772.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label772.Visible = False
        '
        'Button64
        '
        Me.Button64.Image = CType(resources.GetObject("Button64.Image"), System.Drawing.Image)
        Me.Button64.Location = New System.Drawing.Point(488, 152)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(32, 20)
        Me.Button64.TabIndex = 72
        Me.ToolTip1.SetToolTip(Me.Button64, "Calcola Energia Termica prodotta")
        Me.Button64.Visible = False
        '
        'TextBox167
        '
        Me.TextBox167.Location = New System.Drawing.Point(368, 152)
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New System.Drawing.Size(72, 20)
        Me.TextBox167.TabIndex = 73
        Me.TextBox167.Text = "0"
        Me.TextBox167.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox167.Visible = False
        '
        'Button180
        '
        Me.Button180.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button180.Image = CType(resources.GetObject("Button180.Image"), System.Drawing.Image)
        Me.Button180.Location = New System.Drawing.Point(304, 176)
        Me.Button180.Name = "Button180"
        Me.Button180.Size = New System.Drawing.Size(32, 20)
        Me.Button180.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Button180, "Calcola proprietà del collettore")
        '
        'TextBox87
        '
        Me.TextBox87.Location = New System.Drawing.Point(368, 120)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(72, 20)
        Me.TextBox87.TabIndex = 4
        Me.TextBox87.Text = "0"
        Me.TextBox87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox87.Visible = False
        '
        'TextBox440
        '
        Me.TextBox440.Location = New System.Drawing.Point(200, 72)
        Me.TextBox440.Name = "TextBox440"
        Me.TextBox440.Size = New System.Drawing.Size(72, 20)
        Me.TextBox440.TabIndex = 2
        Me.TextBox440.Text = "0"
        Me.TextBox440.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label641
        '
        Me.Label641.Location = New System.Drawing.Point(16, 24)
        Me.Label641.Name = "Label641"
        Me.Label641.Size = New System.Drawing.Size(144, 24)
        Me.Label641.TabIndex = 69
        Me.Label641.Text = "Tipo di collettore"
        Me.Label641.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox30
        '
        Me.ComboBox30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox30.Items.AddRange(New Object() {"non vetrato", "vetrato", "a evacuazione"})
        Me.ComboBox30.Location = New System.Drawing.Point(200, 24)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(240, 21)
        Me.ComboBox30.TabIndex = 0
        '
        'ComboBox22
        '
        Me.ComboBox22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox22.Items.AddRange(New Object() {"Orizzontale", "10° Sud", "30° Sud", "60° Sud", "10° SE/SO", "30° SE/SO", "60° SE/SO", "10° E/O", "30° E/O", "60° E/O", "Verticale Sud", "Verticale Sud/Ovest", "Verticale Sud/Est", "Verticale Ovest", "Verticale Est", "Latitudine", "Latitudine SE/SO", "Latitudine E/O"})
        Me.ComboBox22.Location = New System.Drawing.Point(200, 48)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(240, 21)
        Me.ComboBox22.TabIndex = 1
        '
        'Label601
        '
        Me.Label601.Location = New System.Drawing.Point(16, 48)
        Me.Label601.Name = "Label601"
        Me.Label601.Size = New System.Drawing.Size(168, 24)
        Me.Label601.TabIndex = 66
        Me.Label601.Text = "Inclinazione / orientamento"
        Me.Label601.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label609
        '
        Me.Label609.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label609.ForeColor = System.Drawing.Color.DimGray
        Me.Label609.Location = New System.Drawing.Point(288, 72)
        Me.Label609.Name = "Label609"
        Me.Label609.Size = New System.Drawing.Size(8, 8)
        Me.Label609.TabIndex = 65
        Me.Label609.Text = "2"
        '
        'Label610
        '
        Me.Label610.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label610.ForeColor = System.Drawing.Color.DimGray
        Me.Label610.Location = New System.Drawing.Point(280, 72)
        Me.Label610.Name = "Label610"
        Me.Label610.Size = New System.Drawing.Size(8, 24)
        Me.Label610.TabIndex = 64
        Me.Label610.Text = "m"
        Me.Label610.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label608
        '
        Me.Label608.Location = New System.Drawing.Point(16, 72)
        Me.Label608.Name = "Label608"
        Me.Label608.Size = New System.Drawing.Size(168, 24)
        Me.Label608.TabIndex = 5
        Me.Label608.Text = "Superficie captante"
        Me.Label608.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label770
        '
        Me.Label770.Location = New System.Drawing.Point(296, 152)
        Me.Label770.Name = "Label770"
        Me.Label770.Size = New System.Drawing.Size(144, 24)
        Me.Label770.TabIndex = 74
        Me.Label770.Text = "Energia Termica prodotta"
        Me.Label770.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label770.Visible = False
        '
        'Label323
        '
        Me.Label323.Location = New System.Drawing.Point(296, 120)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(144, 24)
        Me.Label323.TabIndex = 71
        Me.Label323.Text = "Efficienza"
        Me.Label323.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label323.Visible = False
        '
        'GroupBox62
        '
        Me.GroupBox62.Location = New System.Drawing.Point(16, 104)
        Me.GroupBox62.Name = "GroupBox62"
        Me.GroupBox62.Size = New System.Drawing.Size(336, 104)
        Me.GroupBox62.TabIndex = 3
        Me.GroupBox62.TabStop = False
        Me.GroupBox62.Text = "Proprietà collettore"
        '
        'CheckBox52
        '
        Me.CheckBox52.Location = New System.Drawing.Point(16, 96)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(96, 24)
        Me.CheckBox52.TabIndex = 3
        Me.CheckBox52.Text = "Solare termico"
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.TextBox86)
        Me.GroupBox25.Controls.Add(Me.ComboBox52)
        Me.GroupBox25.Controls.Add(Me.Label274)
        Me.GroupBox25.Controls.Add(Me.ComboBox56)
        Me.GroupBox25.Controls.Add(Me.Label277)
        Me.GroupBox25.Controls.Add(Me.Label284)
        Me.GroupBox25.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(688, 340)
        Me.GroupBox25.TabIndex = 0
        Me.GroupBox25.TabStop = False
        '
        'TextBox86
        '
        Me.TextBox86.Location = New System.Drawing.Point(216, 72)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(64, 20)
        Me.TextBox86.TabIndex = 2
        Me.TextBox86.Text = ""
        Me.TextBox86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox52
        '
        Me.ComboBox52.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox52.Location = New System.Drawing.Point(216, 48)
        Me.ComboBox52.Name = "ComboBox52"
        Me.ComboBox52.Size = New System.Drawing.Size(272, 21)
        Me.ComboBox52.TabIndex = 1
        '
        'Label274
        '
        Me.Label274.Location = New System.Drawing.Point(16, 48)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(96, 24)
        Me.Label274.TabIndex = 159
        Me.Label274.Text = "Versione"
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox56
        '
        Me.ComboBox56.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox56.Items.AddRange(New Object() {"Generatore a gas di tipo istantaneo", "Generatore a gas ad accumulo", "Bollitore elettrico ad accumulo", "Bollitore ad accumulo a fuoco diretto"})
        Me.ComboBox56.Location = New System.Drawing.Point(216, 24)
        Me.ComboBox56.Name = "ComboBox56"
        Me.ComboBox56.Size = New System.Drawing.Size(272, 21)
        Me.ComboBox56.TabIndex = 0
        '
        'Label277
        '
        Me.Label277.Location = New System.Drawing.Point(16, 24)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(96, 24)
        Me.Label277.TabIndex = 153
        Me.Label277.Text = "Tipo di impianto"
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label284
        '
        Me.Label284.Location = New System.Drawing.Point(16, 72)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(208, 24)
        Me.Label284.TabIndex = 16
        Me.Label284.Text = "Rendimento del sistema di generazione"
        Me.Label284.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button166
        '
        Me.Button166.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button166.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button166.Image = CType(resources.GetObject("Button166.Image"), System.Drawing.Image)
        Me.Button166.Location = New System.Drawing.Point(16, 448)
        Me.Button166.Name = "Button166"
        Me.Button166.Size = New System.Drawing.Size(72, 32)
        Me.Button166.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Button166, "Riscaldamento")
        '
        'Label102
        '
        Me.Label102.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label102.Location = New System.Drawing.Point(16, 8)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(704, 40)
        Me.Label102.TabIndex = 37
        Me.Label102.Text = "Acqua Calda Sanitaria"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button49
        '
        Me.Button49.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.Image = CType(resources.GetObject("Button49.Image"), System.Drawing.Image)
        Me.Button49.Location = New System.Drawing.Point(640, 448)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(72, 32)
        Me.Button49.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Button49, "Energia Elettrica - Salva")
        '
        'Panel141
        '
        Me.Panel141.Location = New System.Drawing.Point(648, 456)
        Me.Panel141.Name = "Panel141"
        Me.Panel141.Size = New System.Drawing.Size(72, 32)
        Me.Panel141.TabIndex = 60
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.RadioButton28)
        Me.GroupBox38.Controls.Add(Me.RadioButton47)
        Me.GroupBox38.Location = New System.Drawing.Point(16, 48)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(312, 112)
        Me.GroupBox38.TabIndex = 43
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "Impianto di acqua calda sanitaria"
        Me.GroupBox38.Visible = False
        '
        'RadioButton28
        '
        Me.RadioButton28.Location = New System.Drawing.Point(32, 64)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(152, 24)
        Me.RadioButton28.TabIndex = 24
        Me.RadioButton28.Text = "Boiler elettrico"
        '
        'RadioButton47
        '
        Me.RadioButton47.Checked = True
        Me.RadioButton47.Location = New System.Drawing.Point(32, 32)
        Me.RadioButton47.Name = "RadioButton47"
        Me.RadioButton47.Size = New System.Drawing.Size(152, 24)
        Me.RadioButton47.TabIndex = 23
        Me.RadioButton47.TabStop = True
        Me.RadioButton47.Text = "Boiler"
        '
        'Panel29
        '
        Me.Panel29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel29.AutoScroll = True
        Me.Panel29.BackColor = System.Drawing.SystemColors.Control
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel29.Controls.Add(Me.Label45)
        Me.Panel29.Controls.Add(Me.Button35)
        Me.Panel29.Controls.Add(Me.GroupBox32)
        Me.Panel29.Controls.Add(Me.Panel139)
        Me.Panel29.Controls.Add(Me.TabControl3)
        Me.Panel29.Controls.Add(Me.GroupBox16)
        Me.Panel29.Controls.Add(Me.GroupBox31)
        Me.Panel29.Location = New System.Drawing.Point(8, 8)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(728, 496)
        Me.Panel29.TabIndex = 0
        Me.Panel29.TabStop = True
        '
        'Label45
        '
        Me.Label45.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label45.Location = New System.Drawing.Point(16, 8)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(704, 40)
        Me.Label45.TabIndex = 37
        Me.Label45.Text = "Riscaldamento"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button35
        '
        Me.Button35.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.Image = CType(resources.GetObject("Button35.Image"), System.Drawing.Image)
        Me.Button35.Location = New System.Drawing.Point(640, 448)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(72, 32)
        Me.Button35.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Button35, "Acqua Calda Sanitaria - Salva")
        '
        'GroupBox32
        '
        Me.GroupBox32.Location = New System.Drawing.Point(472, 464)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(136, 16)
        Me.GroupBox32.TabIndex = 2
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Personalizza Impianto"
        Me.GroupBox32.Visible = False
        '
        'Panel139
        '
        Me.Panel139.Location = New System.Drawing.Point(648, 456)
        Me.Panel139.Name = "Panel139"
        Me.Panel139.Size = New System.Drawing.Size(72, 32)
        Me.Panel139.TabIndex = 60
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage4)
        Me.TabControl3.Controls.Add(Me.TabPage1)
        Me.TabControl3.Controls.Add(Me.TabPage9)
        Me.TabControl3.Controls.Add(Me.TabPage5)
        Me.TabControl3.Controls.Add(Me.TabPage3)
        Me.TabControl3.Controls.Add(Me.TabPage8)
        Me.TabControl3.Location = New System.Drawing.Point(16, 160)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(696, 280)
        Me.TabControl3.TabIndex = 2
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TextBox18)
        Me.TabPage4.Controls.Add(Me.Label149)
        Me.TabPage4.Controls.Add(Me.GroupBox23)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(688, 254)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = "Recuperatore di calore"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(208, 32)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(48, 20)
        Me.TextBox18.TabIndex = 0
        Me.TextBox18.Text = "0"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label149
        '
        Me.Label149.Location = New System.Drawing.Point(24, 32)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(208, 24)
        Me.Label149.TabIndex = 9
        Me.Label149.Text = "Efficienza recuperatore di calore"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.Label804)
        Me.GroupBox23.Controls.Add(Me.Label803)
        Me.GroupBox23.Controls.Add(Me.Button186)
        Me.GroupBox23.Controls.Add(Me.Label802)
        Me.GroupBox23.Controls.Add(Me.TextBox181)
        Me.GroupBox23.Controls.Add(Me.Label801)
        Me.GroupBox23.Controls.Add(Me.Label799)
        Me.GroupBox23.Controls.Add(Me.TextBox180)
        Me.GroupBox23.Controls.Add(Me.Label800)
        Me.GroupBox23.Controls.Add(Me.PictureBox123)
        Me.GroupBox23.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(672, 240)
        Me.GroupBox23.TabIndex = 0
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Recuperatore di calore"
        '
        'Label804
        '
        Me.Label804.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label804.Location = New System.Drawing.Point(504, 152)
        Me.Label804.Name = "Label804"
        Me.Label804.Size = New System.Drawing.Size(32, 8)
    End Sub


End Class

Imports System.Math
Imports System.Data.OleDb
Imports Microsoft.Office.Interop.Excel
Imports System.Environment
Imports DbAccess
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Drawing.Printing
Imports FileZenrotia
Imports System.Resources

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart22()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        '
        'Label804
        '
        Me.Label804.TabIndex = 153
        Me.Label804.Text = "NH-R"
        Me.Label804.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label803
        '
        Me.Label803.Location = New System.Drawing.Point(360, 136)
        Me.Label803.Name = "Label803"
        Me.Label803.Size = New System.Drawing.Size(208, 24)
        Me.Label803.TabIndex = 152
        Me.Label803.Text = "Verifica del bilancio mensile Q"
        Me.Label803.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button186
        '
        Me.Button186.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button186.Image = CType(resources.GetObject("Button186.Image"), System.Drawing.Image)
        Me.Button186.Location = New System.Drawing.Point(592, 136)
        Me.Button186.Name = "Button186"
        Me.Button186.Size = New System.Drawing.Size(48, 20)
        Me.Button186.TabIndex = 3
        '
        'Label802
        '
        Me.Label802.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label802.Location = New System.Drawing.Point(640, 160)
        Me.Label802.Name = "Label802"
        Me.Label802.Size = New System.Drawing.Size(24, 24)
        Me.Label802.TabIndex = 150
        Me.Label802.Text = "h"
        Me.Label802.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox181
        '
        Me.TextBox181.Location = New System.Drawing.Point(592, 160)
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New System.Drawing.Size(48, 20)
        Me.TextBox181.TabIndex = 1
        Me.TextBox181.Text = "0"
        Me.TextBox181.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label801
        '
        Me.Label801.Location = New System.Drawing.Point(360, 160)
        Me.Label801.Name = "Label801"
        Me.Label801.Size = New System.Drawing.Size(208, 24)
        Me.Label801.TabIndex = 149
        Me.Label801.Text = "Ore di funzionamento medie giornaliere"
        Me.Label801.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label799
        '
        Me.Label799.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label799.Location = New System.Drawing.Point(640, 184)
        Me.Label799.Name = "Label799"
        Me.Label799.Size = New System.Drawing.Size(24, 24)
        Me.Label799.TabIndex = 147
        Me.Label799.Text = "kW"
        Me.Label799.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox180
        '
        Me.TextBox180.Location = New System.Drawing.Point(592, 184)
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New System.Drawing.Size(48, 20)
        Me.TextBox180.TabIndex = 2
        Me.TextBox180.Text = "0"
        Me.TextBox180.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label800
        '
        Me.Label800.Location = New System.Drawing.Point(360, 184)
        Me.Label800.Name = "Label800"
        Me.Label800.Size = New System.Drawing.Size(208, 24)
        Me.Label800.TabIndex = 146
        Me.Label800.Text = "Potenza ausiliari"
        Me.Label800.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox123
        '
        Me.PictureBox123.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox123.Image = CType(resources.GetObject("PictureBox123.Image"), System.Drawing.Image)
        Me.PictureBox123.Location = New System.Drawing.Point(256, 26)
        Me.PictureBox123.Name = "PictureBox123"
        Me.PictureBox123.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox123.TabIndex = 144
        Me.PictureBox123.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox123, "In assenza di recuperatore di calore lasciare la casella vuota")
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox74)
        Me.TabPage1.Controls.Add(Me.Label91)
        Me.TabPage1.Controls.Add(Me.TextBox16)
        Me.TabPage1.Controls.Add(Me.Label90)
        Me.TabPage1.Controls.Add(Me.TextBox13)
        Me.TabPage1.Controls.Add(Me.Label82)
        Me.TabPage1.Controls.Add(Me.GroupBox30)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(688, 254)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "Sistema di emissione"
        '
        'GroupBox74
        '
        Me.GroupBox74.Controls.Add(Me.RadioButton72)
        Me.GroupBox74.Controls.Add(Me.RadioButton73)
        Me.GroupBox74.Location = New System.Drawing.Point(352, 96)
        Me.GroupBox74.Name = "GroupBox74"
        Me.GroupBox74.Size = New System.Drawing.Size(296, 88)
        Me.GroupBox74.TabIndex = 149
        Me.GroupBox74.TabStop = False
        Me.GroupBox74.Text = "Tipo di funzionamento"
        '
        'RadioButton72
        '
        Me.RadioButton72.Location = New System.Drawing.Point(16, 56)
        Me.RadioButton72.Name = "RadioButton72"
        Me.RadioButton72.Size = New System.Drawing.Size(248, 24)
        Me.RadioButton72.TabIndex = 0
        Me.RadioButton72.Text = "Sistema asservito alla produzione di calore"
        '
        'RadioButton73
        '
        Me.RadioButton73.Checked = True
        Me.RadioButton73.Location = New System.Drawing.Point(16, 24)
        Me.RadioButton73.Name = "RadioButton73"
        Me.RadioButton73.Size = New System.Drawing.Size(224, 24)
        Me.RadioButton73.TabIndex = 1
        Me.RadioButton73.TabStop = True
        Me.RadioButton73.Text = "Sistema con funzionamento continuo"
        '
        'Label91
        '
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label91.Location = New System.Drawing.Point(648, 192)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(24, 24)
        Me.Label91.TabIndex = 9
        Me.Label91.Text = "kW"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(600, 192)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(48, 20)
        Me.TextBox16.TabIndex = 1
        Me.TextBox16.Text = "0"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(368, 192)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(208, 24)
        Me.Label90.TabIndex = 7
        Me.Label90.Text = "Potenza ausiliari"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(600, 216)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(48, 20)
        Me.TextBox13.TabIndex = 2
        Me.TextBox13.Text = ""
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(368, 216)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(208, 24)
        Me.Label82.TabIndex = 5
        Me.Label82.Text = "Rendimento dei terminali di erogazione"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.RadioButton59)
        Me.GroupBox30.Controls.Add(Me.RadioButton58)
        Me.GroupBox30.Controls.Add(Me.RadioButton57)
        Me.GroupBox30.Controls.Add(Me.RadioButton56)
        Me.GroupBox30.Controls.Add(Me.RadioButton55)
        Me.GroupBox30.Controls.Add(Me.RadioButton11)
        Me.GroupBox30.Controls.Add(Me.RadioButton12)
        Me.GroupBox30.Controls.Add(Me.RadioButton13)
        Me.GroupBox30.Controls.Add(Me.RadioButton35)
        Me.GroupBox30.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(672, 240)
        Me.GroupBox30.TabIndex = 1
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Terminali di erogazione"
        '
        'RadioButton59
        '
        Me.RadioButton59.Location = New System.Drawing.Point(16, 184)
        Me.RadioButton59.Name = "RadioButton59"
        Me.RadioButton59.Size = New System.Drawing.Size(152, 24)
        Me.RadioButton59.TabIndex = 160
        Me.RadioButton59.Text = "Pannelli a parete"
        '
        'RadioButton58
        '
        Me.RadioButton58.Location = New System.Drawing.Point(16, 208)
        Me.RadioButton58.Name = "RadioButton58"
        Me.RadioButton58.Size = New System.Drawing.Size(168, 24)
        Me.RadioButton58.TabIndex = 159
        Me.RadioButton58.Text = "Pannelli annegati a soffitto"
        '
        'RadioButton57
        '
        Me.RadioButton57.Location = New System.Drawing.Point(16, 136)
        Me.RadioButton57.Name = "RadioButton57"
        Me.RadioButton57.Size = New System.Drawing.Size(216, 24)
        Me.RadioButton57.TabIndex = 158
        Me.RadioButton57.Text = "Pannelli isolati annegati a pavimento"
        '
        'RadioButton56
        '
        Me.RadioButton56.Location = New System.Drawing.Point(16, 112)
        Me.RadioButton56.Name = "RadioButton56"
        Me.RadioButton56.Size = New System.Drawing.Size(192, 24)
        Me.RadioButton56.TabIndex = 157
        Me.RadioButton56.Text = "Bocchette in sistemi ad aria calda"
        '
        'RadioButton55
        '
        Me.RadioButton55.Location = New System.Drawing.Point(16, 40)
        Me.RadioButton55.Name = "RadioButton55"
        Me.RadioButton55.Size = New System.Drawing.Size(216, 24)
        Me.RadioButton55.TabIndex = 156
        Me.RadioButton55.Text = "Radiatori su parete interna"
        '
        'RadioButton11
        '
        Me.RadioButton11.Location = New System.Drawing.Point(16, 160)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(192, 24)
        Me.RadioButton11.TabIndex = 155
        Me.RadioButton11.Text = "Pannelli annegati a pavimento"
        '
        'RadioButton12
        '
        Me.RadioButton12.Location = New System.Drawing.Point(16, 64)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(144, 24)
        Me.RadioButton12.TabIndex = 153
        Me.RadioButton12.Text = "Ventilconvettori"
        '
        'RadioButton13
        '
        Me.RadioButton13.Checked = True
        Me.RadioButton13.Location = New System.Drawing.Point(16, 16)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(216, 24)
        Me.RadioButton13.TabIndex = 154
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Text = "Radiatori su parete esterna isolata"
        '
        'RadioButton35
        '
        Me.RadioButton35.Location = New System.Drawing.Point(16, 88)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(144, 24)
        Me.RadioButton35.TabIndex = 152
        Me.RadioButton35.Text = "Termoconvettori"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.RadioButton70)
        Me.GroupBox6.Controls.Add(Me.RadioButton69)
        Me.GroupBox6.Controls.Add(Me.RadioButton60)
        Me.GroupBox6.Controls.Add(Me.RadioButton61)
        Me.GroupBox6.Controls.Add(Me.RadioButton62)
        Me.GroupBox6.Controls.Add(Me.RadioButton63)
        Me.GroupBox6.Controls.Add(Me.RadioButton64)
        Me.GroupBox6.Controls.Add(Me.RadioButton65)
        Me.GroupBox6.Controls.Add(Me.RadioButton66)
        Me.GroupBox6.Controls.Add(Me.RadioButton67)
        Me.GroupBox6.Controls.Add(Me.RadioButton68)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(672, 240)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Terminali di erogazione"
        '
        'RadioButton70
        '
        Me.RadioButton70.Location = New System.Drawing.Point(344, 40)
        Me.RadioButton70.Name = "RadioButton70"
        Me.RadioButton70.Size = New System.Drawing.Size(192, 24)
        Me.RadioButton70.TabIndex = 162
        Me.RadioButton70.Text = "Pannelli a pavimento (isolati)"
        '
        'RadioButton69
        '
        Me.RadioButton69.Location = New System.Drawing.Point(344, 16)
        Me.RadioButton69.Name = "RadioButton69"
        Me.RadioButton69.Size = New System.Drawing.Size(192, 24)
        Me.RadioButton69.TabIndex = 161
        Me.RadioButton69.Text = "Pannelli annegati a pavimento"
        '
        'RadioButton60
        '
        Me.RadioButton60.Location = New System.Drawing.Point(16, 208)
        Me.RadioButton60.Name = "RadioButton60"
        Me.RadioButton60.Size = New System.Drawing.Size(152, 24)
        Me.RadioButton60.TabIndex = 160
        Me.RadioButton60.Text = "Riscaldatore ad infrarossi"
        '
        'RadioButton61
        '
        Me.RadioButton61.Location = New System.Drawing.Point(16, 184)
        Me.RadioButton61.Name = "RadioButton61"
        Me.RadioButton61.Size = New System.Drawing.Size(200, 24)
        Me.RadioButton61.TabIndex = 159
        Me.RadioButton61.Text = "Strisce radianti a fuoco diretto"
        '
        'RadioButton62
        '
        Me.RadioButton62.Location = New System.Drawing.Point(16, 136)
        Me.RadioButton62.Name = "RadioButton62"
        Me.RadioButton62.Size = New System.Drawing.Size(312, 24)
        Me.RadioButton62.TabIndex = 158
        Me.RadioButton62.Text = "Generatore d'aria calda singolo pensile a condensazione"
        '
        'RadioButton63
        '
        Me.RadioButton63.Location = New System.Drawing.Point(16, 112)
        Me.RadioButton63.Name = "RadioButton63"
        Me.RadioButton63.Size = New System.Drawing.Size(192, 24)
        Me.RadioButton63.TabIndex = 157
        Me.RadioButton63.Text = "Aerotermi ad acqua a parete"
        '
        'RadioButton64
        '
        Me.RadioButton64.Location = New System.Drawing.Point(16, 40)
        Me.RadioButton64.Name = "RadioButton64"
        Me.RadioButton64.Size = New System.Drawing.Size(216, 24)
        Me.RadioButton64.TabIndex = 156
        Me.RadioButton64.Text = "Generatore d'aria calda canalizzato"
        '
        'RadioButton65
        '
        Me.RadioButton65.Location = New System.Drawing.Point(16, 160)
        Me.RadioButton65.Name = "RadioButton65"
        Me.RadioButton65.Size = New System.Drawing.Size(272, 24)
        Me.RadioButton65.TabIndex = 155
        Me.RadioButton65.Text = "Strisce radianti ad acqua o vapore"
        '
        'RadioButton66
        '
        Me.RadioButton66.Location = New System.Drawing.Point(16, 64)
        Me.RadioButton66.Name = "RadioButton66"
        Me.RadioButton66.Size = New System.Drawing.Size(232, 24)
        Me.RadioButton66.TabIndex = 153
        Me.RadioButton66.Text = "Generatore d'aria calda singolo pensile"
        '
        'RadioButton67
        '
        Me.RadioButton67.Checked = True
        Me.RadioButton67.Location = New System.Drawing.Point(16, 16)
        Me.RadioButton67.Name = "RadioButton67"
        Me.RadioButton67.Size = New System.Drawing.Size(352, 24)
        Me.RadioButton67.TabIndex = 0
        Me.RadioButton67.TabStop = True
        Me.RadioButton67.Text = "Generatore d'aria calda singolo a basamento non canalizzato"
        '
        'RadioButton68
        '
        Me.RadioButton68.Location = New System.Drawing.Point(16, 88)
        Me.RadioButton68.Name = "RadioButton68"
        Me.RadioButton68.Size = New System.Drawing.Size(216, 24)
        Me.RadioButton68.TabIndex = 152
        Me.RadioButton68.Text = "Aerotermi ad acqua pensili"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.GroupBox39)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(688, 254)
        Me.TabPage9.TabIndex = 1
        Me.TabPage9.Text = "Sistema di regolazione"
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.ComboBox24)
        Me.GroupBox39.Controls.Add(Me.Label244)
        Me.GroupBox39.Controls.Add(Me.ComboBox32)
        Me.GroupBox39.Controls.Add(Me.Label510)
        Me.GroupBox39.Controls.Add(Me.TextBox14)
        Me.GroupBox39.Controls.Add(Me.Label86)
        Me.GroupBox39.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(672, 240)
        Me.GroupBox39.TabIndex = 0
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Sistema di controllo"
        '
        'ComboBox24
        '
        Me.ComboBox24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox24.Location = New System.Drawing.Point(128, 56)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(224, 21)
        Me.ComboBox24.TabIndex = 1
        '
        'Label244
        '
        Me.Label244.Location = New System.Drawing.Point(16, 56)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(152, 24)
        Me.Label244.TabIndex = 158
        Me.Label244.Text = "Tipologia"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox32
        '
        Me.ComboBox32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox32.Items.AddRange(New Object() {"Regolazione manuale", "Climatica centralizzata", "Singolo ambiente", "Climatico e singolo ambiente", "Solo zona", "Climatico e zona"})
        Me.ComboBox32.Location = New System.Drawing.Point(128, 24)
        Me.ComboBox32.Name = "ComboBox32"
        Me.ComboBox32.Size = New System.Drawing.Size(224, 21)
        Me.ComboBox32.TabIndex = 0
        '
        'Label510
        '
        Me.Label510.Location = New System.Drawing.Point(16, 24)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(152, 24)
        Me.Label510.TabIndex = 21
        Me.Label510.Text = "Sistema di regolazione"
        Me.Label510.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(592, 208)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(48, 20)
        Me.TextBox14.TabIndex = 2
        Me.TextBox14.Text = ""
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(360, 208)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(208, 24)
        Me.Label86.TabIndex = 7
        Me.Label86.Text = "Rendimento del sistema di controllo"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox33)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(688, 254)
        Me.TabPage5.TabIndex = 5
        Me.TabPage5.Text = "Sistema di distribuzione"
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.GroupBox75)
        Me.GroupBox33.Controls.Add(Me.TextBox15)
        Me.GroupBox33.Controls.Add(Me.PictureBox125)
        Me.GroupBox33.Controls.Add(Me.ComboBox31)
        Me.GroupBox33.Controls.Add(Me.Label508)
        Me.GroupBox33.Controls.Add(Me.ComboBox47)
        Me.GroupBox33.Controls.Add(Me.Label81)
        Me.GroupBox33.Controls.Add(Me.ComboBox45)
        Me.GroupBox33.Controls.Add(Me.Label41)
        Me.GroupBox33.Controls.Add(Me.Label87)
        Me.GroupBox33.Controls.Add(Me.Label98)
        Me.GroupBox33.Controls.Add(Me.TextBox17)
        Me.GroupBox33.Controls.Add(Me.Label120)
        Me.GroupBox33.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(672, 240)
        Me.GroupBox33.TabIndex = 0
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Sistema di distribuzione"
        '
        'GroupBox75
        '
        Me.GroupBox75.Controls.Add(Me.RadioButton74)
        Me.GroupBox75.Controls.Add(Me.RadioButton75)
        Me.GroupBox75.Location = New System.Drawing.Point(344, 88)
        Me.GroupBox75.Name = "GroupBox75"
        Me.GroupBox75.Size = New System.Drawing.Size(296, 88)
        Me.GroupBox75.TabIndex = 156
        Me.GroupBox75.TabStop = False
        Me.GroupBox75.Text = "Tipo di funzionamento"
        '
        'RadioButton74
        '
        Me.RadioButton74.Location = New System.Drawing.Point(16, 56)
        Me.RadioButton74.Name = "RadioButton74"
        Me.RadioButton74.Size = New System.Drawing.Size(248, 24)
        Me.RadioButton74.TabIndex = 0
        Me.RadioButton74.Text = "Sistema asservito alla produzione di calore"
        '
        'RadioButton75
        '
        Me.RadioButton75.Checked = True
        Me.RadioButton75.Location = New System.Drawing.Point(16, 24)
        Me.RadioButton75.Name = "RadioButton75"
        Me.RadioButton75.Size = New System.Drawing.Size(224, 24)
        Me.RadioButton75.TabIndex = 1
        Me.RadioButton75.TabStop = True
        Me.RadioButton75.Text = "Sistema con funzionamento continuo"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(592, 208)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(48, 20)
        Me.TextBox15.TabIndex = 2
        Me.TextBox15.Text = ""
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox125
        '
        Me.PictureBox125.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox125.Image = CType(resources.GetObject("PictureBox125.Image"), System.Drawing.Image)
        Me.PictureBox125.Location = New System.Drawing.Point(296, 90)
        Me.PictureBox125.Name = "PictureBox125"
        Me.PictureBox125.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox125.TabIndex = 155
        Me.PictureBox125.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox125, "Anno di installazione impianto di distribuzione nel locale caldaia")
        '
        'ComboBox31
        '
        Me.ComboBox31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox31.Items.AddRange(New Object() {"Verticale. Montanti in traccia nei paramenti interni o nelle intercapedini. Tubazioni posteriori al 1994", "Verticale. Montanti in traccia nei paramenti interni o nelle intercapedini. Tubazioni installate tra il 1976 e il 1994", "Verticale. Montanti nelle intercapedini. Tubazioni precedenti al 1976", "Orizzontale"})
        Me.ComboBox31.Location = New System.Drawing.Point(128, 56)
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.Size = New System.Drawing.Size(528, 21)
        Me.ComboBox31.TabIndex = 0
        '
        'Label508
        '
        Me.Label508.Location = New System.Drawing.Point(16, 56)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(112, 24)
        Me.Label508.TabIndex = 18
        Me.Label508.Text = "Tipo di distribuzione"
        Me.Label508.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox47
        '
        Me.ComboBox47.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox47.Items.AddRange(New Object() {"prima del 1976", "dopo il 1976", "dopo il 1994"})
        Me.ComboBox47.Location = New System.Drawing.Point(128, 88)
        Me.ComboBox47.Name = "ComboBox47"
        Me.ComboBox47.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox47.TabIndex = 1
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(16, 88)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(160, 24)
        Me.Label81.TabIndex = 154
        Me.Label81.Text = "Anno di installazione "
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox45
        '
        Me.ComboBox45.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox45.Items.AddRange(New Object() {"Autonomo", "Centralizzato"})
        Me.ComboBox45.Location = New System.Drawing.Point(128, 24)
        Me.ComboBox45.Name = "ComboBox45"
        Me.ComboBox45.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox45.TabIndex = 0
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(16, 24)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(96, 24)
        Me.Label41.TabIndex = 153
        Me.Label41.Text = "Tipo di impianto"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(360, 208)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(208, 24)
        Me.Label87.TabIndex = 7
        Me.Label87.Text = "Rendimento di distribuzione"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Me.Label98.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label98.Location = New System.Drawing.Point(640, 184)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(24, 24)
        Me.Label98.TabIndex = 12
        Me.Label98.Text = "kW"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(592, 184)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(48, 20)
        Me.TextBox17.TabIndex = 1
        Me.TextBox17.Text = "0"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(360, 184)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(208, 24)
        Me.Label120.TabIndex = 10
        Me.Label120.Text = "Potenza ausiliari"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox12)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(688, 254)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "Sistema di accumulo"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.GroupBox78)
        Me.GroupBox12.Controls.Add(Me.PictureBox124)
        Me.GroupBox12.Controls.Add(Me.TextBox19)
        Me.GroupBox12.Controls.Add(Me.Label168)
        Me.GroupBox12.Controls.Add(Me.ComboBox48)
        Me.GroupBox12.Controls.Add(Me.Label162)
        Me.GroupBox12.Controls.Add(Me.Label163)
        Me.GroupBox12.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(672, 240)
        Me.GroupBox12.TabIndex = 0
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Sistema di accumulo"
        '
        'GroupBox78
        '
        Me.GroupBox78.Controls.Add(Me.RadioButton76)
        Me.GroupBox78.Controls.Add(Me.RadioButton77)
        Me.GroupBox78.Location = New System.Drawing.Point(344, 88)
        Me.GroupBox78.Name = "GroupBox78"
        Me.GroupBox78.Size = New System.Drawing.Size(296, 88)
        Me.GroupBox78.TabIndex = 157
        Me.GroupBox78.TabStop = False
        Me.GroupBox78.Text = "Tipo di funzionamento"
        '
        'RadioButton76
        '
        Me.RadioButton76.Location = New System.Drawing.Point(16, 56)
        Me.RadioButton76.Name = "RadioButton76"
        Me.RadioButton76.Size = New System.Drawing.Size(224, 24)
        Me.RadioButton76.TabIndex = 0
        Me.RadioButton76.Text = "Sistema con resistenza di backup"
        '
        'RadioButton77
        '
        Me.RadioButton77.Checked = True
        Me.RadioButton77.Location = New System.Drawing.Point(16, 24)
        Me.RadioButton77.Name = "RadioButton77"
        Me.RadioButton77.Size = New System.Drawing.Size(224, 24)
        Me.RadioButton77.TabIndex = 1
        Me.RadioButton77.TabStop = True
        Me.RadioButton77.Text = "Sistema senza resistenza di backup"
        '
        'PictureBox124
        '
        Me.PictureBox124.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox124.Image = CType(resources.GetObject("PictureBox124.Image"), System.Drawing.Image)
        Me.PictureBox124.Location = New System.Drawing.Point(280, 26)
        Me.PictureBox124.Name = "PictureBox124"
        Me.PictureBox124.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox124.TabIndex = 145
        Me.PictureBox124.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox124, "In assenza di sistema di accumulo lasciare la casella vuota")
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(592, 184)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(48, 20)
        Me.TextBox19.TabIndex = 1
        Me.TextBox19.Text = "0"
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label168
        '
        Me.Label168.Location = New System.Drawing.Point(360, 184)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(120, 24)
        Me.Label168.TabIndex = 139
        Me.Label168.Text = "Potenza ausiliari"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox48
        '
        Me.ComboBox48.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox48.Items.AddRange(New Object() {"", "da 10 fino a 50 litri", "da 50 a 200 litri", "da 200 a 1500 litri", "da 1500 a 10000 litri", "oltre 10000 litri"})
        Me.ComboBox48.Location = New System.Drawing.Point(128, 24)
        Me.ComboBox48.Name = "ComboBox48"
        Me.ComboBox48.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox48.TabIndex = 0
        '
        'Label162
        '
        Me.Label162.Location = New System.Drawing.Point(16, 24)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(120, 24)
        Me.Label162.TabIndex = 0
        Me.Label162.Text = "Volume di accumulo"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label163
        '
        Me.Label163.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label163.Location = New System.Drawing.Point(640, 184)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(24, 24)
        Me.Label163.TabIndex = 141
        Me.Label163.Text = "kW"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox1)
        Me.TabPage8.Controls.Add(Me.GroupBox53)
        Me.TabPage8.Controls.Add(Me.GroupBox54)
        Me.TabPage8.Controls.Add(Me.GroupBox2)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(688, 254)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "Generatore di calore"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox19)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(672, 240)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Pompa di calore"
        Me.GroupBox1.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadioButton54)
        Me.GroupBox5.Controls.Add(Me.RadioButton52)
        Me.GroupBox5.Controls.Add(Me.RadioButton53)
        Me.GroupBox5.Location = New System.Drawing.Point(16, 128)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(160, 104)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Tipo di scambio"
        '
        'RadioButton54
        '
        Me.RadioButton54.Location = New System.Drawing.Point(16, 72)
        Me.RadioButton54.Name = "RadioButton54"
        Me.RadioButton54.Size = New System.Drawing.Size(88, 18)
        Me.RadioButton54.TabIndex = 142
        Me.RadioButton54.TabStop = True
        Me.RadioButton54.Text = "acqua-acqua"
        '
        'RadioButton52
        '
        Me.RadioButton52.Location = New System.Drawing.Point(16, 48)
        Me.RadioButton52.Name = "RadioButton52"
        Me.RadioButton52.Size = New System.Drawing.Size(88, 18)
        Me.RadioButton52.TabIndex = 141
        Me.RadioButton52.TabStop = True
        Me.RadioButton52.Text = "terra-acqua"
        '
        'RadioButton53
        '
        Me.RadioButton53.Checked = True
        Me.RadioButton53.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButton53.Location = New System.Drawing.Point(16, 24)
        Me.RadioButton53.Name = "RadioButton53"
        Me.RadioButton53.Size = New System.Drawing.Size(112, 18)
        Me.RadioButton53.TabIndex = 140
        Me.RadioButton53.TabStop = True
        Me.RadioButton53.Text = "aria-acqua"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButton16)
        Me.GroupBox4.Controls.Add(Me.RadioButton17)
        Me.GroupBox4.Location = New System.Drawing.Point(16, 24)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(160, 96)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Tipo di generatore"
        '
        'RadioButton16
        '
        Me.RadioButton16.Location = New System.Drawing.Point(16, 48)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(88, 18)
        Me.RadioButton16.TabIndex = 141
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.Text = "a gas"
        '
        'RadioButton17
        '
        Me.RadioButton17.Checked = True
        Me.RadioButton17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButton17.Location = New System.Drawing.Point(16, 24)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(96, 18)
        Me.RadioButton17.TabIndex = 140
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.Text = "elettrico"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label238)
        Me.GroupBox19.Controls.Add(Me.Label237)
        Me.GroupBox19.Controls.Add(Me.TextBox30)
        Me.GroupBox19.Controls.Add(Me.Label234)
        Me.GroupBox19.Controls.Add(Me.TextBox25)
        Me.GroupBox19.Controls.Add(Me.Label232)
        Me.GroupBox19.Controls.Add(Me.Label126)
        Me.GroupBox19.Controls.Add(Me.TextBox29)
        Me.GroupBox19.Controls.Add(Me.Label236)
        Me.GroupBox19.Controls.Add(Me.Label231)
        Me.GroupBox19.Controls.Add(Me.Label233)
        Me.GroupBox19.Controls.Add(Me.Label228)
        Me.GroupBox19.Controls.Add(Me.Label235)
        Me.GroupBox19.Controls.Add(Me.Label230)
        Me.GroupBox19.Location = New System.Drawing.Point(184, 24)

    End Sub

End Class

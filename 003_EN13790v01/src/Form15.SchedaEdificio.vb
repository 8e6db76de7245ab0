Partial Public Class Form15
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form15))
        '
        'TabPage2
        '
        Me.TabPage2.Size = New System.Drawing.Size(656, 2274)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Edificio"
        '
        'Label143
        '
        Me.Label143.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label143.Location = New System.Drawing.Point(272, 264)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(96, 24)
        Me.Label143.TabIndex = 190
        Me.Label143.Text = "GG"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(200, 528)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(64, 20)
        Me.TextBox18.TabIndex = 188
        Me.TextBox18.Text = "50"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(8, 528)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(176, 24)
        Me.Label27.TabIndex = 189
        Me.Label27.Text = "Valore di progetto dell'umidità relativa interna"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox17
        '
        Me.TextBox17.Enabled = False
        Me.TextBox17.Location = New System.Drawing.Point(200, 496)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(64, 20)
        Me.TextBox17.TabIndex = 186
        Me.TextBox17.Text = "20"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox16
        '
        Me.TextBox16.Enabled = False
        Me.TextBox16.Location = New System.Drawing.Point(200, 476)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(64, 20)
        Me.TextBox16.TabIndex = 184
        Me.TextBox16.Text = ""
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(8, 480)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(176, 16)
        Me.Label25.TabIndex = 185
        Me.Label25.Text = "Superficie utile dell'edificio"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox15
        '
        Me.TextBox15.Enabled = False
        Me.TextBox15.Location = New System.Drawing.Point(200, 456)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(64, 20)
        Me.TextBox15.TabIndex = 182
        Me.TextBox15.Text = ""
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(8, 456)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(176, 24)
        Me.Label24.TabIndex = 183
        Me.Label24.Text = "Rapporto S/V"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox14
        '
        Me.TextBox14.Enabled = False
        Me.TextBox14.Location = New System.Drawing.Point(200, 424)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(64, 20)
        Me.TextBox14.TabIndex = 180
        Me.TextBox14.Text = ""
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(168, 288)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox2.TabIndex = 179
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "dell'aria esternasecondo norma UNI 5364 e successivi aggiornamenti")
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(168, 268)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.TabIndex = 178
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "della zona di insediamento, determinati in base al DPR 412/93")
        '
        'TextBox13
        '
        Me.TextBox13.Enabled = False
        Me.TextBox13.Location = New System.Drawing.Point(200, 284)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(64, 20)
        Me.TextBox13.TabIndex = 176
        Me.TextBox13.Text = ""
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(200, 328)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(400, 32)
        Me.Label19.TabIndex = 175
        Me.Label19.Text = "DATI TECNICI E COSTRUTTIVI DELL'EDIFICIO (O DEL COMPLESSO DI EDIFICI) E DELLE REL" & _
        "ATIVE STRUTTURE"
        '
        'TextBox12
        '
        Me.TextBox12.Enabled = False
        Me.TextBox12.Location = New System.Drawing.Point(200, 376)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(64, 20)
        Me.TextBox12.TabIndex = 173
        Me.TextBox12.Text = ""
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(200, 232)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(400, 24)
        Me.Label18.TabIndex = 172
        Me.Label18.Text = "PARAMETRI CLIMATICI DELLA LOCALITA'"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(200, 168)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(408, 48)
        Me.Label17.TabIndex = 171
        Me.Label17.Text = "Elaborati grafici relativi ad eventuali sistemi solari passivi specificatamente p" & _
        "rogettati per favorire lo sfruttamento degli apporti solari"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(200, 128)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(408, 48)
        Me.Label16.TabIndex = 169
        Me.Label16.Text = "Prospetti e sezioni degli edifici con evidenziazione dei sistemi di protezione so" & _
        "lare"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(200, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(408, 48)
        Me.Label15.TabIndex = 167
        Me.Label15.Text = "Gli elementi tipologici forniti, al solo scopo di supportare la presente relazion" & _
        "e tecnica, sono i seguenti:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(208, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(400, 23)
        Me.Label14.TabIndex = 166
        Me.Label14.Text = "FATTORI TIPOLOGICI DELL'EDIFICIO (O DEL COMPLESSO DI EDIFICI)"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Location = New System.Drawing.Point(184, 8)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(16, 568)
        Me.Panel2.TabIndex = 163
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(8, -48)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(88, 632)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(200, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(408, 48)
        Me.Label12.TabIndex = 165
        Me.Label12.Text = "Piante di ciascun piano degli edifici con orientamento e indicazione d'uso preval" & _
        "ente dei singoli locali"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox11
        '
        Me.TextBox11.Enabled = False
        Me.TextBox11.Location = New System.Drawing.Point(200, 264)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(64, 20)
        Me.TextBox11.TabIndex = 161
        Me.TextBox11.Text = ""
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 264)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(152, 24)
        Me.Label13.TabIndex = 162
        Me.Label13.Text = "Gradi giorno"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(168, 96)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(40, 24)
        Me.CheckBox2.TabIndex = 164
        Me.CheckBox2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(168, 176)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(40, 24)
        Me.CheckBox4.TabIndex = 170
        Me.CheckBox4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(168, 136)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(40, 24)
        Me.CheckBox3.TabIndex = 168
        Me.CheckBox3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(8, 288)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(168, 16)
        Me.Label21.TabIndex = 177
        Me.Label21.Text = "Temperatura minima di progetto"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(8, 376)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(176, 40)
        Me.Label20.TabIndex = 174
        Me.Label20.Text = "Volume delle parti di edificio abitabili o agibili al lordo delle strutture che l" & _
        "i delimitano (V)"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(8, 424)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(176, 32)
        Me.Label23.TabIndex = 181
        Me.Label23.Text = "Superficie esterna che delimita il volume (S)"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(8, 496)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(176, 32)
        Me.Label26.TabIndex = 187
        Me.Label26.Text = "Valore di progetto della temperatura interna"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label144
        '
        Me.Label144.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label144.Location = New System.Drawing.Point(272, 288)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(96, 16)
        Me.Label144.TabIndex = 191
        Me.Label144.Text = "°C"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label148
        '
        Me.Label148.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label148.Location = New System.Drawing.Point(272, 496)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(96, 24)
        Me.Label148.TabIndex = 191
        Me.Label148.Text = "°C"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label149
        '
        Me.Label149.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label149.Location = New System.Drawing.Point(272, 528)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(96, 24)
        Me.Label149.TabIndex = 191
        Me.Label149.Text = "%"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label150
        '
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label150.Location = New System.Drawing.Point(284, 376)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(12, 16)
        Me.Label150.TabIndex = 191
        Me.Label150.Text = "3"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label145
        '
        Me.Label145.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label145.Location = New System.Drawing.Point(272, 376)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(96, 24)
        Me.Label145.TabIndex = 191
        Me.Label145.Text = "m"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label151
        '
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label151.Location = New System.Drawing.Point(284, 426)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(12, 10)
        Me.Label151.TabIndex = 192
        Me.Label151.Text = "2"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label146
        '
        Me.Label146.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label146.Location = New System.Drawing.Point(272, 424)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(96, 24)
        Me.Label146.TabIndex = 191
        Me.Label146.Text = "m"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label152
        '
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label152.Location = New System.Drawing.Point(284, 480)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(12, 10)
        Me.Label152.TabIndex = 192
        Me.Label152.Text = "2"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label147
        '
        Me.Label147.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label147.Location = New System.Drawing.Point(272, 480)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(96, 16)
        Me.Label147.TabIndex = 191
        Me.Label147.Text = "m"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label153
        '
        Me.Label153.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label153.Location = New System.Drawing.Point(272, 456)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(96, 24)
        Me.Label153.TabIndex = 192
        Me.Label153.Text = "1/m"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage3
        '
        Me.TabPage3.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox13, Me.GroupBox11, Me.GroupBox9, Me.GroupBox7, Me.GroupBox5, Me.Label29, Me.GroupBox4, Me.Label28, Me.GroupBox15, Me.GroupBox17, Me.GroupBox19, Me.GroupBox21, Me.GroupBox23, Me.Label72, Me.GroupBox25, Me.Label76, Me.GroupBox27})
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(656, 2274)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Impianti"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.AddRange(New System.Windows.Forms.Control() {Me.PictureBox14, Me.TextBox51, Me.Label63, Me.Panel8})
        Me.GroupBox13.Location = New System.Drawing.Point(8, 1336)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(640, 72)
        Me.GroupBox13.TabIndex = 179
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "f) Condotti di evacuazione dei prodotti della combustione"
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(168, 28)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox14.TabIndex = 198
        Me.PictureBox14.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox14, "indicare con quale norma è stato eseguito il dimensionamento")
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(200, 24)
        Me.TextBox51.MaxLength = 254
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(432, 20)
        Me.TextBox51.TabIndex = 175
        Me.TextBox51.Text = ""
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(24, 16)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(136, 48)
        Me.Label63.TabIndex = 174
        Me.Label63.Text = "Descrizione e caratteristiche principali"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel8
        '
        Me.Panel8.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox14})
        Me.Panel8.Location = New System.Drawing.Point(192, 16)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(8, 40)
        Me.Panel8.TabIndex = 176
        '
        'GroupBox14
        '
        Me.GroupBox14.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox14.TabIndex = 0
        Me.GroupBox14.TabStop = False
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label192, Me.PictureBox12, Me.Label60, Me.TextBox48, Me.PictureBox11, Me.TextBox46, Me.Label58, Me.TextBox47, Me.Label59, Me.Panel7})
        Me.GroupBox11.Location = New System.Drawing.Point(8, 1232)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(640, 100)
        Me.GroupBox11.TabIndex = 178
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "e) Terminali di erogazione dell'energia termica"
        '
        'Label192
        '
        Me.Label192.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label192.Location = New System.Drawing.Point(592, 64)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(28, 24)
        Me.Label192.TabIndex = 202
        Me.Label192.Text = "kW"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(168, 68)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox12.TabIndex = 201
        Me.PictureBox12.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox12, "quando applicabile")
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(16, 64)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(144, 16)
        Me.Label60.TabIndex = 200
        Me.Label60.Text = "Potenza termica nominale"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(200, 64)
        Me.TextBox48.MaxLength = 254
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(384, 20)
        Me.TextBox48.TabIndex = 199
        Me.TextBox48.Text = ""
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(168, 28)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox11.TabIndex = 198
        Me.PictureBox11.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox11, "quando applicabile")
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(200, 44)
        Me.TextBox46.MaxLength = 254
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(432, 20)
        Me.TextBox46.TabIndex = 178
        Me.TextBox46.Text = ""
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(8, 48)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(176, 16)
        Me.Label58.TabIndex = 177
        Me.Label58.Text = "Tipo"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(200, 24)
        Me.TextBox47.MaxLength = 254
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(432, 20)
        Me.TextBox47.TabIndex = 175
        Me.TextBox47.Text = ""
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(24, 16)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(136, 40)
        Me.Label59.TabIndex = 174
        Me.Label59.Text = "Numero di apparecchi"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel7
        '
        Me.Panel7.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox12})
        Me.Panel7.Location = New System.Drawing.Point(192, 16)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(8, 72)
        Me.Panel7.TabIndex = 176
        '
        'GroupBox12
        '
        Me.GroupBox12.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox12.TabIndex = 0
        Me.GroupBox12.TabStop = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox44, Me.Label55, Me.TextBox45, Me.Label57, Me.Panel6})
        Me.GroupBox9.Location = New System.Drawing.Point(8, 1128)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(640, 100)
        Me.GroupBox9.TabIndex = 177
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "d) Dispositivi per la contabilizzazione del calore nelle singole unità immobiliari" & _
        " (solo per impianti centralizzati)"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(200, 44)
        Me.TextBox44.MaxLength = 254
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(432, 20)
        Me.TextBox44.TabIndex = 178
        Me.TextBox44.Text = ""
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(8, 48)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(176, 32)
        Me.Label55.TabIndex = 177
        Me.Label55.Text = "Descrizione sintetica del dispositivo"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(200, 24)
        Me.TextBox45.MaxLength = 254
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(432, 20)
        Me.TextBox45.TabIndex = 175
        Me.TextBox45.Text = ""
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(16, 16)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(168, 40)
        Me.Label57.TabIndex = 174
        Me.Label57.Text = "Numero di apparecchi"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel6
        '
        Me.Panel6.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox10})
        Me.Panel6.Location = New System.Drawing.Point(192, 16)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(8, 72)
        Me.Panel6.TabIndex = 176
        '
        'GroupBox10
        '
        Me.GroupBox10.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox10.TabIndex = 0
        Me.GroupBox10.TabStop = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.AddRange(New System.Windows.Forms.Control() {Me.PictureBox6, Me.Label48, Me.PictureBox10, Me.PictureBox9, Me.CheckBox6, Me.CheckBox5, Me.PictureBox7, Me.PictureBox8, Me.TextBox37, Me.Label49, Me.TextBox38, Me.TextBox39, Me.Label50, Me.TextBox40, Me.Label51, Me.TextBox41, Me.Label52, Me.TextBox42, Me.Label53, Me.TextBox43, Me.Label54, Me.Label56, Me.Panel5})
        Me.GroupBox7.Location = New System.Drawing.Point(8, 696)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox7.Size = New System.Drawing.Size(640, 424)
        Me.GroupBox7.TabIndex = 176
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "c) Specifiche relative ai sistemi di regolazione dell'impianto termico"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(168, 328)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox6.TabIndex = 197
        Me.PictureBox6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox6, "numero di apparecchi - descrizione sintetica delle funzioni")
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(8, 280)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(176, 40)
        Me.Label48.TabIndex = 196
        Me.Label48.Text = "Numero dei livelli di programmazione della temperatura nelle 24 ore"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(168, 240)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox10.TabIndex = 195
        Me.PictureBox10.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox10, "numero di apparecchi - descrizione sintetica delle funzioni")
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(168, 220)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox9.TabIndex = 194
        Me.PictureBox9.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox9, "descrizione sintetica delle funzioni")
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(208, 48)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.TabIndex = 193
        Me.CheckBox6.Text = "intermittente"
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(208, 24)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(232, 24)
        Me.CheckBox5.TabIndex = 192
        Me.CheckBox5.Text = "continua con attenuazione notturna"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(168, 124)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox7.TabIndex = 190
        Me.PictureBox7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox7, "centralina climatica - descrizione sintetica delle funzioni")
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(168, 80)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox8.TabIndex = 188
        Me.PictureBox8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox8, "descrizione sintetica delle funzioni")
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(200, 324)
        Me.TextBox37.MaxLength = 254
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(432, 20)
        Me.TextBox37.TabIndex = 187
        Me.TextBox37.Text = ""
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(16, 320)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(144, 96)
        Me.Label49.TabIndex = 186
        Me.Label49.Text = "Dispositivi per la regolazione automatica della temperatura ambiente nei singoli l" & _
        "ocali o nelle singole zone, ciascuna avente caratteristiche di uso ed esposizion" & _
        "i uniformi "
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(200, 276)
        Me.TextBox38.MaxLength = 254
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(432, 20)
        Me.TextBox38.TabIndex = 185
        Me.TextBox38.Text = ""
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(200, 236)
        Me.TextBox39.MaxLength = 254
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(432, 20)
        Me.TextBox39.TabIndex = 183
        Me.TextBox39.Text = ""
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(16, 240)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(144, 40)
        Me.Label50.TabIndex = 182
        Me.Label50.Text = "Regolatori climatici delle singole zone o unità immobiliari"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(200, 216)
        Me.TextBox40.MaxLength = 254
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(432, 20)
        Me.TextBox40.TabIndex = 181
        Me.TextBox40.Text = ""
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(24, 216)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(136, 24)
        Me.Label51.TabIndex = 180
        Me.Label51.Text = "Organi di attuazione"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(200, 172)
        Me.TextBox41.MaxLength = 254
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(432, 20)
        Me.TextBox41.TabIndex = 179
        Me.TextBox41.Text = ""
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(8, 176)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(176, 40)
        Me.Label52.TabIndex = 178
        Me.Label52.Text = "Numero dei livelli di programmazione della temperatura nelle 24 ore"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(200, 120)
        Me.TextBox42.MaxLength = 254
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(432, 20)
        Me.TextBox42.TabIndex = 177
        Me.TextBox42.Text = ""
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(8, 120)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(152, 48)
        Me.Label53.TabIndex = 176
        Me.Label53.Text = "Sistema di regolazione climatica in centrale termica (solo per impianti centralizz" & _
        "ati)"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(200, 76)
        Me.TextBox43.MaxLength = 254
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(432, 20)
        Me.TextBox43.TabIndex = 175
        Me.TextBox43.Text = ""
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(16, 72)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(144, 48)
        Me.Label54.TabIndex = 174
    End Sub

#End Region

End Class

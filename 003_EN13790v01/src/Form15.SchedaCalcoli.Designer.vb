Partial Class Form15
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form15))
        Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label72.Location = New System.Drawing.Point(208, 1912)
        Label72.Name = "Label72"
        Label72.Size = New System.Drawing.Size(400, 23)
        Label72.TabIndex = 203
        Label72.Text = "Impianti fotovoltaici"
        GroupBox25.Controls.Add(Label73)
        GroupBox25.Controls.Add(TextBox62)
        GroupBox25.Controls.Add(TextBox63)
        GroupBox25.Controls.Add(Label74)
        GroupBox25.Controls.Add(TextBox64)
        GroupBox25.Controls.Add(Label75)
        GroupBox25.Controls.Add(Panel14)
        GroupBox25.Location = New System.Drawing.Point(8, 1944)
        GroupBox25.Name = "GroupBox25"
        GroupBox25.Size = New System.Drawing.Size(640, 100)
        GroupBox25.TabIndex = 205
        GroupBox25.TabStop = False
        Label73.Location = New System.Drawing.Point(32, 64)
        Label73.Name = "Label73"
        Label73.Size = New System.Drawing.Size(152, 24)
        Label73.TabIndex = 200
        Label73.Text = "Schemi funzionali"
        Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        TextBox62.Location = New System.Drawing.Point(200, 64)
        TextBox62.MaxLength = 254
        TextBox62.Name = "TextBox62"
        TextBox62.Size = New System.Drawing.Size(432, 20)
        TextBox62.TabIndex = 199
        TextBox62.Text = ""
        TextBox63.Location = New System.Drawing.Point(200, 44)
        TextBox63.MaxLength = 254
        TextBox63.Name = "TextBox63"
        TextBox63.Size = New System.Drawing.Size(432, 20)
        TextBox63.TabIndex = 178
        TextBox63.Text = ""
        Label74.Location = New System.Drawing.Point(8, 48)
        Label74.Name = "Label74"
        Label74.Size = New System.Drawing.Size(176, 16)
        Label74.TabIndex = 177
        Label74.Text = "Caratteristiche tecniche"
        Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        TextBox64.Location = New System.Drawing.Point(200, 24)
        TextBox64.MaxLength = 254
        TextBox64.Name = "TextBox64"
        TextBox64.Size = New System.Drawing.Size(432, 20)
        TextBox64.TabIndex = 175
        TextBox64.Text = ""
        Label75.Location = New System.Drawing.Point(48, 16)
        Label75.Name = "Label75"
        Label75.Size = New System.Drawing.Size(136, 40)
        Label75.TabIndex = 174
        Label75.Text = "Descrizione"
        Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Panel14.Controls.Add(GroupBox26)
        Panel14.Location = New System.Drawing.Point(192, 16)
        Panel14.Name = "Panel14"
        Panel14.Size = New System.Drawing.Size(8, 72)
        Panel14.TabIndex = 176
        GroupBox26.Location = New System.Drawing.Point(0, -48)
        GroupBox26.Name = "GroupBox26"
        GroupBox26.Size = New System.Drawing.Size(88, 600)
        GroupBox26.TabIndex = 0
        GroupBox26.TabStop = False
        Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label76.Location = New System.Drawing.Point(200, 2064)
        Label76.Name = "Label76"
        Label76.Size = New System.Drawing.Size(400, 23)
        Label76.TabIndex = 204
        Label76.Text = "Altri impianti"
        GroupBox27.Controls.Add(TextBox67)
        GroupBox27.Controls.Add(Label79)
        GroupBox27.Controls.Add(Panel15)
        GroupBox27.Location = New System.Drawing.Point(8, 2096)
        GroupBox27.Name = "GroupBox27"
        GroupBox27.Size = New System.Drawing.Size(640, 88)
        GroupBox27.TabIndex = 206
        GroupBox27.TabStop = False
        TextBox67.Location = New System.Drawing.Point(200, 24)
        TextBox67.MaxLength = 254
        TextBox67.Name = "TextBox67"
        TextBox67.Size = New System.Drawing.Size(432, 20)
        TextBox67.TabIndex = 175
        TextBox67.Text = ""
        Label79.Location = New System.Drawing.Point(16, 24)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(168, 56)
        Label79.TabIndex = 174
        Label79.Text = "Descrizione e caratteristiche tecniche di apparecchiature, sistemi e impianti di r" & _
            "ilevante importanza funzionale"
        Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Panel15.Controls.Add(GroupBox28)
        Panel15.Location = New System.Drawing.Point(192, 16)
        Panel15.Name = "Panel15"
        Panel15.Size = New System.Drawing.Size(8, 64)
        Panel15.TabIndex = 176
        GroupBox28.Location = New System.Drawing.Point(0, -48)
        GroupBox28.Name = "GroupBox28"
        GroupBox28.Size = New System.Drawing.Size(88, 600)
        GroupBox28.TabIndex = 0
        GroupBox28.TabStop = False
        TabPage4.Controls.Add(GroupBox42)
        TabPage4.Controls.Add(GroupBox40)
        TabPage4.Controls.Add(GroupBox38)
        TabPage4.Controls.Add(GroupBox36)
        TabPage4.Controls.Add(GroupBox34)
        TabPage4.Controls.Add(GroupBox32)
        TabPage4.Controls.Add(Label77)
        TabPage4.Controls.Add(GroupBox29)
        TabPage4.Location = New System.Drawing.Point(4, 22)
        TabPage4.Name = "TabPage4"
        TabPage4.Size = New System.Drawing.Size(656, 2274)
        TabPage4.TabIndex = 3
        TabPage4.Text = "Calcoli"
        GroupBox42.Controls.Add(Label191)
        GroupBox42.Controls.Add(TextBox84)
        GroupBox42.Controls.Add(Label102)
        GroupBox42.Controls.Add(Panel23)
        GroupBox42.Location = New System.Drawing.Point(8, 1512)
        GroupBox42.Name = "GroupBox42"
        GroupBox42.Size = New System.Drawing.Size(640, 72)
        GroupBox42.TabIndex = 207
        GroupBox42.TabStop = False
        GroupBox42.Text = "g) Impianti fotovoltaici"
        Label191.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label191.Location = New System.Drawing.Point(568, 24)
        Label191.Name = "Label191"
        Label191.Size = New System.Drawing.Size(28, 24)
        Label191.TabIndex = 210
        Label191.Text = "%"
        Label191.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        TextBox84.Location = New System.Drawing.Point(200, 24)
        TextBox84.MaxLength = 254
        TextBox84.Name = "TextBox84"
        TextBox84.Size = New System.Drawing.Size(360, 20)
        TextBox84.TabIndex = 178
        TextBox84.Text = ""
        Label102.Location = New System.Drawing.Point(24, 16)
        Label102.Name = "Label102"
        Label102.Size = New System.Drawing.Size(160, 48)
        Label102.TabIndex = 177
        Label102.Text = "Percentuale di copertura del fabbisogno annuo"
        Label102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Panel23.Controls.Add(GroupBox43)
        Panel23.Location = New System.Drawing.Point(192, 16)
        Panel23.Name = "Panel23"
        Panel23.Size = New System.Drawing.Size(8, 40)
        Panel23.TabIndex = 179
        GroupBox43.Location = New System.Drawing.Point(0, -48)
        GroupBox43.Name = "GroupBox43"
        GroupBox43.Size = New System.Drawing.Size(88, 600)
        GroupBox43.TabIndex = 0
        GroupBox43.TabStop = False
        GroupBox40.Controls.Add(Label190)
        GroupBox40.Controls.Add(TextBox83)
        GroupBox40.Controls.Add(Label101)
        GroupBox40.Controls.Add(Panel22)
        GroupBox40.Location = New System.Drawing.Point(8, 1432)
        GroupBox40.Name = "GroupBox40"
        GroupBox40.Size = New System.Drawing.Size(640, 72)
        GroupBox40.TabIndex = 206
        GroupBox40.TabStop = False
        GroupBox40.Text = "f) Impianti solari termici per la produzione di acqua calda sanitaria"
        Label190.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label190.Location = New System.Drawing.Point(568, 24)
        Label190.Name = "Label190"
        Label190.Size = New System.Drawing.Size(28, 24)
        Label190.TabIndex = 210
        Label190.Text = "%"
        Label190.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        TextBox83.Location = New System.Drawing.Point(200, 24)
        TextBox83.MaxLength = 254
        TextBox83.Name = "TextBox83"
        TextBox83.Size = New System.Drawing.Size(360, 20)
        TextBox83.TabIndex = 178
        TextBox83.Text = ""
        Label101.Location = New System.Drawing.Point(24, 16)
        Label101.Name = "Label101"
        Label101.Size = New System.Drawing.Size(160, 48)
        Label101.TabIndex = 177
        Label101.Text = "Percentuale di copertura del fabbisogno annuo"
        Label101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Panel22.Controls.Add(GroupBox41)
        Panel22.Location = New System.Drawing.Point(192, 16)
        Panel22.Name = "Panel22"
        Panel22.Size = New System.Drawing.Size(8, 40)
        Panel22.TabIndex = 179
        GroupBox41.Location = New System.Drawing.Point(0, -48)
        GroupBox41.Name = "GroupBox41"
        GroupBox41.Size = New System.Drawing.Size(88, 600)
        GroupBox41.TabIndex = 0
        GroupBox41.TabStop = False
        GroupBox38.Controls.Add(Label181)
        GroupBox38.Controls.Add(Label182)
        GroupBox38.Controls.Add(PictureBox17)
        GroupBox38.Controls.Add(TextBox88)
        GroupBox38.Controls.Add(Label103)
        GroupBox38.Controls.Add(Panel21)
        GroupBox38.Location = New System.Drawing.Point(8, 1224)
        GroupBox38.Name = "GroupBox38"
        GroupBox38.Size = New System.Drawing.Size(640, 72)
        GroupBox38.TabIndex = 205
        GroupBox38.TabStop = False
        GroupBox38.Text = "d) Indice di prestazione energetica normalizzato per la climatizzazione invernale"
        Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label181.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label181.Location = New System.Drawing.Point(594, 26)
        Label181.Name = "Label181"
        Label181.Size = New System.Drawing.Size(8, 8)
        Label181.TabIndex = 234
        Label181.Text = "3"
        Label181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label182.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label182.Location = New System.Drawing.Point(568, 24)
        Label182.Name = "Label182"
        Label182.Size = New System.Drawing.Size(64, 24)
        Label182.TabIndex = 233
        Label182.Text = "kJ/m   GG"
        Label182.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        PictureBox17.BackColor = System.Drawing.SystemColors.Control
        PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        PictureBox17.Location = New System.Drawing.Point(168, 24)
        PictureBox17.Name = "PictureBox17"
        PictureBox17.Size = New System.Drawing.Size(16, 16)
        PictureBox17.TabIndex = 223
        PictureBox17.TabStop = False
        ToolTip1.SetToolTip(PictureBox17, "trasformazione del corrispondente dato calcolato al punto c)")
        TextBox88.Location = New System.Drawing.Point(200, 24)
        TextBox88.MaxLength = 254
        TextBox88.Name = "TextBox88"
        TextBox88.Size = New System.Drawing.Size(360, 20)
        TextBox88.TabIndex = 178
        TextBox88.Text = ""
        Label103.Location = New System.Drawing.Point(24, 16)
        Label103.Name = "Label103"
        Label103.Size = New System.Drawing.Size(136, 32)
        Label103.TabIndex = 177
        Label103.Text = "Valore di progetto"
        Label103.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Panel21.Controls.Add(GroupBox39)
        Panel21.Location = New System.Drawing.Point(192, 16)
        Panel21.Name = "Panel21"
        Panel21.Size = New System.Drawing.Size(8, 40)
        Panel21.TabIndex = 179
        GroupBox39.Location = New System.Drawing.Point(0, -48)
        GroupBox39.Name = "GroupBox39"
        GroupBox39.Size = New System.Drawing.Size(88, 600)
        GroupBox39.TabIndex = 0
        GroupBox39.TabStop = False
        GroupBox36.Controls.Add(Label186)
        GroupBox36.Controls.Add(Label187)
        GroupBox36.Controls.Add(Label188)
        GroupBox36.Controls.Add(Label189)
        GroupBox36.Controls.Add(Label183)
        GroupBox36.Controls.Add(Label98)
        GroupBox36.Controls.Add(Label99)
        GroupBox36.Controls.Add(Label100)
        GroupBox36.Controls.Add(TextBox85)
        GroupBox36.Controls.Add(TextBox86)
        GroupBox36.Controls.Add(TextBox87)
        GroupBox36.Controls.Add(Panel20)
        GroupBox36.Controls.Add(Label184)
        GroupBox36.Controls.Add(Label185)
        GroupBox36.Location = New System.Drawing.Point(8, 1304)
        GroupBox36.Name = "GroupBox36"
        GroupBox36.Size = New System.Drawing.Size(640, 120)
        GroupBox36.TabIndex = 204
        GroupBox36.TabStop = False
        GroupBox36.Text = "e) Indice di prestazione energetica per la produzione di acqua calda sanitaria"
        Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label186.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label186.Location = New System.Drawing.Point(596, 84)
        Label186.Name = "Label186"
        Label186.Size = New System.Drawing.Size(8, 8)
        Label186.TabIndex = 243
        Label186.Text = "e"
        Label186.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label187.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label187.Location = New System.Drawing.Point(568, 72)
        Label187.Name = "Label187"
        Label187.Size = New System.Drawing.Size(64, 24)
        Label187.TabIndex = 242
        Label187.Text = "kWh"
        Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label188.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label188.Location = New System.Drawing.Point(596, 60)
        Label188.Name = "Label188"
        Label188.Size = New System.Drawing.Size(8, 8)
        Label188.TabIndex = 241
        Label188.Text = "e"
        Label188.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label189.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label189.Location = New System.Drawing.Point(568, 48)
        Label189.Name = "Label189"
        Label189.Size = New System.Drawing.Size(64, 16)
        Label189.TabIndex = 240
        Label189.Text = "kWh"
        Label189.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label183.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label183.Location = New System.Drawing.Point(586, 24)
        Label183.Name = "Label183"
        Label183.Size = New System.Drawing.Size(8, 16)
        Label183.TabIndex = 238
        Label183.Text = "3"
        Label183.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label98.Location = New System.Drawing.Point(32, 72)
        Label98.Name = "Label98"
        Label98.Size = New System.Drawing.Size(152, 32)
        Label98.TabIndex = 204
        Label98.Text = "Fabbisogno di energia elettrica da produzione locale"
        Label98.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label99.Location = New System.Drawing.Point(8, 48)
        Label99.Name = "Label99"
        Label99.Size = New System.Drawing.Size(176, 24)
        Label99.TabIndex = 203
        Label99.Text = "Fabbisogno di energia elettrica da rete"
        Label99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label100.Location = New System.Drawing.Point(32, 24)
        Label100.Name = "Label100"
        Label100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label100.Size = New System.Drawing.Size(152, 24)
        Label100.TabIndex = 200
        Label100.Text = "Fabbisogno di combustibile"
        Label100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        TextBox85.Location = New System.Drawing.Point(200, 72)
        TextBox85.MaxLength = 254
        TextBox85.Name = "TextBox85"
        TextBox85.Size = New System.Drawing.Size(360, 20)
        TextBox85.TabIndex = 199
        TextBox85.Text = ""
        TextBox86.Location = New System.Drawing.Point(200, 44)
        TextBox86.MaxLength = 254
        TextBox86.Name = "TextBox86"
        TextBox86.Size = New System.Drawing.Size(360, 20)
        TextBox86.TabIndex = 178
        TextBox86.Text = ""
        TextBox87.Location = New System.Drawing.Point(200, 24)
        TextBox87.MaxLength = 254
        TextBox87.Name = "TextBox87"
        TextBox87.Size = New System.Drawing.Size(360, 20)
        TextBox87.TabIndex = 175
        TextBox87.Text = ""
        Panel20.Controls.Add(GroupBox37)
        Panel20.Location = New System.Drawing.Point(192, 16)
        Panel20.Name = "Panel20"
        Panel20.Size = New System.Drawing.Size(8, 88)
        Panel20.TabIndex = 176
        GroupBox37.Location = New System.Drawing.Point(0, -48)
        GroupBox37.Name = "GroupBox37"
        GroupBox37.Size = New System.Drawing.Size(88, 600)
        GroupBox37.TabIndex = 0
        GroupBox37.TabStop = False
        Label184.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label184.Location = New System.Drawing.Point(568, 24)
        Label184.Name = "Label184"
        Label184.Size = New System.Drawing.Size(64, 24)
        Label184.TabIndex = 237
        Label184.Text = "Nm"
        Label184.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label185.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label185.Location = New System.Drawing.Point(568, 24)
        Label185.Name = "Label185"
        Label185.Size = New System.Drawing.Size(28, 24)
        Label185.TabIndex = 236
        Label185.Text = "l/kg"
        Label185.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        GroupBox34.Controls.Add(Label179)
        GroupBox34.Controls.Add(Label180)
        GroupBox34.Controls.Add(Label177)
        GroupBox34.Controls.Add(Label178)
        GroupBox34.Controls.Add(Label172)
        GroupBox34.Controls.Add(Label173)
        GroupBox34.Controls.Add(Label170)
        GroupBox34.Controls.Add(Label171)
        GroupBox34.Controls.Add(Label93)
        GroupBox34.Controls.Add(Label94)
        GroupBox34.Controls.Add(TextBox78)
        GroupBox34.Controls.Add(TextBox79)
        GroupBox34.Controls.Add(Label95)
        GroupBox34.Controls.Add(TextBox80)
        GroupBox34.Controls.Add(TextBox81)
        GroupBox34.Controls.Add(Label96)
        GroupBox34.Controls.Add(TextBox82)
        GroupBox34.Controls.Add(Label97)
        GroupBox34.Controls.Add(Panel19)
        GroupBox34.Controls.Add(Label175)
        GroupBox34.Controls.Add(Label176)
        GroupBox34.Controls.Add(Label174)
        GroupBox34.Location = New System.Drawing.Point(8, 1016)
        GroupBox34.Name = "GroupBox34"
        GroupBox34.Size = New System.Drawing.Size(640, 200)
        GroupBox34.TabIndex = 203
        GroupBox34.TabStop = False
        GroupBox34.Text = "c) Indice di prestazione energetica per la climatizzazione invernale"
        Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label179.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label179.Location = New System.Drawing.Point(596, 166)
        Label179.Name = "Label179"
        Label179.Size = New System.Drawing.Size(8, 8)
        Label179.TabIndex = 239
        Label179.Text = "e"
        Label179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label180.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label180.Location = New System.Drawing.Point(568, 152)
        Label180.Name = "Label180"
        Label180.Size = New System.Drawing.Size(64, 24)
        Label180.TabIndex = 238
        Label180.Text = "kWh"
        Label180.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label177.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label177.Location = New System.Drawing.Point(596, 136)
        Label177.Name = "Label177"
        Label177.Size = New System.Drawing.Size(8, 8)
        Label177.TabIndex = 237
        Label177.Text = "e"
        Label177.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label178.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label178.Location = New System.Drawing.Point(568, 128)
        Label178.Name = "Label178"
        Label178.Size = New System.Drawing.Size(64, 16)
        Label178.TabIndex = 236
        Label178.Text = "kWh"
        Label178.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label172.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label172.Location = New System.Drawing.Point(606, 46)
        Label172.Name = "Label172"
        Label172.Size = New System.Drawing.Size(8, 8)
        Label172.TabIndex = 232
        Label172.Text = "2"
        Label172.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label173.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label173.Location = New System.Drawing.Point(568, 48)
        Label173.Name = "Label173"
        Label173.Size = New System.Drawing.Size(64, 16)
        Label173.TabIndex = 231
        Label173.Text = "kWh/m  a"
        Label173.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label170.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label170.Location = New System.Drawing.Point(606, 26)
        Label170.Name = "Label170"
        Label170.Size = New System.Drawing.Size(8, 8)
        Label170.TabIndex = 230
        Label170.Text = "2"
        Label170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label171.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label171.Location = New System.Drawing.Point(568, 24)
        Label171.Name = "Label171"
        Label171.Size = New System.Drawing.Size(64, 24)
        Label171.TabIndex = 229
        Label171.Text = "kWh/m  a"
        Label171.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label93.Location = New System.Drawing.Point(32, 152)
        Label93.Name = "Label93"
        Label93.Size = New System.Drawing.Size(152, 32)
        Label93.TabIndex = 204
        Label93.Text = "Fabbisogno di energia elettrica da produzione locale"
        Label93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label94.Location = New System.Drawing.Point(8, 128)
        Label94.Name = "Label94"
        Label94.Size = New System.Drawing.Size(176, 24)
        Label94.TabIndex = 203
        Label94.Text = "Fabbisogno di energia elettrica da rete"
        Label94.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        TextBox78.Location = New System.Drawing.Point(200, 152)
        TextBox78.MaxLength = 254
        TextBox78.Name = "TextBox78"
        TextBox78.Size = New System.Drawing.Size(360, 20)
        TextBox78.TabIndex = 202
        TextBox78.Text = ""
        TextBox79.Location = New System.Drawing.Point(200, 124)
        TextBox79.MaxLength = 254
        TextBox79.Name = "TextBox79"
        TextBox79.Size = New System.Drawing.Size(360, 20)
        TextBox79.TabIndex = 201
        TextBox79.Text = ""
        Label95.Location = New System.Drawing.Point(32, 104)
        Label95.Name = "Label95"
        Label95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label95.Size = New System.Drawing.Size(152, 24)
        Label95.TabIndex = 200
        Label95.Text = "Fabbisogno di combustibile"
        Label95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        TextBox80.Location = New System.Drawing.Point(200, 104)
        TextBox80.MaxLength = 254
        TextBox80.Name = "TextBox80"
        TextBox80.Size = New System.Drawing.Size(360, 20)
        TextBox80.TabIndex = 199
        TextBox80.Text = ""
        TextBox81.Enabled = False
        TextBox81.Location = New System.Drawing.Point(200, 44)
        TextBox81.MaxLength = 254
        TextBox81.Name = "TextBox81"
        TextBox81.Size = New System.Drawing.Size(360, 20)
        TextBox81.TabIndex = 178
        TextBox81.Text = ""
        Label96.Location = New System.Drawing.Point(8, 48)
        Label96.Name = "Label96"
        Label96.Size = New System.Drawing.Size(176, 48)
        Label96.TabIndex = 177
        Label96.Text = "Confronto con il valore limite riportato all'allegato A del presente provvediment" & _
            "o della DGR VIII/5018 e s.m.i."
        Label96.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        TextBox82.Enabled = False
        TextBox82.Location = New System.Drawing.Point(200, 24)
        TextBox82.MaxLength = 254
        TextBox82.Name = "TextBox82"
        TextBox82.Size = New System.Drawing.Size(360, 20)
        TextBox82.TabIndex = 175
        TextBox82.Text = ""
        Label97.Location = New System.Drawing.Point(48, 16)
        Label97.Name = "Label97"
        Label97.Size = New System.Drawing.Size(136, 40)
        Label97.TabIndex = 174
        Label97.Text = "Valore di progetto"
        Label97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Panel19.Controls.Add(GroupBox35)
        Panel19.Location = New System.Drawing.Point(192, 16)
        Panel19.Name = "Panel19"
        Panel19.Size = New System.Drawing.Size(8, 168)
        Panel19.TabIndex = 176
        GroupBox35.Location = New System.Drawing.Point(0, -48)
        GroupBox35.Name = "GroupBox35"
        GroupBox35.Size = New System.Drawing.Size(88, 600)
        GroupBox35.TabIndex = 0
        GroupBox35.TabStop = False
        Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label175.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label175.Location = New System.Drawing.Point(586, 104)
        Label175.Name = "Label175"
        Label175.Size = New System.Drawing.Size(8, 16)
        Label175.TabIndex = 235
        Label175.Text = "3"
        Label175.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label176.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label176.Location = New System.Drawing.Point(568, 104)
        Label176.Name = "Label176"
        Label176.Size = New System.Drawing.Size(64, 24)
        Label176.TabIndex = 234
        Label176.Text = "Nm"
        Label176.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label174.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label174.Location = New System.Drawing.Point(568, 104)
        Label174.Name = "Label174"
        Label174.Size = New System.Drawing.Size(28, 24)
        Label174.TabIndex = 233
        Label174.Text = "l/kg"
        Label174.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        GroupBox32.Controls.Add(Label169)
        GroupBox32.Controls.Add(Label168)
        GroupBox32.Controls.Add(Label167)
        GroupBox32.Controls.Add(Label166)
        GroupBox32.Controls.Add(Label165)
        GroupBox32.Controls.Add(Label88)
        GroupBox32.Controls.Add(Label89)
        GroupBox32.Controls.Add(TextBox73)
        GroupBox32.Controls.Add(TextBox74)
        GroupBox32.Controls.Add(Label90)
        GroupBox32.Controls.Add(TextBox75)
        GroupBox32.Controls.Add(TextBox76)
        GroupBox32.Controls.Add(Label91)
        GroupBox32.Controls.Add(TextBox77)
        GroupBox32.Controls.Add(Label92)
        GroupBox32.Controls.Add(Panel18)
        GroupBox32.Location = New System.Drawing.Point(8, 864)
        GroupBox32.Name = "GroupBox32"
        GroupBox32.Size = New System.Drawing.Size(640, 144)
        GroupBox32.TabIndex = 202
        GroupBox32.TabStop = False
        GroupBox32.Text = "b) Valore dei rendimenti medi stagionali di progetto"
        Label169.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label169.Location = New System.Drawing.Point(264, 104)
        Label169.Name = "Label169"
        Label169.Size = New System.Drawing.Size(28, 24)
        Label169.TabIndex = 209
        Label169.Text = "%"
        Label169.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label168.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label168.Location = New System.Drawing.Point(264, 88)
        Label168.Name = "Label168"
        Label168.Size = New System.Drawing.Size(28, 16)
        Label168.TabIndex = 208
        Label168.Text = "%"
        Label168.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label167.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label167.Location = New System.Drawing.Point(264, 64)
        Label167.Name = "Label167"
        Label167.Size = New System.Drawing.Size(28, 24)
        Label167.TabIndex = 207
        Label167.Text = "%"
        Label167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label166.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label166.Location = New System.Drawing.Point(264, 24)
        Label166.Name = "Label166"
        Label166.Size = New System.Drawing.Size(28, 24)
        Label166.TabIndex = 206
        Label166.Text = "%"
        Label166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label165.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label165.Location = New System.Drawing.Point(264, 48)
        Label165.Name = "Label165"
        Label165.Size = New System.Drawing.Size(28, 16)
        Label165.TabIndex = 205
        Label165.Text = "%"
        Label165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label88.Location = New System.Drawing.Point(32, 104)
        Label88.Name = "Label88"
        Label88.Size = New System.Drawing.Size(152, 24)
        Label88.TabIndex = 204
        Label88.Text = "Rendimento globale"
        Label88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label89.Location = New System.Drawing.Point(8, 88)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(176, 16)
        Label89.TabIndex = 203
        Label89.Text = "Rendimento di emissione"
        Label89.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        TextBox73.Enabled = False
    End Sub

End Class

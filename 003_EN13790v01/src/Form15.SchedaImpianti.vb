Partial Public Class Form15
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form15))
        '
        'Label54
        '
        Me.Label54.Text = "Sistema di telegestione dell'impianto termico, se esistente"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(16, 24)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(168, 23)
        Me.Label56.TabIndex = 168
        Me.Label56.Text = "Tipo di conduzione prevista"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.GroupBox8)
        Me.Panel5.Location = New System.Drawing.Point(192, 16)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(8, 400)
        Me.Panel5.TabIndex = 171
        '
        'GroupBox8
        '
        Me.GroupBox8.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label159)
        Me.GroupBox5.Controls.Add(Me.Label158)
        Me.GroupBox5.Controls.Add(Me.Label157)
        Me.GroupBox5.Controls.Add(Me.Label155)
        Me.GroupBox5.Controls.Add(Me.PictureBox5)
        Me.GroupBox5.Controls.Add(Me.PictureBox4)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Controls.Add(Me.PictureBox3)
        Me.GroupBox5.Controls.Add(Me.TextBox28)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.TextBox29)
        Me.GroupBox5.Controls.Add(Me.TextBox30)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.TextBox31)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.TextBox32)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.TextBox33)
        Me.GroupBox5.Controls.Add(Me.Label44)
        Me.GroupBox5.Controls.Add(Me.TextBox34)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.TextBox35)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.TextBox36)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.Panel4)
        Me.GroupBox5.Controls.Add(Me.Label156)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 408)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox5.Size = New System.Drawing.Size(640, 280)
        Me.GroupBox5.TabIndex = 175
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "b) Specifiche dei generatori di energia"
        '
        'Label159
        '
        Me.Label159.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label159.Location = New System.Drawing.Point(600, 216)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(28, 24)
        Me.Label159.TabIndex = 196
        Me.Label159.Text = "%"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label158
        '
        Me.Label158.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label158.Location = New System.Drawing.Point(600, 200)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(28, 16)
        Me.Label158.TabIndex = 195
        Me.Label158.Text = "%"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label157
        '
        Me.Label157.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label157.Location = New System.Drawing.Point(600, 144)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(28, 16)
        Me.Label157.TabIndex = 194
        Me.Label157.Text = "%"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label155
        '
        Me.Label155.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label155.Location = New System.Drawing.Point(600, 48)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(28, 16)
        Me.Label155.TabIndex = 192
        Me.Label155.Text = "kW"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(168, 248)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox5.TabIndex = 191
        Me.PictureBox5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox5, "nel caso di generatori che utilizzino più di un combustibile indicare il tipo e le" & _
        " percentuali di utilizzo dei singoli combustibili")
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(168, 220)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox4.TabIndex = 190
        Me.PictureBox4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox4, "se necessario")
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(16, 216)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(144, 32)
        Me.Label40.TabIndex = 189
        Me.Label40.Text = "Valore minimo prescritto dal regolamento"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(168, 144)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox3.TabIndex = 188
        Me.PictureBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox3, "se necessario")
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(200, 244)
        Me.TextBox28.MaxLength = 254
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(432, 20)
        Me.TextBox28.TabIndex = 187
        Me.TextBox28.Text = ""
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(16, 248)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(144, 16)
        Me.Label39.TabIndex = 186
        Me.Label39.Text = "Combustibile utilizzato"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(200, 216)
        Me.TextBox29.MaxLength = 254
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(392, 20)
        Me.TextBox29.TabIndex = 185
        Me.TextBox29.Text = ""
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(200, 196)
        Me.TextBox30.MaxLength = 254
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(392, 20)
        Me.TextBox30.TabIndex = 183
        Me.TextBox30.Text = ""
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(16, 200)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(168, 16)
        Me.Label41.TabIndex = 182
        Me.Label41.Text = "Valore di progetto"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(200, 168)
        Me.TextBox31.MaxLength = 254
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(392, 20)
        Me.TextBox31.TabIndex = 181
        Me.TextBox31.Text = ""
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(24, 168)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(160, 32)
        Me.Label42.TabIndex = 180
        Me.Label42.Text = "Rendimento termico utile al 30% Pn"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(200, 140)
        Me.TextBox32.MaxLength = 254
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(392, 20)
        Me.TextBox32.TabIndex = 179
        Me.TextBox32.Text = ""
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(16, 144)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(144, 24)
        Me.Label43.TabIndex = 178
        Me.Label43.Text = "Valore minimo prescritto dal regolamento"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(200, 120)
        Me.TextBox33.MaxLength = 254
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(392, 20)
        Me.TextBox33.TabIndex = 177
        Me.TextBox33.Text = ""
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(16, 120)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(168, 24)
        Me.Label44.TabIndex = 176
        Me.Label44.Text = "Valore di progetto"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(200, 72)
        Me.TextBox34.MaxLength = 254
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(392, 20)
        Me.TextBox34.TabIndex = 175
        Me.TextBox34.Text = ""
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(16, 72)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(168, 48)
        Me.Label45.TabIndex = 174
        Me.Label45.Text = "Rendimento termico utile (o di combustione per generatori ad aria calda) al 100% " & _
        "Pn"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(200, 44)
        Me.TextBox35.MaxLength = 254
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(392, 20)
        Me.TextBox35.TabIndex = 173
        Me.TextBox35.Text = ""
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(16, 48)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(168, 24)
        Me.Label46.TabIndex = 172
        Me.Label46.Text = "Valore nominale della potenza termica utile"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(200, 24)
        Me.TextBox36.MaxLength = 254
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(432, 20)
        Me.TextBox36.TabIndex = 169
        Me.TextBox36.Text = ""
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(16, 24)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(168, 23)
        Me.Label47.TabIndex = 168
        Me.Label47.Text = "Fluido termovettore"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.GroupBox6)
        Me.Panel4.Location = New System.Drawing.Point(192, 16)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(8, 256)
        Me.Panel4.TabIndex = 171
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        '
        'Label156
        '
        Me.Label156.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label156.Location = New System.Drawing.Point(600, 120)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(28, 24)
        Me.Label156.TabIndex = 193
        Me.Label156.Text = "%"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(208, 48)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(400, 23)
        Me.Label29.TabIndex = 174
        Me.Label29.Text = "Impianti termici"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label154)
        Me.GroupBox4.Controls.Add(Me.TextBox27)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.TextBox26)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.TextBox25)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.TextBox24)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.TextBox23)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.TextBox22)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.TextBox21)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.TextBox20)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.TextBox19)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Panel3)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 72)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(640, 328)
        Me.GroupBox4.TabIndex = 173
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "a) Descrizione impianto"
        '
        'Label154
        '
        Me.Label154.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label154.Location = New System.Drawing.Point(560, 256)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(72, 24)
        Me.Label154.TabIndex = 191
        Me.Label154.Text = "gradi francesi"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(200, 256)
        Me.TextBox27.MaxLength = 254
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(352, 20)
        Me.TextBox27.TabIndex = 187
        Me.TextBox27.Text = ""
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(16, 256)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(168, 56)
        Me.Label38.TabIndex = 186
        Me.Label38.Text = "Durezza dell'acqua di alimentazione dei generatori di calore per potenza installa" & _
        "ta maggiore o uguale a 350 W"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(200, 216)
        Me.TextBox26.MaxLength = 254
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(432, 20)
        Me.TextBox26.TabIndex = 185
        Me.TextBox26.Text = ""
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(16, 216)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(168, 40)
        Me.Label37.TabIndex = 184
        Me.Label37.Text = "Sistemi di produzione e di distribuzione dell'acqua calda sanitaria"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(200, 184)
        Me.TextBox25.MaxLength = 254
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(432, 20)
        Me.TextBox25.TabIndex = 183
        Me.TextBox25.Text = ""
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(16, 184)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(168, 32)
        Me.Label36.TabIndex = 182
        Me.Label36.Text = "Sistemi di accumulo termico: tipologie"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(200, 152)
        Me.TextBox24.MaxLength = 254
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(432, 20)
        Me.TextBox24.TabIndex = 181
        Me.TextBox24.Text = ""
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(16, 152)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(168, 24)
        Me.Label35.TabIndex = 180
        Me.Label35.Text = "Sistemi di ventilazione forzata: tipologie"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(200, 120)
        Me.TextBox23.MaxLength = 254
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(432, 20)
        Me.TextBox23.TabIndex = 179
        Me.TextBox23.Text = ""
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(16, 120)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(168, 32)
        Me.Label34.TabIndex = 178
        Me.Label34.Text = "Sistemi di distribuzionedel vettore termico"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(200, 84)
        Me.TextBox22.MaxLength = 254
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(432, 20)
        Me.TextBox22.TabIndex = 177
        Me.TextBox22.Text = ""
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(16, 88)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(168, 24)
        Me.Label33.TabIndex = 176
        Me.Label33.Text = "Sistemi di contabilizzazione dell'energia termica"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(200, 64)
        Me.TextBox21.MaxLength = 254
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(432, 20)
        Me.TextBox21.TabIndex = 175
        Me.TextBox21.Text = ""
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(16, 64)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(168, 23)
        Me.Label32.TabIndex = 174
        Me.Label32.Text = "Sistemi di termoregolazione"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(200, 44)
        Me.TextBox20.MaxLength = 254
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(432, 20)
        Me.TextBox20.TabIndex = 173
        Me.TextBox20.Text = ""
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(16, 48)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(168, 16)
        Me.Label31.TabIndex = 172
        Me.Label31.Text = "Sistemi di generazione"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(200, 24)
        Me.TextBox19.MaxLength = 254
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(432, 20)
        Me.TextBox19.TabIndex = 169
        Me.TextBox19.Text = ""
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(16, 24)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(168, 23)
        Me.Label30.TabIndex = 168
        Me.Label30.Text = "Tipologia"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.GroupBox3)
        Me.Panel3.Location = New System.Drawing.Point(192, 16)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(8, 304)
        Me.Panel3.TabIndex = 171
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(208, 16)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(400, 23)
        Me.Label28.TabIndex = 172
        Me.Label28.Text = "DATI RELATIVI AGLI IMPIANTI"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.TextBox49)
        Me.GroupBox15.Controls.Add(Me.Label61)
        Me.GroupBox15.Controls.Add(Me.Panel9)
        Me.GroupBox15.Location = New System.Drawing.Point(8, 1416)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(640, 64)
        Me.GroupBox15.TabIndex = 199
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "g) Sistemi di trattamento dell'acqua"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(200, 24)
        Me.TextBox49.MaxLength = 254
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(432, 20)
        Me.TextBox49.TabIndex = 175
        Me.TextBox49.Text = ""
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(24, 16)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(160, 40)
        Me.Label61.TabIndex = 174
        Me.Label61.Text = "Tipo di trattamento"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.GroupBox16)
        Me.Panel9.Location = New System.Drawing.Point(192, 16)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(8, 32)
        Me.Panel9.TabIndex = 176
        '
        'GroupBox16
        '
        Me.GroupBox16.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox16.TabIndex = 0
        Me.GroupBox16.TabStop = False
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label62)
        Me.GroupBox17.Controls.Add(Me.TextBox50)
        Me.GroupBox17.Controls.Add(Me.TextBox52)
        Me.GroupBox17.Controls.Add(Me.Label64)
        Me.GroupBox17.Controls.Add(Me.TextBox53)
        Me.GroupBox17.Controls.Add(Me.Label65)
        Me.GroupBox17.Controls.Add(Me.Panel10)
        Me.GroupBox17.Location = New System.Drawing.Point(8, 1488)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(640, 100)
        Me.GroupBox17.TabIndex = 199
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "h) Specifiche dell'isolamento termico della rete di distribuzione"
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(32, 64)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(152, 24)
        Me.Label62.TabIndex = 200
        Me.Label62.Text = "Spessore"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(200, 64)
        Me.TextBox50.MaxLength = 254
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(432, 20)
        Me.TextBox50.TabIndex = 199
        Me.TextBox50.Text = ""
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(200, 44)
        Me.TextBox52.MaxLength = 254
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(432, 20)
        Me.TextBox52.TabIndex = 178
        Me.TextBox52.Text = ""
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(8, 48)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(176, 16)
        Me.Label64.TabIndex = 177
        Me.Label64.Text = "Conduttività termica"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(200, 24)
        Me.TextBox53.MaxLength = 254
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(432, 20)
        Me.TextBox53.TabIndex = 175
        Me.TextBox53.Text = ""
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(48, 16)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(136, 40)
        Me.Label65.TabIndex = 174
        Me.Label65.Text = "Tipologia"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.GroupBox18)
        Me.Panel10.Location = New System.Drawing.Point(192, 16)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(8, 72)
        Me.Panel10.TabIndex = 176
        '
        'GroupBox18
        '
        Me.GroupBox18.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox18.TabIndex = 0
        Me.GroupBox18.TabStop = False
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label69)
        Me.GroupBox19.Controls.Add(Me.Label70)
        Me.GroupBox19.Controls.Add(Me.TextBox57)
        Me.GroupBox19.Controls.Add(Me.TextBox58)
        Me.GroupBox19.Controls.Add(Me.Label66)
        Me.GroupBox19.Controls.Add(Me.TextBox54)
        Me.GroupBox19.Controls.Add(Me.TextBox55)
        Me.GroupBox19.Controls.Add(Me.Label67)
        Me.GroupBox19.Controls.Add(Me.TextBox56)
        Me.GroupBox19.Controls.Add(Me.Label68)
        Me.GroupBox19.Controls.Add(Me.Panel11)
        Me.GroupBox19.Location = New System.Drawing.Point(8, 1592)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(640, 144)
        Me.GroupBox19.TabIndex = 201
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "i) Specifiche della/e pompa/e di circolazione"
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(32, 104)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(152, 24)
        Me.Label69.TabIndex = 204
        Me.Label69.Text = "Assorbimenti elettrici"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(8, 88)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(176, 16)
        Me.Label70.TabIndex = 203
        Me.Label70.Text = "Pressione"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(200, 104)
        Me.TextBox57.MaxLength = 254
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(432, 20)
        Me.TextBox57.TabIndex = 202
        Me.TextBox57.Text = ""
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(200, 84)
        Me.TextBox58.MaxLength = 254
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(432, 20)
        Me.TextBox58.TabIndex = 201
        Me.TextBox58.Text = ""
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(32, 64)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(152, 24)
        Me.Label66.TabIndex = 200
        Me.Label66.Text = "Velocità"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(200, 64)
        Me.TextBox54.MaxLength = 254
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(432, 20)
        Me.TextBox54.TabIndex = 199
        Me.TextBox54.Text = ""
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(200, 44)
        Me.TextBox55.MaxLength = 254
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(432, 20)
        Me.TextBox55.TabIndex = 178
        Me.TextBox55.Text = ""
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(8, 48)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(176, 16)
        Me.Label67.TabIndex = 177
        Me.Label67.Text = "Prevalenza"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(200, 24)
        Me.TextBox56.MaxLength = 252545
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(432, 20)
        Me.TextBox56.TabIndex = 175
        Me.TextBox56.Text = ""
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(48, 16)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(136, 40)
        Me.Label68.TabIndex = 174
        Me.Label68.Text = "Portata"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.GroupBox20)
        Me.Panel11.Location = New System.Drawing.Point(192, 16)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(8, 112)
        Me.Panel11.TabIndex = 176
        '
        'GroupBox20
        '
        Me.GroupBox20.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox20.TabIndex = 0
        Me.GroupBox20.TabStop = False
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.TextBox59)
        Me.GroupBox21.Controls.Add(Me.Label71)
        Me.GroupBox21.Controls.Add(Me.Panel12)
        Me.GroupBox21.Location = New System.Drawing.Point(8, 1744)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(640, 64)
        Me.GroupBox21.TabIndex = 200
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "j) Impianti solari termici"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(200, 24)
        Me.TextBox59.MaxLength = 254
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(432, 20)
        Me.TextBox59.TabIndex = 175
        Me.TextBox59.Text = ""
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(16, 24)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(168, 32)
        Me.Label71.TabIndex = 174
        Me.Label71.Text = "Descrizione e caratteristiche tecniche"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.GroupBox22)
        Me.Panel12.Location = New System.Drawing.Point(192, 16)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(8, 32)
        Me.Panel12.TabIndex = 176
        '
        'GroupBox22
        '
        Me.GroupBox22.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox22.TabIndex = 0
        Me.GroupBox22.TabStop = False
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.TextBox61)
        Me.GroupBox23.Controls.Add(Me.TextBox60)
        Me.GroupBox23.Controls.Add(Me.Panel13)
        Me.GroupBox23.Location = New System.Drawing.Point(8, 1816)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(640, 80)
        Me.GroupBox23.TabIndex = 201
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "k) Schemi funzionali degli impianti termici"
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(200, 44)
        Me.TextBox61.MaxLength = 254
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(432, 20)
        Me.TextBox61.TabIndex = 177
        Me.TextBox61.Text = ""
        Me.TextBox61.Visible = False
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(200, 24)
        Me.TextBox60.MaxLength = 254
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(432, 20)
        Me.TextBox60.TabIndex = 175
        Me.TextBox60.Text = ""
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.GroupBox24)
        Me.Panel13.Location = New System.Drawing.Point(192, 16)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(8, 56)
        Me.Panel13.TabIndex = 176
        '
        'GroupBox24
        '
        Me.GroupBox24.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox24.TabIndex = 0
        Me.GroupBox24.TabStop = False
    End Sub

#End Region

End Class

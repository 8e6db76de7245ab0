Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart29()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.Panel77.Controls.Add(Me.Label643)
        Me.Panel77.Controls.Add(Me.Label644)
        Me.Panel77.Controls.Add(Me.Label645)
        Me.Panel77.Controls.Add(Me.Label646)
        Me.Panel77.Controls.Add(Me.Label647)
        Me.Panel77.Controls.Add(Me.Label648)
        Me.Panel77.Controls.Add(Me.TextBox436)
        Me.Panel77.Controls.Add(Me.TextBox437)
        Me.Panel77.Controls.Add(Me.TextBox438)
        Me.Panel77.Controls.Add(Me.Label649)
        Me.Panel77.Controls.Add(Me.Label650)
        Me.Panel77.Controls.Add(Me.Label651)
        Me.Panel77.Controls.Add(Me.Label602)
        Me.Panel77.Controls.Add(Me.Label558)
        Me.Panel77.Controls.Add(Me.Label559)
        Me.Panel77.Controls.Add(Me.TextBox42)
        Me.Panel77.Controls.Add(Me.Label112)
        Me.Panel77.Location = New System.Drawing.Point(8, 8)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(232, 152)
        Me.Panel77.TabIndex = 4
        Me.Panel77.Visible = False
        '
        'Label643
        '
        Me.Label643.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label643.ForeColor = System.Drawing.Color.DimGray
        Me.Label643.Location = New System.Drawing.Point(216, 88)
        Me.Label643.Name = "Label643"
        Me.Label643.Size = New System.Drawing.Size(8, 8)
        Me.Label643.TabIndex = 96
        Me.Label643.Text = "2"
        '
        'Label644
        '
        Me.Label644.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label644.ForeColor = System.Drawing.Color.DimGray
        Me.Label644.Location = New System.Drawing.Point(184, 88)
        Me.Label644.Name = "Label644"
        Me.Label644.Size = New System.Drawing.Size(32, 24)
        Me.Label644.TabIndex = 95
        Me.Label644.Text = "kWh/m"
        Me.Label644.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label645
        '
        Me.Label645.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label645.ForeColor = System.Drawing.Color.DimGray
        Me.Label645.Location = New System.Drawing.Point(216, 64)
        Me.Label645.Name = "Label645"
        Me.Label645.Size = New System.Drawing.Size(8, 8)
        Me.Label645.TabIndex = 94
        Me.Label645.Text = "2"
        '
        'Label646
        '
        Me.Label646.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label646.ForeColor = System.Drawing.Color.DimGray
        Me.Label646.Location = New System.Drawing.Point(184, 64)
        Me.Label646.Name = "Label646"
        Me.Label646.Size = New System.Drawing.Size(32, 24)
        Me.Label646.TabIndex = 93
        Me.Label646.Text = "kWh/m"
        Me.Label646.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label647
        '
        Me.Label647.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label647.ForeColor = System.Drawing.Color.DimGray
        Me.Label647.Location = New System.Drawing.Point(216, 40)
        Me.Label647.Name = "Label647"
        Me.Label647.Size = New System.Drawing.Size(8, 8)
        Me.Label647.TabIndex = 92
        Me.Label647.Text = "2"
        '
        'Label648
        '
        Me.Label648.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label648.ForeColor = System.Drawing.Color.DimGray
        Me.Label648.Location = New System.Drawing.Point(184, 40)
        Me.Label648.Name = "Label648"
        Me.Label648.Size = New System.Drawing.Size(32, 24)
        Me.Label648.TabIndex = 91
        Me.Label648.Text = "kWh/m"
        Me.Label648.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox436
        '
        Me.TextBox436.Enabled = False
        Me.TextBox436.Location = New System.Drawing.Point(104, 40)
        Me.TextBox436.Name = "TextBox436"
        Me.TextBox436.Size = New System.Drawing.Size(72, 20)
        Me.TextBox436.TabIndex = 90
        Me.TextBox436.TabStop = False
        Me.TextBox436.Text = ""
        Me.TextBox436.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox437
        '
        Me.TextBox437.Enabled = False
        Me.TextBox437.Location = New System.Drawing.Point(104, 88)
        Me.TextBox437.Name = "TextBox437"
        Me.TextBox437.Size = New System.Drawing.Size(72, 20)
        Me.TextBox437.TabIndex = 89
        Me.TextBox437.TabStop = False
        Me.TextBox437.Text = ""
        Me.TextBox437.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox438
        '
        Me.TextBox438.Enabled = False
        Me.TextBox438.Location = New System.Drawing.Point(104, 64)
        Me.TextBox438.Name = "TextBox438"
        Me.TextBox438.Size = New System.Drawing.Size(72, 20)
        Me.TextBox438.TabIndex = 88
        Me.TextBox438.TabStop = False
        Me.TextBox438.Text = ""
        Me.TextBox438.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label649
        '
        Me.Label649.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label649.Location = New System.Drawing.Point(8, 88)
        Me.Label649.Name = "Label649"
        Me.Label649.Size = New System.Drawing.Size(88, 24)
        Me.Label649.TabIndex = 87
        Me.Label649.Text = "Energia Elettrica"
        Me.Label649.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label650
        '
        Me.Label650.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label650.Location = New System.Drawing.Point(8, 64)
        Me.Label650.Name = "Label650"
        Me.Label650.Size = New System.Drawing.Size(88, 24)
        Me.Label650.TabIndex = 86
        Me.Label650.Text = "ACS"
        Me.Label650.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label651
        '
        Me.Label651.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label651.Location = New System.Drawing.Point(8, 40)
        Me.Label651.Name = "Label651"
        Me.Label651.Size = New System.Drawing.Size(88, 24)
        Me.Label651.TabIndex = 85
        Me.Label651.Text = "Riscaldamento"
        Me.Label651.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label602
        '
        Me.Label602.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label602.Location = New System.Drawing.Point(8, 112)
        Me.Label602.Name = "Label602"
        Me.Label602.Size = New System.Drawing.Size(88, 24)
        Me.Label602.TabIndex = 79
        Me.Label602.Text = "Totale"
        Me.Label602.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label558
        '
        Me.Label558.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label558.ForeColor = System.Drawing.Color.DimGray
        Me.Label558.Location = New System.Drawing.Point(216, 112)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(8, 8)
        Me.Label558.TabIndex = 78
        Me.Label558.Text = "2"
        '
        'Label559
        '
        Me.Label559.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label559.ForeColor = System.Drawing.Color.DimGray
        Me.Label559.Location = New System.Drawing.Point(184, 112)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(32, 24)
        Me.Label559.TabIndex = 77
        Me.Label559.Text = "kWh/m"
        Me.Label559.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox42
        '
        Me.TextBox42.Enabled = False
        Me.TextBox42.Location = New System.Drawing.Point(104, 112)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(72, 20)
        Me.TextBox42.TabIndex = 44
        Me.TextBox42.TabStop = False
        Me.TextBox42.Text = ""
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label112
        '
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(8, 16)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(216, 24)
        Me.Label112.TabIndex = 43
        Me.Label112.Text = "Energia Primaria Globale non Rinn."
        '
        'PictureBox104
        '
        Me.PictureBox104.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox104.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox104.Image = CType(resources.GetObject("PictureBox104.Image"), System.Drawing.Image)
        Me.PictureBox104.Location = New System.Drawing.Point(0, 576)
        Me.PictureBox104.Name = "PictureBox104"
        Me.PictureBox104.Size = New System.Drawing.Size(80, 26)
        Me.PictureBox104.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox104.TabIndex = 25
        Me.PictureBox104.TabStop = False
        '
        'PictureBox103
        '
        Me.PictureBox103.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox103.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox103.Image = CType(resources.GetObject("PictureBox103.Image"), System.Drawing.Image)
        Me.PictureBox103.Location = New System.Drawing.Point(0, 602)
        Me.PictureBox103.Name = "PictureBox103"
        Me.PictureBox103.Size = New System.Drawing.Size(80, 24)
        Me.PictureBox103.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox103.TabIndex = 26
        Me.PictureBox103.TabStop = False
        '
        'Panel20
        '
        Me.Panel20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel20.BackColor = System.Drawing.Color.DarkGray
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel20.Controls.Add(Me.Button162)
        Me.Panel20.Controls.Add(Me.Button8)
        Me.Panel20.Controls.Add(Me.Label571)
        Me.Panel20.Location = New System.Drawing.Point(384, 576)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(368, 48)
        Me.Panel20.TabIndex = 3
        Me.Panel20.TabStop = True
        '
        'Label571
        '
        Me.Label571.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label571.BackColor = System.Drawing.Color.DarkGray
        Me.Label571.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label571.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label571.Location = New System.Drawing.Point(64, 8)
        Me.Label571.Name = "Label571"
        Me.Label571.Size = New System.Drawing.Size(240, 32)
        Me.Label571.TabIndex = 30
        Me.Label571.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabControl5
        '
        Me.TabControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl5.Controls.Add(Me.TabPage12)
        Me.TabControl5.Controls.Add(Me.TabPage13)
        Me.TabControl5.Controls.Add(Me.TabPage14)
        Me.TabControl5.Location = New System.Drawing.Point(760, 240)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(240, 144)
        Me.TabControl5.TabIndex = 3
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.Label766)
        Me.TabPage12.Controls.Add(Me.TextBox398)
        Me.TabPage12.Controls.Add(Me.Label524)
        Me.TabPage12.Controls.Add(Me.Label521)
        Me.TabPage12.Controls.Add(Me.TextBox395)
        Me.TabPage12.Controls.Add(Me.Label522)
        Me.TabPage12.Controls.Add(Me.TextBox402)
        Me.TabPage12.Controls.Add(Me.Label523)
        Me.TabPage12.Controls.Add(Me.Label515)
        Me.TabPage12.Controls.Add(Me.Label520)
        Me.TabPage12.Controls.Add(Me.Label519)
        Me.TabPage12.Controls.Add(Me.Label518)
        Me.TabPage12.Controls.Add(Me.Label157)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(232, 118)
        Me.TabPage12.TabIndex = 0
        Me.TabPage12.Text = "Riscaldamento"
        '
        'Label766
        '
        Me.Label766.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label766.Location = New System.Drawing.Point(216, 24)
        Me.Label766.Name = "Label766"
        Me.Label766.Size = New System.Drawing.Size(12, 16)
        Me.Label766.TabIndex = 50
        Me.Label766.Text = "eq"
        '
        'TextBox398
        '
        Me.TextBox398.Enabled = False
        Me.TextBox398.Location = New System.Drawing.Point(128, 56)
        Me.TextBox398.Name = "TextBox398"
        Me.TextBox398.Size = New System.Drawing.Size(48, 20)
        Me.TextBox398.TabIndex = 6
        Me.TextBox398.TabStop = False
        Me.TextBox398.Text = ""
        Me.TextBox398.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label524
        '
        Me.Label524.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label524.Location = New System.Drawing.Point(208, 24)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(12, 16)
        Me.Label524.TabIndex = 18
        Me.Label524.Text = "2"
        '
        'Label521
        '
        Me.Label521.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label521.Location = New System.Drawing.Point(104, 16)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(16, 16)
        Me.Label521.TabIndex = 15
        Me.Label521.Text = "EP"
        '
        'TextBox395
        '
        Me.TextBox395.Enabled = False
        Me.TextBox395.Location = New System.Drawing.Point(80, 56)
        Me.TextBox395.Name = "TextBox395"
        Me.TextBox395.Size = New System.Drawing.Size(48, 20)
        Me.TextBox395.TabIndex = 3
        Me.TextBox395.TabStop = False
        Me.TextBox395.Text = ""
        Me.TextBox395.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label522
        '
        Me.Label522.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label522.Location = New System.Drawing.Point(144, 16)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(32, 16)
        Me.Label522.TabIndex = 16
        Me.Label522.Text = "EPnR"
        '
        'TextBox402
        '
        Me.TextBox402.Enabled = False
        Me.TextBox402.Location = New System.Drawing.Point(176, 56)
        Me.TextBox402.Name = "TextBox402"
        Me.TextBox402.Size = New System.Drawing.Size(48, 20)
        Me.TextBox402.TabIndex = 9
        Me.TextBox402.TabStop = False
        Me.TextBox402.Text = ""
        Me.TextBox402.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label523
        '
        Me.Label523.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label523.Location = New System.Drawing.Point(192, 16)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(24, 16)
        Me.Label523.TabIndex = 17
        Me.Label523.Text = "CO"
        '
        'Label515
        '
        Me.Label515.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label515.Location = New System.Drawing.Point(8, 56)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(88, 24)
        Me.Label515.TabIndex = 0
        Me.Label515.Text = "Impianto trad."
        Me.Label515.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label520
        '
        Me.Label520.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label520.Location = New System.Drawing.Point(184, 8)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(16, 16)
        Me.Label520.TabIndex = 14
        Me.Label520.Text = "f"
        '
        'Label519
        '
        Me.Label519.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label519.Location = New System.Drawing.Point(136, 8)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(16, 16)
        Me.Label519.TabIndex = 13
        Me.Label519.Text = "f"
        '
        'Label518
        '
        Me.Label518.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label518.Location = New System.Drawing.Point(96, 8)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(16, 16)
        Me.Label518.TabIndex = 12
        Me.Label518.Text = "f"
        '
        'Label157
        '
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.ForeColor = System.Drawing.Color.DimGray
        Me.Label157.Location = New System.Drawing.Point(176, 32)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(48, 24)
        Me.Label157.TabIndex = 49
        Me.Label157.Text = "kg/kWh"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.Label767)
        Me.TabPage13.Controls.Add(Me.Label158)
        Me.TabPage13.Controls.Add(Me.TextBox439)
        Me.TabPage13.Controls.Add(Me.TextBox447)
        Me.TabPage13.Controls.Add(Me.TextBox448)
        Me.TabPage13.Controls.Add(Me.Label659)
        Me.TabPage13.Controls.Add(Me.Label652)
        Me.TabPage13.Controls.Add(Me.Label653)
        Me.TabPage13.Controls.Add(Me.Label654)
        Me.TabPage13.Controls.Add(Me.Label655)
        Me.TabPage13.Controls.Add(Me.Label656)
        Me.TabPage13.Controls.Add(Me.Label657)
        Me.TabPage13.Controls.Add(Me.Label658)
        Me.TabPage13.Controls.Add(Me.TextBox403)
        Me.TabPage13.Controls.Add(Me.TextBox396)
        Me.TabPage13.Controls.Add(Me.TextBox400)
        Me.TabPage13.Controls.Add(Me.Label516)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(232, 118)
        Me.TabPage13.TabIndex = 1
        Me.TabPage13.Text = "ACS"
        '
        'Label767
        '
        Me.Label767.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label767.Location = New System.Drawing.Point(216, 24)
        Me.Label767.Name = "Label767"
        Me.Label767.Size = New System.Drawing.Size(12, 16)
        Me.Label767.TabIndex = 51
        Me.Label767.Text = "eq"
        '
        'Label158
        '
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.DimGray
        Me.Label158.Location = New System.Drawing.Point(176, 32)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(48, 24)
        Me.Label158.TabIndex = 50
        Me.Label158.Text = "kg/kWh"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox439
        '
        Me.TextBox439.Enabled = False
        Me.TextBox439.Location = New System.Drawing.Point(176, 80)
        Me.TextBox439.Name = "TextBox439"
        Me.TextBox439.Size = New System.Drawing.Size(48, 20)
        Me.TextBox439.TabIndex = 29
        Me.TextBox439.TabStop = False
        Me.TextBox439.Text = ""
        Me.TextBox439.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox447
        '
        Me.TextBox447.Enabled = False
        Me.TextBox447.Location = New System.Drawing.Point(80, 80)
        Me.TextBox447.Name = "TextBox447"
        Me.TextBox447.Size = New System.Drawing.Size(48, 20)
        Me.TextBox447.TabIndex = 27
        Me.TextBox447.TabStop = False
        Me.TextBox447.Text = ""
        Me.TextBox447.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox448
        '
        Me.TextBox448.Enabled = False
        Me.TextBox448.Location = New System.Drawing.Point(128, 80)
        Me.TextBox448.Name = "TextBox448"
        Me.TextBox448.Size = New System.Drawing.Size(48, 20)
        Me.TextBox448.TabIndex = 28
        Me.TextBox448.TabStop = False
        Me.TextBox448.Text = ""
        Me.TextBox448.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label659
        '
        Me.Label659.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label659.Location = New System.Drawing.Point(8, 80)
        Me.Label659.Name = "Label659"
        Me.Label659.Size = New System.Drawing.Size(88, 24)
        Me.Label659.TabIndex = 26
        Me.Label659.Text = "Solare termico"
        Me.Label659.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label652
        '
        Me.Label652.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label652.Location = New System.Drawing.Point(208, 24)
        Me.Label652.Name = "Label652"
        Me.Label652.Size = New System.Drawing.Size(12, 16)
        Me.Label652.TabIndex = 25
        Me.Label652.Text = "2"
        '
        'Label653
        '
        Me.Label653.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label653.Location = New System.Drawing.Point(104, 16)
        Me.Label653.Name = "Label653"
        Me.Label653.Size = New System.Drawing.Size(16, 16)
        Me.Label653.TabIndex = 22
        Me.Label653.Text = "EP"
        '
        'Label654
        '
        Me.Label654.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label654.Location = New System.Drawing.Point(144, 16)
        Me.Label654.Name = "Label654"
        Me.Label654.Size = New System.Drawing.Size(32, 16)
        Me.Label654.TabIndex = 23
        Me.Label654.Text = "EPnR"
        '
        'Label655
        '
        Me.Label655.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label655.Location = New System.Drawing.Point(192, 16)
        Me.Label655.Name = "Label655"
        Me.Label655.Size = New System.Drawing.Size(24, 16)
        Me.Label655.TabIndex = 24
        Me.Label655.Text = "CO"
        '
        'Label656
        '
        Me.Label656.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label656.Location = New System.Drawing.Point(184, 8)
        Me.Label656.Name = "Label656"
        Me.Label656.Size = New System.Drawing.Size(16, 16)
        Me.Label656.TabIndex = 21
        Me.Label656.Text = "f"
        '
        'Label657
        '
        Me.Label657.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label657.Location = New System.Drawing.Point(136, 8)
        Me.Label657.Name = "Label657"
        Me.Label657.Size = New System.Drawing.Size(16, 16)
        Me.Label657.TabIndex = 20
        Me.Label657.Text = "f"
        '
        'Label658
        '
        Me.Label658.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label658.Location = New System.Drawing.Point(96, 8)
        Me.Label658.Name = "Label658"
        Me.Label658.Size = New System.Drawing.Size(16, 16)
        Me.Label658.TabIndex = 19
        Me.Label658.Text = "f"
        '
        'TextBox403
        '
        Me.TextBox403.Enabled = False
        Me.TextBox403.Location = New System.Drawing.Point(176, 56)
        Me.TextBox403.Name = "TextBox403"
        Me.TextBox403.Size = New System.Drawing.Size(48, 20)
        Me.TextBox403.TabIndex = 10
        Me.TextBox403.TabStop = False
        Me.TextBox403.Text = ""
        Me.TextBox403.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox396
        '
        Me.TextBox396.Enabled = False
        Me.TextBox396.Location = New System.Drawing.Point(80, 56)
        Me.TextBox396.Name = "TextBox396"
        Me.TextBox396.Size = New System.Drawing.Size(48, 20)
        Me.TextBox396.TabIndex = 4
        Me.TextBox396.TabStop = False
        Me.TextBox396.Text = ""
        Me.TextBox396.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox400
        '
        Me.TextBox400.Enabled = False
        Me.TextBox400.Location = New System.Drawing.Point(128, 56)
        Me.TextBox400.Name = "TextBox400"
        Me.TextBox400.Size = New System.Drawing.Size(48, 20)
        Me.TextBox400.TabIndex = 7
        Me.TextBox400.TabStop = False
        Me.TextBox400.Text = ""
        Me.TextBox400.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label516
        '
        Me.Label516.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label516.Location = New System.Drawing.Point(8, 56)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(88, 24)
        Me.Label516.TabIndex = 1
        Me.Label516.Text = "Impianto trad."
        Me.Label516.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.Label768)
        Me.TabPage14.Controls.Add(Me.Label159)
        Me.TabPage14.Controls.Add(Me.TextBox404)
        Me.TabPage14.Controls.Add(Me.TextBox397)
        Me.TabPage14.Controls.Add(Me.TextBox401)
        Me.TabPage14.Controls.Add(Me.TextBox449)
        Me.TabPage14.Controls.Add(Me.TextBox450)
        Me.TabPage14.Controls.Add(Me.TextBox451)
        Me.TabPage14.Controls.Add(Me.Label660)
        Me.TabPage14.Controls.Add(Me.Label661)
        Me.TabPage14.Controls.Add(Me.Label662)
        Me.TabPage14.Controls.Add(Me.Label663)
        Me.TabPage14.Controls.Add(Me.Label664)
        Me.TabPage14.Controls.Add(Me.Label665)
        Me.TabPage14.Controls.Add(Me.Label666)
        Me.TabPage14.Controls.Add(Me.Label667)
        Me.TabPage14.Controls.Add(Me.Label668)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(232, 118)
        Me.TabPage14.TabIndex = 2
        Me.TabPage14.Text = "Energia Elettrica"
        '
        'Label768
        '
        Me.Label768.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label768.Location = New System.Drawing.Point(216, 24)
        Me.Label768.Name = "Label768"
        Me.Label768.Size = New System.Drawing.Size(12, 16)
        Me.Label768.TabIndex = 51
        Me.Label768.Text = "eq"
        '
        'Label159
        '
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.ForeColor = System.Drawing.Color.DimGray
        Me.Label159.Location = New System.Drawing.Point(176, 32)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(48, 24)
        Me.Label159.TabIndex = 50
        Me.Label159.Text = "kg/kWh"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox404
        '
        Me.TextBox404.Enabled = False
        Me.TextBox404.Location = New System.Drawing.Point(176, 56)
        Me.TextBox404.Name = "TextBox404"
        Me.TextBox404.Size = New System.Drawing.Size(48, 20)
        Me.TextBox404.TabIndex = 11
        Me.TextBox404.TabStop = False
        Me.TextBox404.Text = ""
        Me.TextBox404.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox397
        '
        Me.TextBox397.Enabled = False
        Me.TextBox397.Location = New System.Drawing.Point(80, 56)
        Me.TextBox397.Name = "TextBox397"
        Me.TextBox397.Size = New System.Drawing.Size(48, 20)
        Me.TextBox397.TabIndex = 5
        Me.TextBox397.TabStop = False
        Me.TextBox397.Text = ""
        Me.TextBox397.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox401
        '
        Me.TextBox401.Enabled = False
        Me.TextBox401.Location = New System.Drawing.Point(128, 56)
        Me.TextBox401.Name = "TextBox401"
        Me.TextBox401.Size = New System.Drawing.Size(48, 20)
        Me.TextBox401.TabIndex = 8
        Me.TextBox401.TabStop = False
        Me.TextBox401.Text = ""
        Me.TextBox401.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox449
        '
        Me.TextBox449.Enabled = False
        Me.TextBox449.Location = New System.Drawing.Point(176, 80)
        Me.TextBox449.Name = "TextBox449"
        Me.TextBox449.Size = New System.Drawing.Size(48, 20)
        Me.TextBox449.TabIndex = 44
        Me.TextBox449.TabStop = False
        Me.TextBox449.Text = ""
        Me.TextBox449.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox450
        '
        Me.TextBox450.Enabled = False
        Me.TextBox450.Location = New System.Drawing.Point(80, 80)
        Me.TextBox450.Name = "TextBox450"
        Me.TextBox450.Size = New System.Drawing.Size(48, 20)
        Me.TextBox450.TabIndex = 42
        Me.TextBox450.TabStop = False
        Me.TextBox450.Text = ""
        Me.TextBox450.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox451
        '
        Me.TextBox451.Enabled = False
        Me.TextBox451.Location = New System.Drawing.Point(128, 80)
        Me.TextBox451.Name = "TextBox451"
        Me.TextBox451.Size = New System.Drawing.Size(48, 20)
        Me.TextBox451.TabIndex = 43
        Me.TextBox451.TabStop = False
        Me.TextBox451.Text = ""
        Me.TextBox451.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label660
        '
        Me.Label660.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label660.Location = New System.Drawing.Point(8, 80)
        Me.Label660.Name = "Label660"
        Me.Label660.Size = New System.Drawing.Size(88, 24)
        Me.Label660.TabIndex = 41
        Me.Label660.Text = "Fotovoltaico"
        Me.Label660.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label661
        '
        Me.Label661.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label661.Location = New System.Drawing.Point(208, 24)
        Me.Label661.Name = "Label661"
        Me.Label661.Size = New System.Drawing.Size(12, 16)
        Me.Label661.TabIndex = 40
        Me.Label661.Text = "2"
        '
        'Label662
        '
        Me.Label662.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label662.Location = New System.Drawing.Point(104, 16)
        Me.Label662.Name = "Label662"
        Me.Label662.Size = New System.Drawing.Size(16, 16)
        Me.Label662.TabIndex = 37
        Me.Label662.Text = "EP"
        '
        'Label663
        '
        Me.Label663.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label663.Location = New System.Drawing.Point(144, 16)
        Me.Label663.Name = "Label663"
        Me.Label663.Size = New System.Drawing.Size(32, 16)
        Me.Label663.TabIndex = 38
        Me.Label663.Text = "EPnR"
        '
        'Label664
        '
        Me.Label664.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label664.Location = New System.Drawing.Point(192, 16)
        Me.Label664.Name = "Label664"
        Me.Label664.Size = New System.Drawing.Size(24, 16)
        Me.Label664.TabIndex = 39
        Me.Label664.Text = "CO"
        '
        'Label665
        '
        Me.Label665.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label665.Location = New System.Drawing.Point(184, 8)
        Me.Label665.Name = "Label665"
        Me.Label665.Size = New System.Drawing.Size(16, 16)
        Me.Label665.TabIndex = 36
        Me.Label665.Text = "f"
        '
        'Label666
        '
        Me.Label666.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label666.Location = New System.Drawing.Point(136, 8)
        Me.Label666.Name = "Label666"
        Me.Label666.Size = New System.Drawing.Size(16, 16)
        Me.Label666.TabIndex = 35
        Me.Label666.Text = "f"
        '
        'Label667
        '
        Me.Label667.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label667.Location = New System.Drawing.Point(96, 8)
        Me.Label667.Name = "Label667"
        Me.Label667.Size = New System.Drawing.Size(16, 16)
        Me.Label667.TabIndex = 34
        Me.Label667.Text = "f"
        '
        'Label668
        '
        Me.Label668.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label668.Location = New System.Drawing.Point(8, 56)
        Me.Label668.Name = "Label668"
        Me.Label668.Size = New System.Drawing.Size(88, 24)
        Me.Label668.TabIndex = 30
        Me.Label668.Text = "Rete elettrica"
        Me.Label668.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel74
        '
        Me.Panel74.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel74.BackColor = System.Drawing.Color.DarkGray
        Me.Panel74.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel74.Controls.Add(Me.Panel80)
        Me.Panel74.Controls.Add(Me.Label119)
        Me.Panel74.Controls.Add(Me.Panel75)
        Me.Panel74.Controls.Add(Me.Panel76)
        Me.Panel74.Location = New System.Drawing.Point(0, 0)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(752, 48)
        Me.Panel74.TabIndex = 9
        '
        'Label119
        '
        Me.Label119.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label119.Location = New System.Drawing.Point(288, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(456, 40)
        Me.Label119.TabIndex = 52
        Me.Label119.Text = "Tipo di Approvvigionamento"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Panel62
        '
        Me.Panel62.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel62.BackColor = System.Drawing.Color.DarkGray
        Me.Panel62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel62.Controls.Add(Me.Panel81)
        Me.Panel62.Controls.Add(Me.Panel73)
    End Sub

#End Region

End Class

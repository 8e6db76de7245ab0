Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.PictureBox106.TabIndex = 103
        Me.PictureBox106.TabStop = False
        Me.PictureBox106.Visible = False
        Me.PictureBox105.Image = CType(resources.GetObject("PictureBox105.Image"), System.Drawing.Image)
        Me.PictureBox105.Location = New System.Drawing.Point(360, 61)
        Me.PictureBox105.Name = "PictureBox105"
        Me.PictureBox105.Size = New System.Drawing.Size(56, 32)
        Me.PictureBox105.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox105.TabIndex = 102
        Me.PictureBox105.TabStop = False
        Me.PictureBox105.Visible = False
        Me.TextBox43.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox43.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox43.Enabled = False
        Me.TextBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(296, 204)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(60, 14)
        Me.TextBox43.TabIndex = 41
        Me.TextBox43.TabStop = False
        Me.TextBox43.Text = ""
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox44.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox44.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox44.Enabled = False
        Me.TextBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(296, 246)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(60, 14)
        Me.TextBox44.TabIndex = 42
        Me.TextBox44.TabStop = False
        Me.TextBox44.Text = ""
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox407.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox407.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox407.Enabled = False
        Me.TextBox407.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox407.Location = New System.Drawing.Point(296, 86)
        Me.TextBox407.Name = "TextBox407"
        Me.TextBox407.Size = New System.Drawing.Size(60, 14)
        Me.TextBox407.TabIndex = 68
        Me.TextBox407.TabStop = False
        Me.TextBox407.Text = ""
        Me.TextBox407.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox406.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox406.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox406.Enabled = False
        Me.TextBox406.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox406.Location = New System.Drawing.Point(296, 124)
        Me.TextBox406.Name = "TextBox406"
        Me.TextBox406.Size = New System.Drawing.Size(60, 14)
        Me.TextBox406.TabIndex = 69
        Me.TextBox406.TabStop = False
        Me.TextBox406.Text = ""
        Me.TextBox406.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox405.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox405.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox405.Enabled = False
        Me.TextBox405.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox405.Location = New System.Drawing.Point(296, 163)
        Me.TextBox405.Name = "TextBox405"
        Me.TextBox405.Size = New System.Drawing.Size(60, 14)
        Me.TextBox405.TabIndex = 70
        Me.TextBox405.TabStop = False
        Me.TextBox405.Text = ""
        Me.TextBox405.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox53.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox53.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox53.Enabled = False
        Me.TextBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.Location = New System.Drawing.Point(296, 287)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(60, 14)
        Me.TextBox53.TabIndex = 43
        Me.TextBox53.TabStop = False
        Me.TextBox53.Text = ""
        Me.TextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel154.Controls.Add(Me.GroupBox66)
        Me.Panel154.Location = New System.Drawing.Point(75, 134)
        Me.Panel154.Name = "Panel154"
        Me.Panel154.Size = New System.Drawing.Size(221, 4)
        Me.Panel154.TabIndex = 101
        Me.GroupBox66.Location = New System.Drawing.Point(-8, -26)
        Me.GroupBox66.Name = "GroupBox66"
        Me.GroupBox66.Size = New System.Drawing.Size(368, 28)
        Me.GroupBox66.TabIndex = 0
        Me.GroupBox66.TabStop = False
        Me.Panel153.Controls.Add(Me.GroupBox65)
        Me.Panel153.Location = New System.Drawing.Point(40, 96)
        Me.Panel153.Name = "Panel153"
        Me.Panel153.Size = New System.Drawing.Size(256, 4)
        Me.Panel153.TabIndex = 100
        Me.GroupBox65.Location = New System.Drawing.Point(-8, -26)
        Me.GroupBox65.Name = "GroupBox65"
        Me.GroupBox65.Size = New System.Drawing.Size(368, 28)
        Me.GroupBox65.TabIndex = 0
        Me.GroupBox65.TabStop = False
        Me.Panel151.Controls.Add(Me.GroupBox63)
        Me.Panel151.Location = New System.Drawing.Point(112, 173)
        Me.Panel151.Name = "Panel151"
        Me.Panel151.Size = New System.Drawing.Size(184, 4)
        Me.Panel151.TabIndex = 98
        Me.GroupBox63.Location = New System.Drawing.Point(-8, -26)
        Me.GroupBox63.Name = "GroupBox63"
        Me.GroupBox63.Size = New System.Drawing.Size(368, 28)
        Me.GroupBox63.TabIndex = 0
        Me.GroupBox63.TabStop = False
        Me.Panel149.Controls.Add(Me.GroupBox61)
        Me.Panel149.Location = New System.Drawing.Point(145, 212)
        Me.Panel149.Name = "Panel149"
        Me.Panel149.Size = New System.Drawing.Size(151, 6)
        Me.Panel149.TabIndex = 96
        Me.GroupBox61.Location = New System.Drawing.Point(-8, -20)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Size = New System.Drawing.Size(192, 24)
        Me.GroupBox61.TabIndex = 0
        Me.GroupBox61.TabStop = False
        Me.TextBox45.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox45.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox45.Enabled = False
        Me.TextBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(296, 330)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(60, 14)
        Me.TextBox45.TabIndex = 44
        Me.TextBox45.TabStop = False
        Me.TextBox45.Text = ""
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox71.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox71.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox71.Enabled = False
        Me.TextBox71.Location = New System.Drawing.Point(304, 384)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(60, 14)
        Me.TextBox71.TabIndex = 45
        Me.TextBox71.TabStop = False
        Me.TextBox71.Text = ""
        Me.TextBox71.Visible = False
        Me.Panel148.Controls.Add(Me.GroupBox60)
        Me.Panel148.Location = New System.Drawing.Point(208, 295)
        Me.Panel148.Name = "Panel148"
        Me.Panel148.Size = New System.Drawing.Size(88, 6)
        Me.Panel148.TabIndex = 95
        Me.GroupBox60.Location = New System.Drawing.Point(-8, -20)
        Me.GroupBox60.Name = "GroupBox60"
        Me.GroupBox60.Size = New System.Drawing.Size(192, 24)
        Me.GroupBox60.TabIndex = 0
        Me.GroupBox60.TabStop = False
        Me.TextBox55.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox55.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox55.Enabled = False
        Me.TextBox55.ForeColor = System.Drawing.SystemColors.InfoText
        Me.TextBox55.Location = New System.Drawing.Point(232, 384)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(60, 14)
        Me.TextBox55.TabIndex = 46
        Me.TextBox55.TabStop = False
        Me.TextBox55.Text = ""
        Me.TextBox55.Visible = False
        Me.Panel147.Controls.Add(Me.GroupBox59)
        Me.Panel147.Location = New System.Drawing.Point(240, 338)
        Me.Panel147.Name = "Panel147"
        Me.Panel147.Size = New System.Drawing.Size(56, 6)
        Me.Panel147.TabIndex = 94
        Me.GroupBox59.Location = New System.Drawing.Point(-8, -20)
        Me.GroupBox59.Name = "GroupBox59"
        Me.GroupBox59.Size = New System.Drawing.Size(192, 24)
        Me.GroupBox59.TabIndex = 0
        Me.GroupBox59.TabStop = False
        Me.TextBox73.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox73.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox73.Enabled = False
        Me.TextBox73.Location = New System.Drawing.Point(168, 384)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(60, 14)
        Me.TextBox73.TabIndex = 47
        Me.TextBox73.TabStop = False
        Me.TextBox73.Text = ""
        Me.TextBox73.Visible = False
        Me.Panel145.Controls.Add(Me.GroupBox36)
        Me.Panel145.Location = New System.Drawing.Point(176, 254)
        Me.Panel145.Name = "Panel145"
        Me.Panel145.Size = New System.Drawing.Size(120, 6)
        Me.Panel145.TabIndex = 92
        Me.GroupBox36.Location = New System.Drawing.Point(-8, -20)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(192, 24)
        Me.GroupBox36.TabIndex = 0
        Me.GroupBox36.TabStop = False
        Me.Label692.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label692.Location = New System.Drawing.Point(296, 40)
        Me.Label692.Name = "Label692"
        Me.Label692.Size = New System.Drawing.Size(32, 16)
        Me.Label692.TabIndex = 82
        Me.Label692.Text = "H Lim"
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(274, 24)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(48, 24)
        Me.Label147.TabIndex = 48
        Me.Label147.Text = "EP"
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(8, 56)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(280, 328)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 40
        Me.PictureBox2.TabStop = False
        Me.Label706.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label706.ForeColor = System.Drawing.Color.DimGray
        Me.Label706.Location = New System.Drawing.Point(248, 58)
        Me.Label706.Name = "Label706"
        Me.Label706.Size = New System.Drawing.Size(24, 16)
        Me.Label706.TabIndex = 91
        Me.Label706.Text = "<"
        Me.Label706.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label706.Visible = False
        Me.Label705.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label705.ForeColor = System.Drawing.Color.DimGray
        Me.Label705.Location = New System.Drawing.Point(248, 82)
        Me.Label705.Name = "Label705"
        Me.Label705.Size = New System.Drawing.Size(24, 16)
        Me.Label705.TabIndex = 90
        Me.Label705.Text = "<"
        Me.Label705.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label705.Visible = False
        Me.Label704.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label704.ForeColor = System.Drawing.Color.DimGray
        Me.Label704.Location = New System.Drawing.Point(248, 106)
        Me.Label704.Name = "Label704"
        Me.Label704.Size = New System.Drawing.Size(24, 16)
        Me.Label704.TabIndex = 89
        Me.Label704.Text = "<"
        Me.Label704.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label704.Visible = False
        Me.Label703.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label703.ForeColor = System.Drawing.Color.DimGray
        Me.Label703.Location = New System.Drawing.Point(248, 130)
        Me.Label703.Name = "Label703"
        Me.Label703.Size = New System.Drawing.Size(24, 16)
        Me.Label703.TabIndex = 88
        Me.Label703.Text = "<"
        Me.Label703.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label703.Visible = False
        Me.Label702.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label702.ForeColor = System.Drawing.Color.DimGray
        Me.Label702.Location = New System.Drawing.Point(248, 154)
        Me.Label702.Name = "Label702"
        Me.Label702.Size = New System.Drawing.Size(24, 16)
        Me.Label702.TabIndex = 87
        Me.Label702.Text = "<"
        Me.Label702.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label702.Visible = False
        Me.Label701.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label701.ForeColor = System.Drawing.Color.DimGray
        Me.Label701.Location = New System.Drawing.Point(248, 178)
        Me.Label701.Name = "Label701"
        Me.Label701.Size = New System.Drawing.Size(24, 16)
        Me.Label701.TabIndex = 86
        Me.Label701.Text = "<"
        Me.Label701.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label701.Visible = False
        Me.Label700.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label700.ForeColor = System.Drawing.Color.DimGray
        Me.Label700.Location = New System.Drawing.Point(248, 202)
        Me.Label700.Name = "Label700"
        Me.Label700.Size = New System.Drawing.Size(24, 16)
        Me.Label700.TabIndex = 85
        Me.Label700.Text = "<"
        Me.Label700.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label700.Visible = False
        Me.Label699.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label699.ForeColor = System.Drawing.Color.DimGray
        Me.Label699.Location = New System.Drawing.Point(248, 226)
        Me.Label699.Name = "Label699"
        Me.Label699.Size = New System.Drawing.Size(24, 16)
        Me.Label699.TabIndex = 84
        Me.Label699.Text = "<"
        Me.Label699.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label699.Visible = False
        Me.Label698.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label698.ForeColor = System.Drawing.Color.DimGray
        Me.Label698.Location = New System.Drawing.Point(248, 250)
        Me.Label698.Name = "Label698"
        Me.Label698.Size = New System.Drawing.Size(24, 16)
        Me.Label698.TabIndex = 83
        Me.Label698.Text = "<"
        Me.Label698.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label698.Visible = False
        Me.Label570.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label570.ForeColor = System.Drawing.Color.DimGray
        Me.Label570.Location = New System.Drawing.Point(248, 274)
        Me.Label570.Name = "Label570"
        Me.Label570.Size = New System.Drawing.Size(24, 16)
        Me.Label570.TabIndex = 81
        Me.Label570.Text = ">"
        Me.Label570.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label570.Visible = False
        Me.Label545.BackColor = System.Drawing.Color.Transparent
        Me.Label545.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label545.Location = New System.Drawing.Point(9, 275)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(32, 16)
        Me.Label545.TabIndex = 80
        Me.Label545.Text = "I"
        Me.Label545.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label545.Visible = False
        Me.Label544.BackColor = System.Drawing.Color.Transparent
        Me.Label544.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label544.Location = New System.Drawing.Point(9, 250)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(32, 16)
        Me.Label544.TabIndex = 79
        Me.Label544.Text = "H"
        Me.Label544.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label544.Visible = False
        Me.Label542.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label542.Location = New System.Drawing.Point(8, 81)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(32, 16)
        Me.Label542.TabIndex = 77
        Me.Label542.Text = "A"
        Me.Label542.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label542.Visible = False
        Me.Label540.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label540.ForeColor = System.Drawing.Color.DimGray
        Me.Label540.Location = New System.Drawing.Point(352, 24)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(8, 8)
        Me.Label540.TabIndex = 72
        Me.Label540.Text = "2"
        Me.Label541.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label541.ForeColor = System.Drawing.Color.DimGray
        Me.Label541.Location = New System.Drawing.Point(312, 24)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(48, 24)
        Me.Label541.TabIndex = 71
        Me.Label541.Text = "kWh/m"
        Me.Label541.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label221.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.ForeColor = System.Drawing.Color.DimGray
        Me.Label221.Location = New System.Drawing.Point(8, 384)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(160, 16)
        Me.Label221.TabIndex = 67
        Me.Label221.Text = "Bassa efficienza energetica"
        Me.Label220.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.ForeColor = System.Drawing.Color.DimGray
        Me.Label220.Location = New System.Drawing.Point(8, 40)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(136, 16)
        Me.Label220.TabIndex = 66
        Me.Label220.Text = "Alta efficienza energetica"
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(8, 199)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(32, 16)
        Me.Label145.TabIndex = 47
        Me.Label145.Text = "F"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label145.Visible = False
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(8, 224)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(32, 16)
        Me.Label146.TabIndex = 48
        Me.Label146.Text = "G"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label146.Visible = False
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(9, 175)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(32, 16)
        Me.Label144.TabIndex = 46
        Me.Label144.Text = "E"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label144.Visible = False
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(9, 151)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(32, 16)
        Me.Label143.TabIndex = 45
        Me.Label143.Text = "D"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label143.Visible = False
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(8, 127)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(32, 16)
        Me.Label142.TabIndex = 44
        Me.Label142.Text = "C"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label142.Visible = False
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(8, 103)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(32, 16)
        Me.Label141.TabIndex = 43
        Me.Label141.Text = "B"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label141.Visible = False
        Me.Label543.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label543.Location = New System.Drawing.Point(30, 52)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(8, 16)
        Me.Label543.TabIndex = 78
        Me.Label543.Text = "+"
        Me.Label543.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label543.Visible = False
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(8, 58)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(32, 16)
        Me.Label140.TabIndex = 42
        Me.Label140.Text = "A"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label140.Visible = False
        Me.Panel150.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Panel150.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel150.Controls.Add(Me.Panel163)
        Me.Panel150.Location = New System.Drawing.Point(357, 56)
        Me.Panel150.Name = "Panel150"
        Me.Panel150.Size = New System.Drawing.Size(60, 328)
        Me.Panel150.TabIndex = 110
        Me.Panel163.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Panel163.Controls.Add(Me.GroupBox29)
        Me.Panel163.Location = New System.Drawing.Point(24, 8)
        Me.Panel163.Name = "Panel163"
        Me.Panel163.Size = New System.Drawing.Size(16, 312)
        Me.Panel163.TabIndex = 111
        Me.GroupBox29.Location = New System.Drawing.Point(8, -24)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(376, 368)
        Me.GroupBox29.TabIndex = 0
        Me.GroupBox29.TabStop = False
        Me.GroupBox21.Controls.Add(Me.Label20)
        Me.GroupBox21.Controls.Add(Me.Label693)
        Me.GroupBox21.Controls.Add(Me.Label567)
        Me.GroupBox21.Controls.Add(Me.Label565)
        Me.GroupBox21.Controls.Add(Me.Label683)
        Me.GroupBox21.Controls.Add(Me.Label682)
        Me.GroupBox21.Controls.Add(Me.Label631)
        Me.GroupBox21.Controls.Add(Me.Label463)
        Me.GroupBox21.Controls.Add(Me.Label462)
        Me.GroupBox21.Controls.Add(Me.Label461)
        Me.GroupBox21.Controls.Add(Me.Label553)
        Me.GroupBox21.Controls.Add(Me.Label528)
        Me.GroupBox21.Controls.Add(Me.Label527)
        Me.GroupBox21.Controls.Add(Me.Label504)
        Me.GroupBox21.Controls.Add(Me.Label506)
        Me.GroupBox21.Controls.Add(Me.Label497)
        Me.GroupBox21.Controls.Add(Me.Label498)
        Me.GroupBox21.Controls.Add(Me.Label464)
        Me.GroupBox21.Controls.Add(Me.Label488)
        Me.GroupBox21.Controls.Add(Me.TextBox54)
        Me.GroupBox21.Controls.Add(Me.TextBox52)
        Me.GroupBox21.Controls.Add(Me.TextBox51)
        Me.GroupBox21.Controls.Add(Me.Label279)
        Me.GroupBox21.Controls.Add(Me.Label280)
        Me.GroupBox21.Controls.Add(Me.Label276)
        Me.GroupBox21.Controls.Add(Me.Label278)
        Me.GroupBox21.Controls.Add(Me.Label275)
        Me.GroupBox21.Controls.Add(Me.Label273)
        Me.GroupBox21.Controls.Add(Me.Label259)
        Me.GroupBox21.Controls.Add(Me.Label258)
        Me.GroupBox21.Controls.Add(Me.Label256)
        Me.GroupBox21.Controls.Add(Me.Label554)
        Me.GroupBox21.Controls.Add(Me.Label555)
        Me.GroupBox21.Controls.Add(Me.Label550)
        Me.GroupBox21.Controls.Add(Me.Label552)
        Me.GroupBox21.Controls.Add(Me.Label229)
        Me.GroupBox21.Controls.Add(Me.Label246)
        Me.GroupBox21.Controls.Add(Me.Label633)
        Me.GroupBox21.Controls.Add(Me.Label638)
        Me.GroupBox21.Controls.Add(Me.Label639)
        Me.GroupBox21.Controls.Add(Me.Label121)
        Me.GroupBox21.Controls.Add(Me.TextBox431)
        Me.GroupBox21.Controls.Add(Me.Label548)
        Me.GroupBox21.Controls.Add(Me.TextBox430)
        Me.GroupBox21.Controls.Add(Me.Label569)
        Me.GroupBox21.Controls.Add(Me.TextBox415)
        Me.GroupBox21.Controls.Add(Me.TextBox413)
        Me.GroupBox21.Controls.Add(Me.TextBox414)
        Me.GroupBox21.Controls.Add(Me.Label562)
        Me.GroupBox21.Controls.Add(Me.TextBox412)
        Me.GroupBox21.Controls.Add(Me.TextBox411)
        Me.GroupBox21.Controls.Add(Me.Label557)
        Me.GroupBox21.Controls.Add(Me.Label556)
        Me.GroupBox21.Controls.Add(Me.TextBox410)
        Me.GroupBox21.Controls.Add(Me.Label551)
        Me.GroupBox21.Controls.Add(Me.Label547)
        Me.GroupBox21.Controls.Add(Me.TextBox408)
        Me.GroupBox21.Controls.Add(Me.Label549)
        Me.GroupBox21.Controls.Add(Me.TextBox409)
        Me.GroupBox21.Controls.Add(Me.Label546)
        Me.GroupBox21.Controls.Add(Me.PictureBox115)
        Me.GroupBox21.Controls.Add(Me.PictureBox114)
        Me.GroupBox21.Controls.Add(Me.PictureBox121)
        Me.GroupBox21.Controls.Add(Me.PictureBox120)
        Me.GroupBox21.Controls.Add(Me.PictureBox119)
        Me.GroupBox21.Controls.Add(Me.PictureBox118)
        Me.GroupBox21.Controls.Add(Me.PictureBox117)
        Me.GroupBox21.Controls.Add(Me.PictureBox116)
        Me.GroupBox21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox21.Location = New System.Drawing.Point(440, 8)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(536, 480)
        Me.GroupBox21.TabIndex = 1002
        Me.GroupBox21.TabStop = False
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label20.Location = New System.Drawing.Point(8, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(376, 64)
        Me.Label20.TabIndex = 56
        Me.Label20.Text = "Indicatori di Prestazione Energetica"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label693.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label693.ForeColor = System.Drawing.Color.DimGray
        Me.Label693.Location = New System.Drawing.Point(80, 296)
        Me.Label693.Name = "Label693"
        Me.Label693.Size = New System.Drawing.Size(96, 8)
        Me.Label693.TabIndex = 141
        Me.Label693.Text = "Riscaldamento"
        Me.Label693.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label567.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label567.ForeColor = System.Drawing.Color.DimGray
        Me.Label567.Location = New System.Drawing.Point(80, 216)
        Me.Label567.Name = "Label567"
        Me.Label567.Size = New System.Drawing.Size(96, 8)
        Me.Label567.TabIndex = 140
        Me.Label567.Text = "Riscaldamento"
        Me.Label567.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label565.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label565.ForeColor = System.Drawing.Color.DimGray
        Me.Label565.Location = New System.Drawing.Point(232, 216)
        Me.Label565.Name = "Label565"
        Me.Label565.Size = New System.Drawing.Size(64, 8)
        Me.Label565.TabIndex = 139
        Me.Label565.Text = "ACS"
        Me.Label565.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label683.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label683.ForeColor = System.Drawing.Color.DimGray
        Me.Label683.Location = New System.Drawing.Point(328, 232)
        Me.Label683.Name = "Label683"
        Me.Label683.Size = New System.Drawing.Size(24, 16)
        Me.Label683.TabIndex = 138
        Me.Label683.Text = "EP"
        Me.Label683.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label682.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label682.ForeColor = System.Drawing.Color.DimGray
        Me.Label682.Location = New System.Drawing.Point(192, 232)
        Me.Label682.Name = "Label682"
        Me.Label682.Size = New System.Drawing.Size(24, 16)
        Me.Label682.TabIndex = 137
        Me.Label682.Text = "EP"
        Me.Label682.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label631.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label631.ForeColor = System.Drawing.Color.Red
        Me.Label631.Location = New System.Drawing.Point(56, 232)
        Me.Label631.Name = "Label631"
        Me.Label631.Size = New System.Drawing.Size(24, 16)
        Me.Label631.TabIndex = 136
        Me.Label631.Text = "EP"
        Me.Label631.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label463.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label463.ForeColor = System.Drawing.Color.DimGray
        Me.Label463.Location = New System.Drawing.Point(200, 312)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(8, 16)
        Me.Label463.TabIndex = 135
        Me.Label463.Text = "Q"
        Me.Label463.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label462.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label462.ForeColor = System.Drawing.Color.DimGray
        Me.Label462.Location = New System.Drawing.Point(64, 312)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(8, 16)
        Me.Label462.TabIndex = 134
        Me.Label462.Text = "Q"
        Me.Label462.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label461.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label461.ForeColor = System.Drawing.Color.DimGray
        Me.Label461.Location = New System.Drawing.Point(232, 296)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(64, 8)
        Me.Label461.TabIndex = 133
        Me.Label461.Text = "ACS"
        Me.Label461.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label553.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label553.ForeColor = System.Drawing.Color.DimGray
        Me.Label553.Location = New System.Drawing.Point(336, 152)
        Me.Label553.Name = "Label553"
        Me.Label553.Size = New System.Drawing.Size(8, 16)
        Me.Label553.TabIndex = 130
        Me.Label553.Text = "E"
        Me.Label553.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label528.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label528.ForeColor = System.Drawing.Color.DimGray
        Me.Label528.Location = New System.Drawing.Point(200, 152)
        Me.Label528.Name = "Label528"
        Me.Label528.Size = New System.Drawing.Size(8, 16)
        Me.Label528.TabIndex = 129
        Me.Label528.Text = "E"
        Me.Label528.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub
End Class

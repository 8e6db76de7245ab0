Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.Panel116.Controls.Add(Me.PictureBox75)
        Me.Panel116.Controls.Add(Me.TextBox321)
        Me.Panel116.Controls.Add(Me.TextBox322)
        Me.Panel116.Controls.Add(Me.Label414)
        Me.Panel116.Controls.Add(Me.Label415)
        Me.Panel116.Controls.Add(Me.TextBox323)
        Me.Panel116.Controls.Add(Me.Button138)
        Me.Panel116.Controls.Add(Me.Button139)
        Me.Panel116.Controls.Add(Me.Label416)
        Me.Panel116.Controls.Add(Me.Label417)
        Me.Panel116.Controls.Add(Me.NumericUpDown35)
        Me.Panel116.Location = New System.Drawing.Point(8, 72)
        Me.Panel116.Name = "Panel116"
        Me.Panel116.Size = New System.Drawing.Size(344, 224)
        Me.Panel116.TabIndex = 127
        '
        'CheckBox42
        '
        Me.CheckBox42.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox42.TabIndex = 131
        Me.CheckBox42.Text = "Aggetto Orizzontale"
        '
        'PictureBox60
        '
        Me.PictureBox60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox60.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox60.Name = "PictureBox60"
        Me.PictureBox60.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox60.TabIndex = 129
        Me.PictureBox60.TabStop = False
        '
        'PictureBox75
        '
        Me.PictureBox75.BackColor = System.Drawing.Color.Silver
        Me.PictureBox75.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox75.Name = "PictureBox75"
        Me.PictureBox75.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox75.TabIndex = 128
        Me.PictureBox75.TabStop = False
        '
        'TextBox321
        '
        Me.TextBox321.Location = New System.Drawing.Point(200, 192)
        Me.TextBox321.Name = "TextBox321"
        Me.TextBox321.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox321.Size = New System.Drawing.Size(48, 20)
        Me.TextBox321.TabIndex = 126
        Me.TextBox321.Text = ""
        Me.TextBox321.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox322
        '
        Me.TextBox322.Location = New System.Drawing.Point(288, 120)
        Me.TextBox322.Name = "TextBox322"
        Me.TextBox322.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox322.Size = New System.Drawing.Size(48, 20)
        Me.TextBox322.TabIndex = 125
        Me.TextBox322.Text = ""
        Me.TextBox322.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label414
        '
        Me.Label414.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label414.Location = New System.Drawing.Point(280, 32)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(8, 8)
        Me.Label414.TabIndex = 120
        Me.Label414.Text = "2"
        Me.Label414.Visible = False
        '
        'Label415
        '
        Me.Label415.Location = New System.Drawing.Point(264, 32)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(24, 24)
        Me.Label415.TabIndex = 119
        Me.Label415.Text = "m"
        Me.Label415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label415.Visible = False
        '
        'TextBox323
        '
        Me.TextBox323.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox323.Location = New System.Drawing.Point(216, 32)
        Me.TextBox323.Name = "TextBox323"
        Me.TextBox323.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox323.Size = New System.Drawing.Size(48, 20)
        Me.TextBox323.TabIndex = 118
        Me.TextBox323.Text = ""
        Me.TextBox323.Visible = False
        '
        'Button138
        '
        Me.Button138.BackColor = System.Drawing.Color.Silver
        Me.Button138.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button138.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button138.Location = New System.Drawing.Point(328, 0)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(16, 16)
        Me.Button138.TabIndex = 1
        Me.Button138.Text = ">"
        '
        'Button139
        '
        Me.Button139.BackColor = System.Drawing.Color.Silver
        Me.Button139.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button139.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button139.Location = New System.Drawing.Point(328, 0)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(16, 16)
        Me.Button139.TabIndex = 68
        Me.Button139.Text = "<"
        '
        'Label416
        '
        Me.Label416.BackColor = System.Drawing.Color.Silver
        Me.Label416.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label416.Location = New System.Drawing.Point(0, 0)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(328, 16)
        Me.Label416.TabIndex = 0
        Me.Label416.Text = "             Finestra Tipo 4"
        Me.Label416.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label417
        '
        Me.Label417.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label417.Location = New System.Drawing.Point(16, 32)
        Me.Label417.Name = "Label417"
        Me.Label417.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label417.Size = New System.Drawing.Size(80, 24)
        Me.Label417.TabIndex = 89
        Me.Label417.Text = "Numero infissi"
        Me.Label417.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown35
        '
        Me.NumericUpDown35.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown35.Name = "NumericUpDown35"
        Me.NumericUpDown35.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown35.TabIndex = 103
        Me.NumericUpDown35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel117
        '
        Me.Panel117.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel117.BackColor = System.Drawing.SystemColors.Control
        Me.Panel117.Controls.Add(Me.CheckBox43)
        Me.Panel117.Controls.Add(Me.PictureBox66)
        Me.Panel117.Controls.Add(Me.TextBox324)
        Me.Panel117.Controls.Add(Me.TextBox325)
        Me.Panel117.Controls.Add(Me.Label418)
        Me.Panel117.Controls.Add(Me.Label419)
        Me.Panel117.Controls.Add(Me.TextBox326)
        Me.Panel117.Controls.Add(Me.Button140)
        Me.Panel117.Controls.Add(Me.Button141)
        Me.Panel117.Controls.Add(Me.Label420)
        Me.Panel117.Controls.Add(Me.NumericUpDown36)
        Me.Panel117.Controls.Add(Me.PictureBox78)
        Me.Panel117.Controls.Add(Me.Label421)
        Me.Panel117.Location = New System.Drawing.Point(8, 56)
        Me.Panel117.Name = "Panel117"
        Me.Panel117.Size = New System.Drawing.Size(344, 224)
        Me.Panel117.TabIndex = 126
        '
        'CheckBox43
        '
        Me.CheckBox43.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox43.TabIndex = 131
        Me.CheckBox43.Text = "Aggetto Orizzontale"
        '
        'PictureBox66
        '
        Me.PictureBox66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox66.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox66.Name = "PictureBox66"
        Me.PictureBox66.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox66.TabIndex = 129
        Me.PictureBox66.TabStop = False
        '
        'TextBox324
        '
        Me.TextBox324.Location = New System.Drawing.Point(200, 192)
        Me.TextBox324.Name = "TextBox324"
        Me.TextBox324.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox324.Size = New System.Drawing.Size(48, 20)
        Me.TextBox324.TabIndex = 126
        Me.TextBox324.Text = ""
        Me.TextBox324.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox325
        '
        Me.TextBox325.Location = New System.Drawing.Point(288, 120)
        Me.TextBox325.Name = "TextBox325"
        Me.TextBox325.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox325.Size = New System.Drawing.Size(48, 20)
        Me.TextBox325.TabIndex = 125
        Me.TextBox325.Text = ""
        Me.TextBox325.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label418
        '
        Me.Label418.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label418.Location = New System.Drawing.Point(280, 32)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(8, 8)
        Me.Label418.TabIndex = 120
        Me.Label418.Text = "2"
        Me.Label418.Visible = False
        '
        'Label419
        '
        Me.Label419.Location = New System.Drawing.Point(264, 32)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(24, 24)
        Me.Label419.TabIndex = 119
        Me.Label419.Text = "m"
        Me.Label419.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label419.Visible = False
        '
        'TextBox326
        '
        Me.TextBox326.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox326.Location = New System.Drawing.Point(216, 32)
        Me.TextBox326.Name = "TextBox326"
        Me.TextBox326.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox326.Size = New System.Drawing.Size(48, 20)
        Me.TextBox326.TabIndex = 118
        Me.TextBox326.Text = ""
        Me.TextBox326.Visible = False
        '
        'Button140
        '
        Me.Button140.BackColor = System.Drawing.Color.Silver
        Me.Button140.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button140.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button140.Location = New System.Drawing.Point(328, 0)
        Me.Button140.Name = "Button140"
        Me.Button140.Size = New System.Drawing.Size(16, 16)
        Me.Button140.TabIndex = 1
        Me.Button140.Text = ">"
        '
        'Button141
        '
        Me.Button141.BackColor = System.Drawing.Color.Silver
        Me.Button141.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button141.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button141.Location = New System.Drawing.Point(328, 0)
        Me.Button141.Name = "Button141"
        Me.Button141.Size = New System.Drawing.Size(16, 16)
        Me.Button141.TabIndex = 68
        Me.Button141.Text = "<"
        '
        'Label420
        '
        Me.Label420.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label420.Location = New System.Drawing.Point(16, 32)
        Me.Label420.Name = "Label420"
        Me.Label420.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label420.Size = New System.Drawing.Size(80, 24)
        Me.Label420.TabIndex = 89
        Me.Label420.Text = "Numero infissi"
        Me.Label420.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown36
        '
        Me.NumericUpDown36.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown36.Name = "NumericUpDown36"
        Me.NumericUpDown36.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown36.TabIndex = 103
        Me.NumericUpDown36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox78
        '
        Me.PictureBox78.BackColor = System.Drawing.Color.Silver
        Me.PictureBox78.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox78.Name = "PictureBox78"
        Me.PictureBox78.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox78.TabIndex = 128
        Me.PictureBox78.TabStop = False
        '
        'Label421
        '
        Me.Label421.BackColor = System.Drawing.Color.Silver
        Me.Label421.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label421.Location = New System.Drawing.Point(0, 0)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(328, 16)
        Me.Label421.TabIndex = 0
        Me.Label421.Text = "             Finestra Tipo 3"
        Me.Label421.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Panel118
        '
        Me.Panel118.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel118.BackColor = System.Drawing.SystemColors.Control
        Me.Panel118.Controls.Add(Me.CheckBox44)
        Me.Panel118.Controls.Add(Me.PictureBox88)
        Me.Panel118.Controls.Add(Me.PictureBox79)
        Me.Panel118.Controls.Add(Me.TextBox327)
        Me.Panel118.Controls.Add(Me.TextBox328)
        Me.Panel118.Controls.Add(Me.Label422)
        Me.Panel118.Controls.Add(Me.Label423)
        Me.Panel118.Controls.Add(Me.TextBox329)
        Me.Panel118.Controls.Add(Me.Button142)
        Me.Panel118.Controls.Add(Me.Button143)
        Me.Panel118.Controls.Add(Me.Label424)
        Me.Panel118.Controls.Add(Me.Label425)
        Me.Panel118.Controls.Add(Me.NumericUpDown37)
        Me.Panel118.Location = New System.Drawing.Point(8, 40)
        Me.Panel118.Name = "Panel118"
        Me.Panel118.Size = New System.Drawing.Size(344, 224)
        Me.Panel118.TabIndex = 125
        '
        'CheckBox44
        '
        Me.CheckBox44.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox44.TabIndex = 131
        Me.CheckBox44.Text = "Aggetto Orizzontale"
        '
        'PictureBox88
        '
        Me.PictureBox88.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox88.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox88.Name = "PictureBox88"
        Me.PictureBox88.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox88.TabIndex = 128
        Me.PictureBox88.TabStop = False
        '
        'PictureBox79
        '
        Me.PictureBox79.BackColor = System.Drawing.Color.Silver
        Me.PictureBox79.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox79.Name = "PictureBox79"
        Me.PictureBox79.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox79.TabIndex = 127
        Me.PictureBox79.TabStop = False
        '
        'TextBox327
        '
        Me.TextBox327.Location = New System.Drawing.Point(200, 192)
        Me.TextBox327.Name = "TextBox327"
        Me.TextBox327.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox327.Size = New System.Drawing.Size(48, 20)
        Me.TextBox327.TabIndex = 126
        Me.TextBox327.Text = ""
        Me.TextBox327.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox328
        '
        Me.TextBox328.Location = New System.Drawing.Point(288, 112)
        Me.TextBox328.Name = "TextBox328"
        Me.TextBox328.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox328.Size = New System.Drawing.Size(48, 20)
        Me.TextBox328.TabIndex = 125
        Me.TextBox328.Text = ""
        Me.TextBox328.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label422
        '
        Me.Label422.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label422.Location = New System.Drawing.Point(280, 32)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(8, 8)
        Me.Label422.TabIndex = 120
        Me.Label422.Text = "2"
        Me.Label422.Visible = False
        '
        'Label423
        '
        Me.Label423.Location = New System.Drawing.Point(264, 32)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(24, 24)
        Me.Label423.TabIndex = 119
        Me.Label423.Text = "m"
        Me.Label423.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label423.Visible = False
        '
        'TextBox329
        '
        Me.TextBox329.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox329.Location = New System.Drawing.Point(216, 32)
        Me.TextBox329.Name = "TextBox329"
        Me.TextBox329.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox329.Size = New System.Drawing.Size(48, 20)
        Me.TextBox329.TabIndex = 118
        Me.TextBox329.Text = ""
        Me.TextBox329.Visible = False
        '
        'Button142
        '
        Me.Button142.BackColor = System.Drawing.Color.Silver
        Me.Button142.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button142.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button142.Location = New System.Drawing.Point(328, 0)
        Me.Button142.Name = "Button142"
        Me.Button142.Size = New System.Drawing.Size(16, 16)
        Me.Button142.TabIndex = 1
        Me.Button142.Text = ">"
        '
        'Button143
        '
        Me.Button143.BackColor = System.Drawing.Color.Silver
        Me.Button143.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button143.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button143.Location = New System.Drawing.Point(328, 0)
        Me.Button143.Name = "Button143"
        Me.Button143.Size = New System.Drawing.Size(16, 16)
        Me.Button143.TabIndex = 68
        Me.Button143.Text = "<"
        '
        'Label424
        '
        Me.Label424.BackColor = System.Drawing.Color.Silver
        Me.Label424.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label424.Location = New System.Drawing.Point(0, 0)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(328, 16)
        Me.Label424.TabIndex = 0
        Me.Label424.Text = "             Finestra Tipo 2"
        Me.Label424.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label425
        '
        Me.Label425.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label425.Location = New System.Drawing.Point(16, 32)
        Me.Label425.Name = "Label425"
        Me.Label425.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label425.Size = New System.Drawing.Size(80, 24)
        Me.Label425.TabIndex = 89
        Me.Label425.Text = "Numero infissi"
        Me.Label425.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown37
        '
        Me.NumericUpDown37.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown37.Name = "NumericUpDown37"
        Me.NumericUpDown37.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown37.TabIndex = 103
        Me.NumericUpDown37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel119
        '
        Me.Panel119.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel119.BackColor = System.Drawing.SystemColors.Control
        Me.Panel119.Controls.Add(Me.CheckBox45)
        Me.Panel119.Controls.Add(Me.PictureBox81)
        Me.Panel119.Controls.Add(Me.TextBox330)
        Me.Panel119.Controls.Add(Me.TextBox331)
        Me.Panel119.Controls.Add(Me.Label426)
        Me.Panel119.Controls.Add(Me.Label427)
        Me.Panel119.Controls.Add(Me.TextBox332)
        Me.Panel119.Controls.Add(Me.Button144)
        Me.Panel119.Controls.Add(Me.Button145)
        Me.Panel119.Controls.Add(Me.Label428)
        Me.Panel119.Controls.Add(Me.NumericUpDown38)
        Me.Panel119.Controls.Add(Me.PictureBox83)
        Me.Panel119.Controls.Add(Me.Label429)
        Me.Panel119.Location = New System.Drawing.Point(8, 24)
        Me.Panel119.Name = "Panel119"
        Me.Panel119.Size = New System.Drawing.Size(344, 224)
        Me.Panel119.TabIndex = 121
        '
        'CheckBox45
        '
        Me.CheckBox45.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox45.TabIndex = 131
        Me.CheckBox45.Text = "Aggetto Orizzontale"
        '
        'PictureBox81
        '
        Me.PictureBox81.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox81.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox81.Name = "PictureBox81"
        Me.PictureBox81.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox81.TabIndex = 127
        Me.PictureBox81.TabStop = False
        '
        'TextBox330
        '
        Me.TextBox330.Location = New System.Drawing.Point(200, 192)
        Me.TextBox330.Name = "TextBox330"
        Me.TextBox330.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox330.Size = New System.Drawing.Size(48, 20)
        Me.TextBox330.TabIndex = 126
        Me.TextBox330.Text = ""
        Me.TextBox330.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox331
        '
        Me.TextBox331.Location = New System.Drawing.Point(288, 112)
        Me.TextBox331.Name = "TextBox331"
        Me.TextBox331.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox331.Size = New System.Drawing.Size(48, 20)
        Me.TextBox331.TabIndex = 125
        Me.TextBox331.Text = ""
        Me.TextBox331.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label426
        '
        Me.Label426.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label426.Location = New System.Drawing.Point(280, 32)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(8, 8)
        Me.Label426.TabIndex = 120
        Me.Label426.Text = "2"
        Me.Label426.Visible = False
        '
        'Label427
        '
        Me.Label427.Location = New System.Drawing.Point(264, 32)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(24, 24)
        Me.Label427.TabIndex = 119
        Me.Label427.Text = "m"
        Me.Label427.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label427.Visible = False
        '
        'TextBox332
        '
        Me.TextBox332.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox332.Location = New System.Drawing.Point(216, 32)
        Me.TextBox332.Name = "TextBox332"
        Me.TextBox332.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox332.Size = New System.Drawing.Size(48, 20)
        Me.TextBox332.TabIndex = 118
        Me.TextBox332.Text = ""
        Me.TextBox332.Visible = False
        '
        'Button144
        '
        Me.Button144.BackColor = System.Drawing.Color.Silver
        Me.Button144.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button144.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button144.Location = New System.Drawing.Point(328, 0)
        Me.Button144.Name = "Button144"
        Me.Button144.Size = New System.Drawing.Size(16, 16)
        Me.Button144.TabIndex = 1
        Me.Button144.Text = ">"
        '
        'Button145
        '
        Me.Button145.BackColor = System.Drawing.Color.Silver
        Me.Button145.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button145.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button145.Location = New System.Drawing.Point(328, 0)
        Me.Button145.Name = "Button145"
        Me.Button145.Size = New System.Drawing.Size(16, 16)
        Me.Button145.TabIndex = 68
        Me.Button145.Text = "<"
        '
        'Label428
        '
        Me.Label428.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label428.Location = New System.Drawing.Point(16, 32)
        Me.Label428.Name = "Label428"
        Me.Label428.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label428.Size = New System.Drawing.Size(80, 24)
        Me.Label428.TabIndex = 89
        Me.Label428.Text = "Numero infissi"
        Me.Label428.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown38
        '
        Me.NumericUpDown38.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown38.Name = "NumericUpDown38"
        Me.NumericUpDown38.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown38.TabIndex = 103
        Me.NumericUpDown38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox83
        '
        Me.PictureBox83.BackColor = System.Drawing.Color.Silver
        Me.PictureBox83.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox83.Name = "PictureBox83"
        Me.PictureBox83.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox83.TabIndex = 124
        Me.PictureBox83.TabStop = False
        '
        'Label429
        '
        Me.Label429.BackColor = System.Drawing.Color.Silver
        Me.Label429.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label429.Location = New System.Drawing.Point(0, 0)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(328, 16)
        Me.Label429.TabIndex = 0
        Me.Label429.Text = "             Finestra Tipo 1"
        Me.Label429.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.TextBox379)
        Me.GroupBox49.Controls.Add(Me.Label459)
        Me.GroupBox49.Controls.Add(Me.Label430)
        Me.GroupBox49.Controls.Add(Me.Label431)
        Me.GroupBox49.Controls.Add(Me.TextBox333)
        Me.GroupBox49.Controls.Add(Me.Panel120)
        Me.GroupBox49.Controls.Add(Me.Panel121)
        Me.GroupBox49.Controls.Add(Me.Panel122)
        Me.GroupBox49.Controls.Add(Me.Panel123)
        Me.GroupBox49.Controls.Add(Me.Panel124)
        Me.GroupBox49.Location = New System.Drawing.Point(288, 24)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(360, 336)
        Me.GroupBox49.TabIndex = 10
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "Esposizione Nord/Ovest"
        Me.GroupBox49.Visible = False
        '
        'TextBox379
        '
        Me.TextBox379.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox379.Location = New System.Drawing.Point(176, 312)
        Me.TextBox379.Name = "TextBox379"
        Me.TextBox379.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox379.Size = New System.Drawing.Size(48, 20)
        Me.TextBox379.TabIndex = 132
        Me.TextBox379.Text = ""
        Me.TextBox379.Visible = False
        '
        'Label459
        '
        Me.Label459.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label459.ForeColor = System.Drawing.Color.DimGray
        Me.Label459.Location = New System.Drawing.Point(24, 312)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(104, 16)
        Me.Label459.TabIndex = 130
        Me.Label459.Text = "Quote in m"
        '
        'Label430
        '
        Me.Label430.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label430.Location = New System.Drawing.Point(344, 312)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(8, 8)
        Me.Label430.TabIndex = 124
        Me.Label430.Text = "2"
        Me.Label430.Visible = False
        '
        'Label431
        '
        Me.Label431.Location = New System.Drawing.Point(296, 312)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(56, 24)
        Me.Label431.TabIndex = 123
        Me.Label431.Text = "totale m"
        Me.Label431.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label431.Visible = False
        '
        'TextBox333
        '
        Me.TextBox333.Location = New System.Drawing.Point(248, 312)
        Me.TextBox333.Name = "TextBox333"
        Me.TextBox333.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox333.Size = New System.Drawing.Size(48, 20)
        Me.TextBox333.TabIndex = 122
        Me.TextBox333.Text = ""
        Me.TextBox333.Visible = False
        '
        'Panel120
        '
        Me.Panel120.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel120.BackColor = System.Drawing.SystemColors.Control
        Me.Panel120.Controls.Add(Me.CheckBox46)
        Me.Panel120.Controls.Add(Me.PictureBox85)
        Me.Panel120.Controls.Add(Me.TextBox364)
        Me.Panel120.Controls.Add(Me.TextBox363)
        Me.Panel120.Controls.Add(Me.PictureBox84)
        Me.Panel120.Controls.Add(Me.TextBox334)
        Me.Panel120.Controls.Add(Me.TextBox335)
        Me.Panel120.Controls.Add(Me.Label432)
        Me.Panel120.Controls.Add(Me.Label433)
        Me.Panel120.Controls.Add(Me.TextBox336)
        Me.Panel120.Controls.Add(Me.Button146)
        Me.Panel120.Controls.Add(Me.Button147)
        Me.Panel120.Controls.Add(Me.Label434)
        Me.Panel120.Controls.Add(Me.Label435)
        Me.Panel120.Controls.Add(Me.NumericUpDown39)
        Me.Panel120.Location = New System.Drawing.Point(8, 88)
        Me.Panel120.Name = "Panel120"
        Me.Panel120.Size = New System.Drawing.Size(344, 224)
        Me.Panel120.TabIndex = 128
        '
        'CheckBox46
        '
        Me.CheckBox46.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox46.TabIndex = 132
        Me.CheckBox46.Text = "Aggetto Orizzontale"
        '
        'PictureBox85
        '
        Me.PictureBox85.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox85.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox85.Name = "PictureBox85"
        Me.PictureBox85.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox85.TabIndex = 131
        Me.PictureBox85.TabStop = False
        '
        'TextBox364
        '
        Me.TextBox364.Location = New System.Drawing.Point(288, 120)
        Me.TextBox364.Name = "TextBox364"
        Me.TextBox364.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox364.Size = New System.Drawing.Size(48, 20)
        Me.TextBox364.TabIndex = 130
        Me.TextBox364.Text = ""
        Me.TextBox364.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox363
        '
        Me.TextBox363.Location = New System.Drawing.Point(200, 192)
        Me.TextBox363.Name = "TextBox363"
        Me.TextBox363.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox363.Size = New System.Drawing.Size(48, 20)
        Me.TextBox363.TabIndex = 129
        Me.TextBox363.Text = ""
        Me.TextBox363.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox84
        '
        Me.PictureBox84.BackColor = System.Drawing.Color.Silver
        Me.PictureBox84.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox84.Name = "PictureBox84"
        Me.PictureBox84.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox84.TabIndex = 128
        Me.PictureBox84.TabStop = False
        '
        'TextBox334
        '
        Me.TextBox334.Location = New System.Drawing.Point(40, 192)
        Me.TextBox334.Name = "TextBox334"
        Me.TextBox334.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox334.Size = New System.Drawing.Size(48, 20)
        Me.TextBox334.TabIndex = 123
        Me.TextBox334.Text = "0"
        Me.TextBox334.Visible = False
        '
        'TextBox335
        '
        Me.TextBox335.Location = New System.Drawing.Point(40, 120)
        Me.TextBox335.Name = "TextBox335"
        Me.TextBox335.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox335.Size = New System.Drawing.Size(48, 20)
        Me.TextBox335.TabIndex = 122
        Me.TextBox335.Text = "0"
        Me.TextBox335.Visible = False
        '
        'Label432
        '
        Me.Label432.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label432.Location = New System.Drawing.Point(280, 32)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(8, 8)
        Me.Label432.TabIndex = 120
        Me.Label432.Text = "2"
        Me.Label432.Visible = False
        '
        'Label433
        '
        Me.Label433.Location = New System.Drawing.Point(264, 32)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(24, 24)
        Me.Label433.TabIndex = 119
        Me.Label433.Text = "m"
        Me.Label433.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label433.Visible = False
        '
        'TextBox336
        '
        Me.TextBox336.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox336.Location = New System.Drawing.Point(216, 32)
        Me.TextBox336.Name = "TextBox336"
        Me.TextBox336.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox336.Size = New System.Drawing.Size(48, 20)
        Me.TextBox336.TabIndex = 118
        Me.TextBox336.Text = ""
        Me.TextBox336.Visible = False
        '
        'Button146
        '
        Me.Button146.BackColor = System.Drawing.Color.Silver
        Me.Button146.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button146.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button146.Location = New System.Drawing.Point(328, 0)
        Me.Button146.Name = "Button146"
        Me.Button146.Size = New System.Drawing.Size(16, 16)
        Me.Button146.TabIndex = 1
        Me.Button146.Text = ">"
        '
        'Button147
        '
        Me.Button147.BackColor = System.Drawing.Color.Silver
        Me.Button147.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button147.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button147.Location = New System.Drawing.Point(328, 0)
        Me.Button147.Name = "Button147"
        Me.Button147.Size = New System.Drawing.Size(16, 16)
        Me.Button147.TabIndex = 68
        Me.Button147.Text = "<"
        '
        'Label434
        '
        Me.Label434.BackColor = System.Drawing.Color.Silver
        Me.Label434.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label434.Location = New System.Drawing.Point(0, 0)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(328, 16)
        Me.Label434.TabIndex = 0
        Me.Label434.Text = "             Finestra Tipo 5"
        Me.Label434.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label435
        '
        Me.Label435.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label435.Location = New System.Drawing.Point(16, 32)
        Me.Label435.Name = "Label435"
        Me.Label435.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label435.Size = New System.Drawing.Size(80, 24)
        Me.Label435.TabIndex = 89
        Me.Label435.Text = "Numero infissi"
        Me.Label435.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown39
        '
        Me.NumericUpDown39.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown39.Name = "NumericUpDown39"
        Me.NumericUpDown39.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown39.TabIndex = 103
        Me.NumericUpDown39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel121
        '
        Me.Panel121.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel121.BackColor = System.Drawing.SystemColors.Control
        Me.Panel121.Controls.Add(Me.CheckBox47)
        Me.Panel121.Controls.Add(Me.PictureBox67)
        Me.Panel121.Controls.Add(Me.PictureBox86)
        Me.Panel121.Controls.Add(Me.TextBox337)
        Me.Panel121.Controls.Add(Me.TextBox338)
        Me.Panel121.Controls.Add(Me.Label436)
    End Sub

End Class

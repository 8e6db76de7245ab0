Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        '
        'Panel70
        '
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New System.Drawing.Size(328, 144)
        Me.Panel70.TabIndex = 5
        Me.Panel70.TabStop = True
        '
        'Label97
        '
        Me.Label97.ForeColor = System.Drawing.Color.DimGray
        Me.Label97.Location = New System.Drawing.Point(232, 112)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(24, 24)
        Me.Label97.TabIndex = 118
        Me.Label97.Text = "m"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label97.Visible = False
        '
        'ComboBox17
        '
        Me.ComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox17.Location = New System.Drawing.Point(160, 112)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(72, 21)
        Me.ComboBox17.TabIndex = 67
        Me.ComboBox17.Visible = False
        '
        'Label200
        '
        Me.Label200.Location = New System.Drawing.Point(16, 48)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(112, 16)
        Me.Label200.TabIndex = 62
        Me.Label200.Text = "Tipologia"
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Silver
        Me.PictureBox9.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox9.TabIndex = 2
        Me.PictureBox9.TabStop = False
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.Silver
        Me.Button60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button60.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button60.Location = New System.Drawing.Point(312, 0)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(16, 16)
        Me.Button60.TabIndex = 64
        Me.Button60.Text = ">"
        '
        'ComboBox20
        '
        Me.ComboBox20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox20.Location = New System.Drawing.Point(16, 64)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(296, 21)
        Me.ComboBox20.TabIndex = 65
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.Color.Silver
        Me.Button67.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button67.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button67.Location = New System.Drawing.Point(312, 0)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(16, 16)
        Me.Button67.TabIndex = 68
        Me.Button67.Text = "<"
        '
        'Label201
        '
        Me.Label201.BackColor = System.Drawing.Color.Silver
        Me.Label201.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label201.Location = New System.Drawing.Point(24, 0)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(304, 16)
        Me.Label201.TabIndex = 0
        Me.Label201.Text = "Solaio confinante con sottotetto"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label202
        '
        Me.Label202.Location = New System.Drawing.Point(40, 112)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(104, 24)
        Me.Label202.TabIndex = 61
        Me.Label202.Text = "Spessore isolante"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox55
        '
        Me.CheckBox55.Location = New System.Drawing.Point(16, 112)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(112, 24)
        Me.CheckBox55.TabIndex = 66
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.SystemColors.Control
        Me.Panel69.Controls.Add(Me.Label199)
        Me.Panel69.Controls.Add(Me.Label99)
        Me.Panel69.Controls.Add(Me.ComboBox18)
        Me.Panel69.Controls.Add(Me.Label197)
        Me.Panel69.Controls.Add(Me.PictureBox8)
        Me.Panel69.Controls.Add(Me.Button59)
        Me.Panel69.Controls.Add(Me.Button66)
        Me.Panel69.Controls.Add(Me.Label198)
        Me.Panel69.Controls.Add(Me.ComboBox15)
        Me.Panel69.Controls.Add(Me.CheckBox56)
        Me.Panel69.Location = New System.Drawing.Point(8, 56)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(328, 144)
        Me.Panel69.TabIndex = 4
        Me.Panel69.TabStop = True
        '
        'Label199
        '
        Me.Label199.Location = New System.Drawing.Point(40, 112)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(104, 24)
        Me.Label199.TabIndex = 61
        Me.Label199.Text = "Spessore isolante"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label99
        '
        Me.Label99.ForeColor = System.Drawing.Color.DimGray
        Me.Label99.Location = New System.Drawing.Point(232, 112)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(24, 24)
        Me.Label99.TabIndex = 118
        Me.Label99.Text = "m"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label99.Visible = False
        '
        'ComboBox18
        '
        Me.ComboBox18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox18.Location = New System.Drawing.Point(160, 112)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(72, 21)
        Me.ComboBox18.TabIndex = 63
        Me.ComboBox18.Visible = False
        '
        'Label197
        '
        Me.Label197.Location = New System.Drawing.Point(16, 48)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(112, 16)
        Me.Label197.TabIndex = 62
        Me.Label197.Text = "Tipologia"
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Silver
        Me.PictureBox8.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox8.TabIndex = 2
        Me.PictureBox8.TabStop = False
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.Silver
        Me.Button59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button59.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button59.Location = New System.Drawing.Point(312, 0)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(16, 16)
        Me.Button59.TabIndex = 60
        Me.Button59.Text = ">"
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.Color.Silver
        Me.Button66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button66.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button66.Location = New System.Drawing.Point(312, 0)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(16, 16)
        Me.Button66.TabIndex = 67
        Me.Button66.Text = "<"
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.Color.Silver
        Me.Label198.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label198.Location = New System.Drawing.Point(24, 0)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(304, 16)
        Me.Label198.TabIndex = 0
        Me.Label198.Text = "Solaio verso cantina o verso garage"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ComboBox15
        '
        Me.ComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox15.Location = New System.Drawing.Point(16, 64)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(296, 21)
        Me.ComboBox15.TabIndex = 61
        '
        'CheckBox56
        '
        Me.CheckBox56.Location = New System.Drawing.Point(16, 112)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(112, 24)
        Me.CheckBox56.TabIndex = 62
        '
        'Panel68
        '
        Me.Panel68.BackColor = System.Drawing.SystemColors.Control
        Me.Panel68.Controls.Add(Me.Label100)
        Me.Panel68.Controls.Add(Me.ComboBox19)
        Me.Panel68.Controls.Add(Me.Label194)
        Me.Panel68.Controls.Add(Me.PictureBox7)
        Me.Panel68.Controls.Add(Me.Button58)
        Me.Panel68.Controls.Add(Me.Label196)
        Me.Panel68.Controls.Add(Me.ComboBox13)
        Me.Panel68.Controls.Add(Me.Button65)
        Me.Panel68.Controls.Add(Me.Label195)
        Me.Panel68.Controls.Add(Me.Label593)
        Me.Panel68.Controls.Add(Me.CheckBox57)
        Me.Panel68.Location = New System.Drawing.Point(8, 40)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(328, 144)
        Me.Panel68.TabIndex = 3
        Me.Panel68.TabStop = True
        '
        'Label100
        '
        Me.Label100.ForeColor = System.Drawing.Color.DimGray
        Me.Label100.Location = New System.Drawing.Point(232, 112)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(24, 24)
        Me.Label100.TabIndex = 118
        Me.Label100.Text = "m"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label100.Visible = False
        '
        'ComboBox19
        '
        Me.ComboBox19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox19.Location = New System.Drawing.Point(160, 112)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(72, 21)
        Me.ComboBox19.TabIndex = 59
        Me.ComboBox19.Visible = False
        '
        'Label194
        '
        Me.Label194.Location = New System.Drawing.Point(16, 48)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(112, 16)
        Me.Label194.TabIndex = 62
        Me.Label194.Text = "Tipologia"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Silver
        Me.PictureBox7.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox7.TabIndex = 2
        Me.PictureBox7.TabStop = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.Silver
        Me.Button58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button58.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button58.Location = New System.Drawing.Point(312, 0)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(16, 16)
        Me.Button58.TabIndex = 56
        Me.Button58.Text = ">"
        '
        'Label196
        '
        Me.Label196.Location = New System.Drawing.Point(40, 112)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(88, 24)
        Me.Label196.TabIndex = 61
        Me.Label196.Text = "Spessore parete"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox13
        '
        Me.ComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox13.Location = New System.Drawing.Point(16, 64)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(296, 21)
        Me.ComboBox13.TabIndex = 57
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.Silver
        Me.Button65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button65.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button65.Location = New System.Drawing.Point(312, 0)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(16, 16)
        Me.Button65.TabIndex = 66
        Me.Button65.Text = "<"
        '
        'Label195
        '
        Me.Label195.BackColor = System.Drawing.Color.Silver
        Me.Label195.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label195.Location = New System.Drawing.Point(24, 0)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(304, 16)
        Me.Label195.TabIndex = 0
        Me.Label195.Text = "Pareti verso vano scale"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label593
        '
        Me.Label593.Location = New System.Drawing.Point(40, 112)
        Me.Label593.Name = "Label593"
        Me.Label593.Size = New System.Drawing.Size(96, 24)
        Me.Label593.TabIndex = 121
        Me.Label593.Text = "Spessore isolante"
        Me.Label593.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label593.Visible = False
        '
        'CheckBox57
        '
        Me.CheckBox57.Location = New System.Drawing.Point(16, 112)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(112, 24)
        Me.CheckBox57.TabIndex = 58
        '
        'Panel66
        '
        Me.Panel66.BackColor = System.Drawing.SystemColors.Control
        Me.Panel66.Controls.Add(Me.Label257)
        Me.Panel66.Controls.Add(Me.ComboBox21)
        Me.Panel66.Controls.Add(Me.Label191)
        Me.Panel66.Controls.Add(Me.PictureBox6)
        Me.Panel66.Controls.Add(Me.Button57)
        Me.Panel66.Controls.Add(Me.Label193)
        Me.Panel66.Controls.Add(Me.Button63)
        Me.Panel66.Controls.Add(Me.Label192)
        Me.Panel66.Controls.Add(Me.ComboBox6)
        Me.Panel66.Controls.Add(Me.Label566)
        Me.Panel66.Controls.Add(Me.CheckBox58)
        Me.Panel66.Location = New System.Drawing.Point(8, 24)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(328, 144)
        Me.Panel66.TabIndex = 2
        Me.Panel66.TabStop = True
        '
        'Label257
        '
        Me.Label257.ForeColor = System.Drawing.Color.DimGray
        Me.Label257.Location = New System.Drawing.Point(232, 112)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(24, 24)
        Me.Label257.TabIndex = 118
        Me.Label257.Text = "m"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label257.Visible = False
        '
        'ComboBox21
        '
        Me.ComboBox21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox21.Location = New System.Drawing.Point(160, 112)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(72, 21)
        Me.ComboBox21.TabIndex = 55
        Me.ComboBox21.Visible = False
        '
        'Label191
        '
        Me.Label191.Location = New System.Drawing.Point(16, 48)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(112, 16)
        Me.Label191.TabIndex = 62
        Me.Label191.Text = "Tipologia"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Silver
        Me.PictureBox6.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox6.TabIndex = 2
        Me.PictureBox6.TabStop = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.Silver
        Me.Button57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button57.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button57.Location = New System.Drawing.Point(312, 0)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(16, 16)
        Me.Button57.TabIndex = 52
        Me.Button57.Text = ">"
        '
        'Label193
        '
        Me.Label193.Location = New System.Drawing.Point(40, 112)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(104, 24)
        Me.Label193.TabIndex = 61
        Me.Label193.Text = "Spessore copertura"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.Silver
        Me.Button63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button63.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button63.Location = New System.Drawing.Point(312, 0)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(16, 16)
        Me.Button63.TabIndex = 65
        Me.Button63.Text = "<"
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.Color.Silver
        Me.Label192.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label192.Location = New System.Drawing.Point(24, 0)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(304, 16)
        Me.Label192.TabIndex = 0
        Me.Label192.Text = "Copertura"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.Location = New System.Drawing.Point(16, 64)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(296, 21)
        Me.ComboBox6.TabIndex = 53
        '
        'Label566
        '
        Me.Label566.Location = New System.Drawing.Point(40, 112)
        Me.Label566.Name = "Label566"
        Me.Label566.Size = New System.Drawing.Size(96, 24)
        Me.Label566.TabIndex = 120
        Me.Label566.Text = "Spessore isolante"
        Me.Label566.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label566.Visible = False
        '
        'CheckBox58
        '
        Me.CheckBox58.Location = New System.Drawing.Point(16, 112)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(112, 24)
        Me.CheckBox58.TabIndex = 54
        '
        'Panel65
        '
        Me.Panel65.BackColor = System.Drawing.SystemColors.Control
        Me.Panel65.Controls.Add(Me.Label260)
        Me.Panel65.Controls.Add(Me.PictureBox5)
        Me.Panel65.Controls.Add(Me.Button55)
        Me.Panel65.Controls.Add(Me.Button61)
        Me.Panel65.Controls.Add(Me.Label189)
        Me.Panel65.Controls.Add(Me.ComboBox5)
        Me.Panel65.Controls.Add(Me.Label190)
        Me.Panel65.Controls.Add(Me.Label563)
        Me.Panel65.Controls.Add(Me.CheckBox59)
        Me.Panel65.Location = New System.Drawing.Point(8, 8)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(328, 144)
        Me.Panel65.TabIndex = 1
        Me.Panel65.TabStop = True
        '
        'Label260
        '
        Me.Label260.ForeColor = System.Drawing.Color.DimGray
        Me.Label260.Location = New System.Drawing.Point(232, 112)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(24, 24)
        Me.Label260.TabIndex = 118
        Me.Label260.Text = "m"
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label260.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Silver
        Me.PictureBox5.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox5.TabIndex = 2
        Me.PictureBox5.TabStop = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.Silver
        Me.Button55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button55.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button55.Location = New System.Drawing.Point(312, 0)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(16, 16)
        Me.Button55.TabIndex = 48
        Me.Button55.Text = ">"
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.Silver
        Me.Button61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button61.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button61.Location = New System.Drawing.Point(312, 0)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(16, 16)
        Me.Button61.TabIndex = 63
        Me.Button61.Text = "<"
        Me.Button61.Visible = False
        '
        'Label189
        '
        Me.Label189.BackColor = System.Drawing.Color.Silver
        Me.Label189.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label189.Location = New System.Drawing.Point(24, 0)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(304, 16)
        Me.Label189.TabIndex = 0
        Me.Label189.Text = "Pareti perimetrali"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Location = New System.Drawing.Point(16, 64)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(296, 21)
        Me.ComboBox5.TabIndex = 49
        '
        'Label190
        '
        Me.Label190.Location = New System.Drawing.Point(16, 48)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(112, 16)
        Me.Label190.TabIndex = 62
        Me.Label190.Text = "Tipologia"
        '
        'Label563
        '
        Me.Label563.Location = New System.Drawing.Point(40, 112)
        Me.Label563.Name = "Label563"
        Me.Label563.Size = New System.Drawing.Size(96, 24)
        Me.Label563.TabIndex = 119
        Me.Label563.Text = "Spessore isolante"
        Me.Label563.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label563.Visible = False
        '
        'CheckBox59
        '
        Me.CheckBox59.Location = New System.Drawing.Point(16, 112)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.Size = New System.Drawing.Size(112, 24)
        Me.CheckBox59.TabIndex = 50
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Location = New System.Drawing.Point(568, 272)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(120, 88)
        Me.PictureBox4.TabIndex = 2
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'TextBox371
        '
        Me.TextBox371.Location = New System.Drawing.Point(240, 320)
        Me.TextBox371.Name = "TextBox371"
        Me.TextBox371.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox371.Size = New System.Drawing.Size(32, 20)
        Me.TextBox371.TabIndex = 135
        Me.TextBox371.TabStop = False
        Me.TextBox371.Text = ""
        Me.TextBox371.Visible = False
        '
        'TextBox370
        '
        Me.TextBox370.Location = New System.Drawing.Point(208, 320)
        Me.TextBox370.Name = "TextBox370"
        Me.TextBox370.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox370.Size = New System.Drawing.Size(32, 20)
        Me.TextBox370.TabIndex = 134
        Me.TextBox370.TabStop = False
        Me.TextBox370.Text = ""
        Me.TextBox370.Visible = False
        '
        'TextBox369
        '
        Me.TextBox369.Location = New System.Drawing.Point(176, 320)
        Me.TextBox369.Name = "TextBox369"
        Me.TextBox369.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox369.Size = New System.Drawing.Size(32, 20)
        Me.TextBox369.TabIndex = 133
        Me.TextBox369.TabStop = False
        Me.TextBox369.Text = ""
        Me.TextBox369.Visible = False
        '
        'TextBox368
        '
        Me.TextBox368.Location = New System.Drawing.Point(144, 320)
        Me.TextBox368.Name = "TextBox368"
        Me.TextBox368.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox368.Size = New System.Drawing.Size(32, 20)
        Me.TextBox368.TabIndex = 132
        Me.TextBox368.TabStop = False
        Me.TextBox368.Text = ""
        Me.TextBox368.Visible = False
        '
        'TextBox367
        '
        Me.TextBox367.Location = New System.Drawing.Point(112, 320)
        Me.TextBox367.Name = "TextBox367"
        Me.TextBox367.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox367.Size = New System.Drawing.Size(32, 20)
        Me.TextBox367.TabIndex = 131
        Me.TextBox367.TabStop = False
        Me.TextBox367.Text = ""
        Me.TextBox367.Visible = False
        '
        'TextBox366
        '
        Me.TextBox366.Location = New System.Drawing.Point(80, 320)
        Me.TextBox366.Name = "TextBox366"
        Me.TextBox366.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox366.Size = New System.Drawing.Size(32, 20)
        Me.TextBox366.TabIndex = 130
        Me.TextBox366.TabStop = False
        Me.TextBox366.Text = ""
        Me.TextBox366.Visible = False
        '
        'TextBox365
        '
        Me.TextBox365.Location = New System.Drawing.Point(48, 320)
        Me.TextBox365.Name = "TextBox365"
        Me.TextBox365.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox365.Size = New System.Drawing.Size(32, 20)
        Me.TextBox365.TabIndex = 129
        Me.TextBox365.TabStop = False
        Me.TextBox365.Text = ""
        Me.TextBox365.Visible = False
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(48, 296)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(8, 8)
        Me.Label11.TabIndex = 117
        Me.Label11.Text = "2"
        Me.Label11.Visible = False
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(32, 296)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(24, 24)
        Me.Label19.TabIndex = 116
        Me.Label19.Text = "m"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label19.Visible = False
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.TextBox373)
        Me.GroupBox43.Controls.Add(Me.Label453)
        Me.GroupBox43.Controls.Add(Me.Label297)
        Me.GroupBox43.Controls.Add(Me.Label298)
        Me.GroupBox43.Controls.Add(Me.TextBox158)
        Me.GroupBox43.Controls.Add(Me.Panel90)
        Me.GroupBox43.Controls.Add(Me.Panel91)
        Me.GroupBox43.Controls.Add(Me.Panel92)
        Me.GroupBox43.Controls.Add(Me.Panel93)
        Me.GroupBox43.Controls.Add(Me.Panel94)
        Me.GroupBox43.Location = New System.Drawing.Point(288, 24)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(360, 336)
        Me.GroupBox43.TabIndex = 4
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "Esposizione Nord/Est"
        Me.GroupBox43.Visible = False
        '
        'TextBox373
        '
        Me.TextBox373.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox373.Location = New System.Drawing.Point(192, 312)
        Me.TextBox373.Name = "TextBox373"
        Me.TextBox373.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox373.Size = New System.Drawing.Size(48, 20)
        Me.TextBox373.TabIndex = 132
        Me.TextBox373.Text = ""
        Me.TextBox373.Visible = False
        '
        'Label453
        '
        Me.Label453.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label453.Location = New System.Drawing.Point(24, 312)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(104, 16)
        Me.Label453.TabIndex = 130
        Me.Label453.Text = "Quote in m"
        '
        'Label297
        '
        Me.Label297.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label297.Location = New System.Drawing.Point(344, 312)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(8, 8)
        Me.Label297.TabIndex = 124
        Me.Label297.Text = "2"
        Me.Label297.Visible = False
        '
        'Label298
        '
        Me.Label298.Location = New System.Drawing.Point(296, 312)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(56, 24)
        Me.Label298.TabIndex = 123
        Me.Label298.Text = "totale m"
        Me.Label298.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label298.Visible = False
        '
        'TextBox158
        '
        Me.TextBox158.Location = New System.Drawing.Point(248, 312)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox158.Size = New System.Drawing.Size(48, 20)
        Me.TextBox158.TabIndex = 122
        Me.TextBox158.Text = ""
        Me.TextBox158.Visible = False
        '
        'Panel90
        '
        Me.Panel90.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel90.BackColor = System.Drawing.SystemColors.Control
        Me.Panel90.Controls.Add(Me.CheckBox16)
        Me.Panel90.Controls.Add(Me.PictureBox24)
        Me.Panel90.Controls.Add(Me.TextBox352)
        Me.Panel90.Controls.Add(Me.TextBox351)
        Me.Panel90.Controls.Add(Me.PictureBox23)
        Me.Panel90.Controls.Add(Me.TextBox159)
        Me.Panel90.Controls.Add(Me.TextBox160)
        Me.Panel90.Controls.Add(Me.Label299)
        Me.Panel90.Controls.Add(Me.Label300)
        Me.Panel90.Controls.Add(Me.TextBox168)
        Me.Panel90.Controls.Add(Me.Button86)
        Me.Panel90.Controls.Add(Me.Button87)
        Me.Panel90.Controls.Add(Me.Label301)
        Me.Panel90.Controls.Add(Me.Label302)
        Me.Panel90.Controls.Add(Me.NumericUpDown6)
        Me.Panel90.Location = New System.Drawing.Point(8, 88)
        Me.Panel90.Name = "Panel90"
        Me.Panel90.Size = New System.Drawing.Size(344, 224)
        Me.Panel90.TabIndex = 128
        '
        'CheckBox16
        '
        Me.CheckBox16.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox16.TabIndex = 132
        Me.CheckBox16.Text = "Aggetto Orizzontale"
        '
        'PictureBox24
        '
        Me.PictureBox24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox24.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox24.TabIndex = 131
        Me.PictureBox24.TabStop = False
        '
        'TextBox352
        '
        Me.TextBox352.Location = New System.Drawing.Point(288, 120)
        Me.TextBox352.Name = "TextBox352"
        Me.TextBox352.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox352.Size = New System.Drawing.Size(48, 20)
        Me.TextBox352.TabIndex = 130
        Me.TextBox352.Text = ""
        Me.TextBox352.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox351
        '
        Me.TextBox351.Location = New System.Drawing.Point(200, 192)
        Me.TextBox351.Name = "TextBox351"
        Me.TextBox351.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox351.Size = New System.Drawing.Size(48, 20)
        Me.TextBox351.TabIndex = 129
        Me.TextBox351.Text = ""
        Me.TextBox351.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox23
        '
        Me.PictureBox23.BackColor = System.Drawing.Color.Silver
        Me.PictureBox23.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox23.TabIndex = 128
        Me.PictureBox23.TabStop = False
        '
        'TextBox159
        '
        Me.TextBox159.Location = New System.Drawing.Point(40, 200)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox159.Size = New System.Drawing.Size(48, 20)
        Me.TextBox159.TabIndex = 123
        Me.TextBox159.Text = "0"
        Me.TextBox159.Visible = False
        '
        'TextBox160
        '
        Me.TextBox160.Location = New System.Drawing.Point(40, 120)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox160.Size = New System.Drawing.Size(48, 20)
        Me.TextBox160.TabIndex = 122
        Me.TextBox160.Text = "0"
        Me.TextBox160.Visible = False
        '
        'Label299
        '
        Me.Label299.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label299.Location = New System.Drawing.Point(280, 32)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(8, 8)
        Me.Label299.TabIndex = 120
        Me.Label299.Text = "2"
        Me.Label299.Visible = False
        '
        'Label300
        '
        Me.Label300.Location = New System.Drawing.Point(264, 32)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(24, 24)
        Me.Label300.TabIndex = 119
        Me.Label300.Text = "m"
        Me.Label300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label300.Visible = False
        '
        'TextBox168
        '
        Me.TextBox168.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox168.Location = New System.Drawing.Point(216, 32)
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox168.Size = New System.Drawing.Size(48, 20)
        Me.TextBox168.TabIndex = 118
        Me.TextBox168.Text = ""
        Me.TextBox168.Visible = False
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.Color.Silver
        Me.Button86.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button86.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button86.Location = New System.Drawing.Point(328, 0)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(16, 16)
        Me.Button86.TabIndex = 1
        Me.Button86.Text = ">"
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.Color.Silver
        Me.Button87.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button87.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button87.Location = New System.Drawing.Point(328, 0)
        Me.Button87.Name = "Button87"
    End Sub

#End Region

End Class

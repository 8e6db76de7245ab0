Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Me.Panel88.Controls.Add(Me.Button83)
        Me.Panel88.Controls.Add(Me.Label290)
        Me.Panel88.Controls.Add(Me.Label291)
        Me.Panel88.Controls.Add(Me.NumericUpDown4)
        Me.Panel88.Location = New System.Drawing.Point(8, 72)
        Me.Panel88.Name = "Panel88"
        Me.Panel88.Size = New System.Drawing.Size(344, 224)
        Me.Panel88.TabIndex = 127
        Me.CheckBox7.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox7.TabIndex = 119
        Me.CheckBox7.Text = "Aggetto Orizzontale"
        Me.PictureBox22.BackColor = System.Drawing.Color.Silver
        Me.PictureBox22.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox22.TabIndex = 128
        Me.PictureBox22.TabStop = False
        Me.TextBox147.Location = New System.Drawing.Point(200, 192)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox147.Size = New System.Drawing.Size(48, 20)
        Me.TextBox147.TabIndex = 121
        Me.TextBox147.Text = ""
        Me.TextBox147.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox148.Location = New System.Drawing.Point(288, 120)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox148.Size = New System.Drawing.Size(48, 20)
        Me.TextBox148.TabIndex = 120
        Me.TextBox148.Text = ""
        Me.TextBox148.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox14.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox14.TabIndex = 124
        Me.PictureBox14.TabStop = False
        Me.Label288.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label288.Location = New System.Drawing.Point(280, 32)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(8, 8)
        Me.Label288.TabIndex = 120
        Me.Label288.Text = "2"
        Me.Label288.Visible = False
        Me.Label289.Location = New System.Drawing.Point(264, 32)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(24, 24)
        Me.Label289.TabIndex = 119
        Me.Label289.Text = "m"
        Me.Label289.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label289.Visible = False
        Me.TextBox143.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox143.Location = New System.Drawing.Point(216, 32)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox143.Size = New System.Drawing.Size(48, 20)
        Me.TextBox143.TabIndex = 118
        Me.TextBox143.TabStop = False
        Me.TextBox143.Text = ""
        Me.TextBox143.Visible = False
        Me.Button82.BackColor = System.Drawing.Color.Silver
        Me.Button82.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button82.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button82.Location = New System.Drawing.Point(328, 0)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(16, 16)
        Me.Button82.TabIndex = 117
        Me.Button82.Text = ">"
        Me.Button83.BackColor = System.Drawing.Color.Silver
        Me.Button83.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button83.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button83.Location = New System.Drawing.Point(328, 0)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(16, 16)
        Me.Button83.TabIndex = 68
        Me.Button83.Text = "<"
        Me.Label290.BackColor = System.Drawing.Color.Silver
        Me.Label290.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label290.Location = New System.Drawing.Point(0, 0)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(328, 16)
        Me.Label290.TabIndex = 0
        Me.Label290.Text = "             Finestra Tipo 4"
        Me.Label290.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label291.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label291.Location = New System.Drawing.Point(16, 32)
        Me.Label291.Name = "Label291"
        Me.Label291.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label291.Size = New System.Drawing.Size(80, 24)
        Me.Label291.TabIndex = 89
        Me.Label291.Text = "Numero infissi"
        Me.Label291.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NumericUpDown4.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown4.TabIndex = 118
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel87.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel87.BackColor = System.Drawing.SystemColors.Control
        Me.Panel87.Controls.Add(Me.CheckBox8)
        Me.Panel87.Controls.Add(Me.PictureBox15)
        Me.Panel87.Controls.Add(Me.TextBox152)
        Me.Panel87.Controls.Add(Me.TextBox153)
        Me.Panel87.Controls.Add(Me.Label283)
        Me.Panel87.Controls.Add(Me.Label285)
        Me.Panel87.Controls.Add(Me.TextBox142)
        Me.Panel87.Controls.Add(Me.Button80)
        Me.Panel87.Controls.Add(Me.Button81)
        Me.Panel87.Controls.Add(Me.Label287)
        Me.Panel87.Controls.Add(Me.NumericUpDown3)
        Me.Panel87.Controls.Add(Me.PictureBox20)
        Me.Panel87.Controls.Add(Me.Label286)
        Me.Panel87.Location = New System.Drawing.Point(8, 56)
        Me.Panel87.Name = "Panel87"
        Me.Panel87.Size = New System.Drawing.Size(344, 224)
        Me.Panel87.TabIndex = 126
        Me.CheckBox8.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox8.TabIndex = 114
        Me.CheckBox8.Text = "Aggetto Orizzontale"
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox15.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox15.TabIndex = 129
        Me.PictureBox15.TabStop = False
        Me.TextBox152.Location = New System.Drawing.Point(200, 192)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox152.Size = New System.Drawing.Size(48, 20)
        Me.TextBox152.TabIndex = 116
        Me.TextBox152.Text = ""
        Me.TextBox152.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox153.Location = New System.Drawing.Point(288, 120)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox153.Size = New System.Drawing.Size(48, 20)
        Me.TextBox153.TabIndex = 115
        Me.TextBox153.Text = ""
        Me.TextBox153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label283.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.Location = New System.Drawing.Point(280, 32)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(8, 8)
        Me.Label283.TabIndex = 120
        Me.Label283.Text = "2"
        Me.Label283.Visible = False
        Me.Label285.Location = New System.Drawing.Point(264, 32)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(24, 24)
        Me.Label285.TabIndex = 119
        Me.Label285.Text = "m"
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label285.Visible = False
        Me.TextBox142.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox142.Location = New System.Drawing.Point(216, 32)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox142.Size = New System.Drawing.Size(48, 20)
        Me.TextBox142.TabIndex = 118
        Me.TextBox142.TabStop = False
        Me.TextBox142.Text = ""
        Me.TextBox142.Visible = False
        Me.Button80.BackColor = System.Drawing.Color.Silver
        Me.Button80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button80.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button80.Location = New System.Drawing.Point(328, 0)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(16, 16)
        Me.Button80.TabIndex = 112
        Me.Button80.Text = ">"
        Me.Button81.BackColor = System.Drawing.Color.Silver
        Me.Button81.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button81.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button81.Location = New System.Drawing.Point(328, 0)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(16, 16)
        Me.Button81.TabIndex = 68
        Me.Button81.Text = "<"
        Me.Label287.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label287.Location = New System.Drawing.Point(16, 32)
        Me.Label287.Name = "Label287"
        Me.Label287.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label287.Size = New System.Drawing.Size(80, 24)
        Me.Label287.TabIndex = 89
        Me.Label287.Text = "Numero infissi"
        Me.Label287.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NumericUpDown3.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown3.TabIndex = 113
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PictureBox20.BackColor = System.Drawing.Color.Silver
        Me.PictureBox20.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox20.TabIndex = 128
        Me.PictureBox20.TabStop = False
        Me.Label286.BackColor = System.Drawing.Color.Silver
        Me.Label286.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label286.Location = New System.Drawing.Point(0, 0)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(328, 16)
        Me.Label286.TabIndex = 0
        Me.Label286.Text = "             Finestra Tipo 3"
        Me.Label286.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Panel86.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel86.BackColor = System.Drawing.SystemColors.Control
        Me.Panel86.Controls.Add(Me.CheckBox12)
        Me.Panel86.Controls.Add(Me.PictureBox19)
        Me.Panel86.Controls.Add(Me.TextBox154)
        Me.Panel86.Controls.Add(Me.TextBox155)
        Me.Panel86.Controls.Add(Me.PictureBox16)
        Me.Panel86.Controls.Add(Me.Label269)
        Me.Panel86.Controls.Add(Me.Label270)
        Me.Panel86.Controls.Add(Me.TextBox141)
        Me.Panel86.Controls.Add(Me.Button78)
        Me.Panel86.Controls.Add(Me.Button79)
        Me.Panel86.Controls.Add(Me.Label271)
        Me.Panel86.Controls.Add(Me.Label282)
        Me.Panel86.Controls.Add(Me.NumericUpDown2)
        Me.Panel86.Location = New System.Drawing.Point(8, 40)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(344, 224)
        Me.Panel86.TabIndex = 125
        Me.CheckBox12.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox12.TabIndex = 109
        Me.CheckBox12.Text = "Aggetto Orizzontale"
        Me.PictureBox19.BackColor = System.Drawing.Color.Silver
        Me.PictureBox19.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox19.TabIndex = 127
        Me.PictureBox19.TabStop = False
        Me.TextBox154.Location = New System.Drawing.Point(200, 192)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox154.Size = New System.Drawing.Size(48, 20)
        Me.TextBox154.TabIndex = 111
        Me.TextBox154.Text = ""
        Me.TextBox154.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox155.Location = New System.Drawing.Point(288, 112)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox155.Size = New System.Drawing.Size(48, 20)
        Me.TextBox155.TabIndex = 110
        Me.TextBox155.Text = ""
        Me.TextBox155.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox16.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox16.TabIndex = 124
        Me.PictureBox16.TabStop = False
        Me.Label269.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label269.Location = New System.Drawing.Point(280, 32)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(8, 8)
        Me.Label269.TabIndex = 120
        Me.Label269.Text = "2"
        Me.Label269.Visible = False
        Me.Label270.Location = New System.Drawing.Point(264, 32)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(24, 24)
        Me.Label270.TabIndex = 119
        Me.Label270.Text = "m"
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label270.Visible = False
        Me.TextBox141.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox141.Location = New System.Drawing.Point(216, 32)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox141.Size = New System.Drawing.Size(48, 20)
        Me.TextBox141.TabIndex = 118
        Me.TextBox141.TabStop = False
        Me.TextBox141.Text = ""
        Me.TextBox141.Visible = False
        Me.Button78.BackColor = System.Drawing.Color.Silver
        Me.Button78.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button78.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button78.Location = New System.Drawing.Point(328, 0)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(16, 16)
        Me.Button78.TabIndex = 107
        Me.Button78.Text = ">"
        Me.Button79.BackColor = System.Drawing.Color.Silver
        Me.Button79.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button79.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button79.Location = New System.Drawing.Point(328, 0)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(16, 16)
        Me.Button79.TabIndex = 68
        Me.Button79.Text = "<"
        Me.Label271.BackColor = System.Drawing.Color.Silver
        Me.Label271.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label271.Location = New System.Drawing.Point(0, 0)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(328, 16)
        Me.Label271.TabIndex = 0
        Me.Label271.Text = "             Finestra Tipo 2"
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label282.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label282.Location = New System.Drawing.Point(16, 32)
        Me.Label282.Name = "Label282"
        Me.Label282.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label282.Size = New System.Drawing.Size(80, 24)
        Me.Label282.TabIndex = 89
        Me.Label282.Text = "Numero infissi"
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NumericUpDown2.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown2.TabIndex = 108
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel82.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel82.BackColor = System.Drawing.SystemColors.Control
        Me.Panel82.Controls.Add(Me.CheckBox15)
        Me.Panel82.Controls.Add(Me.TextBox156)
        Me.Panel82.Controls.Add(Me.TextBox157)
        Me.Panel82.Controls.Add(Me.PictureBox17)
        Me.Panel82.Controls.Add(Me.Label265)
        Me.Panel82.Controls.Add(Me.Label266)
        Me.Panel82.Controls.Add(Me.TextBox139)
        Me.Panel82.Controls.Add(Me.Button76)
        Me.Panel82.Controls.Add(Me.Button77)
        Me.Panel82.Controls.Add(Me.PictureBox18)
        Me.Panel82.Controls.Add(Me.Label264)
        Me.Panel82.Location = New System.Drawing.Point(8, 24)
        Me.Panel82.Name = "Panel82"
        Me.Panel82.Size = New System.Drawing.Size(344, 224)
        Me.Panel82.TabIndex = 121
        Me.CheckBox15.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox15.TabIndex = 104
        Me.CheckBox15.Text = "Aggetto Orizzontale"
        Me.TextBox156.Location = New System.Drawing.Point(200, 192)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox156.Size = New System.Drawing.Size(48, 20)
        Me.TextBox156.TabIndex = 106
        Me.TextBox156.Text = ""
        Me.TextBox156.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox157.Location = New System.Drawing.Point(288, 112)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox157.Size = New System.Drawing.Size(48, 20)
        Me.TextBox157.TabIndex = 105
        Me.TextBox157.Text = ""
        Me.TextBox157.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PictureBox17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox17.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox17.TabIndex = 124
        Me.PictureBox17.TabStop = False
        Me.Label265.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.Location = New System.Drawing.Point(280, 32)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(8, 8)
        Me.Label265.TabIndex = 120
        Me.Label265.Text = "2"
        Me.Label265.Visible = False
        Me.Label266.Location = New System.Drawing.Point(264, 32)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(24, 24)
        Me.Label266.TabIndex = 119
        Me.Label266.Text = "m"
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label266.Visible = False
        Me.TextBox139.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox139.Location = New System.Drawing.Point(216, 32)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox139.Size = New System.Drawing.Size(48, 20)
        Me.TextBox139.TabIndex = 118
        Me.TextBox139.TabStop = False
        Me.TextBox139.Text = ""
        Me.TextBox139.Visible = False
        Me.Button76.BackColor = System.Drawing.Color.Silver
        Me.Button76.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button76.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button76.Location = New System.Drawing.Point(328, 0)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(16, 16)
        Me.Button76.TabIndex = 102
        Me.Button76.Text = ">"
        Me.Button77.BackColor = System.Drawing.Color.Silver
        Me.Button77.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button77.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button77.Location = New System.Drawing.Point(328, 0)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(16, 16)
        Me.Button77.TabIndex = 68
        Me.Button77.Text = "<"
        Me.PictureBox18.BackColor = System.Drawing.Color.Silver
        Me.PictureBox18.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox18.TabIndex = 124
        Me.PictureBox18.TabStop = False
        Me.Label264.BackColor = System.Drawing.Color.Silver
        Me.Label264.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label264.Location = New System.Drawing.Point(0, 0)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(328, 16)
        Me.Label264.TabIndex = 0
        Me.Label264.Text = "             Finestra Tipo 1"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Panel85.BackColor = System.Drawing.SystemColors.Control
        Me.Panel85.Controls.Add(Me.Button74)
        Me.Panel85.Controls.Add(Me.Button75)
        Me.Panel85.Controls.Add(Me.PictureBox12)
        Me.Panel85.Controls.Add(Me.Label263)
        Me.Panel85.Controls.Add(Me.GroupBox11)
        Me.Panel85.Location = New System.Drawing.Point(16, 40)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(264, 320)
        Me.Panel85.TabIndex = 2
        Me.Panel85.TabStop = True
        Me.Button74.BackColor = System.Drawing.Color.Silver
        Me.Button74.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button74.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button74.Location = New System.Drawing.Point(248, 0)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(16, 16)
        Me.Button74.TabIndex = 81
        Me.Button74.Text = ">"
        Me.Button75.BackColor = System.Drawing.Color.Silver
        Me.Button75.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button75.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button75.Location = New System.Drawing.Point(248, 0)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(16, 16)
        Me.Button75.TabIndex = 68
        Me.Button75.Text = "<"
        Me.PictureBox12.BackColor = System.Drawing.Color.Silver
        Me.PictureBox12.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox12.TabIndex = 2
        Me.PictureBox12.TabStop = False
        Me.Label263.BackColor = System.Drawing.Color.Silver
        Me.Label263.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label263.Location = New System.Drawing.Point(0, 0)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(248, 16)
        Me.Label263.TabIndex = 0
        Me.Label263.Text = "          Superficie Trasparente"
        Me.Label263.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.GroupBox11.Controls.Add(Me.Label585)
        Me.GroupBox11.Controls.Add(Me.TextBox422)
        Me.GroupBox11.Controls.Add(Me.Label586)
        Me.GroupBox11.Controls.Add(Me.TextBox423)
        Me.GroupBox11.Controls.Add(Me.Label587)
        Me.GroupBox11.Controls.Add(Me.TextBox424)
        Me.GroupBox11.Controls.Add(Me.Label588)
        Me.GroupBox11.Controls.Add(Me.TextBox425)
        Me.GroupBox11.Controls.Add(Me.Label589)
        Me.GroupBox11.Controls.Add(Me.TextBox426)
        Me.GroupBox11.Controls.Add(Me.Label590)
        Me.GroupBox11.Controls.Add(Me.TextBox427)
        Me.GroupBox11.Controls.Add(Me.Label591)
        Me.GroupBox11.Controls.Add(Me.TextBox428)
        Me.GroupBox11.Controls.Add(Me.Label592)
        Me.GroupBox11.Controls.Add(Me.TextBox429)
        Me.GroupBox11.Controls.Add(Me.Label584)
        Me.GroupBox11.Controls.Add(Me.Label583)
        Me.GroupBox11.Controls.Add(Me.RadioButton18)
        Me.GroupBox11.Controls.Add(Me.Label471)
        Me.GroupBox11.Controls.Add(Me.TextBox385)
        Me.GroupBox11.Controls.Add(Me.Label470)
        Me.GroupBox11.Controls.Add(Me.TextBox384)
        Me.GroupBox11.Controls.Add(Me.Label469)
        Me.GroupBox11.Controls.Add(Me.TextBox383)
        Me.GroupBox11.Controls.Add(Me.Label468)
        Me.GroupBox11.Controls.Add(Me.TextBox382)
        Me.GroupBox11.Controls.Add(Me.Label467)
        Me.GroupBox11.Controls.Add(Me.TextBox381)
        Me.GroupBox11.Controls.Add(Me.Label466)
        Me.GroupBox11.Controls.Add(Me.TextBox380)
        Me.GroupBox11.Controls.Add(Me.Label78)
        Me.GroupBox11.Controls.Add(Me.TextBox69)
        Me.GroupBox11.Controls.Add(Me.Label77)
        Me.GroupBox11.Controls.Add(Me.RadioButton8)
        Me.GroupBox11.Controls.Add(Me.Label254)
        Me.GroupBox11.Controls.Add(Me.ComboBox23)
        Me.GroupBox11.Controls.Add(Me.RadioButton7)
        Me.GroupBox11.Location = New System.Drawing.Point(0, 24)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(264, 296)
        Me.GroupBox11.TabIndex = 120
        Me.GroupBox11.TabStop = False
        Me.Label585.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label585.Location = New System.Drawing.Point(200, 192)
        Me.Label585.Name = "Label585"
        Me.Label585.Size = New System.Drawing.Size(48, 16)
        Me.Label585.TabIndex = 150
        Me.Label585.Text = "N/O"
        Me.Label585.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TextBox422.Location = New System.Drawing.Point(200, 208)
        Me.TextBox422.Name = "TextBox422"
        Me.TextBox422.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox422.Size = New System.Drawing.Size(48, 20)
        Me.TextBox422.TabIndex = 100
        Me.TextBox422.Text = "0"
        Me.TextBox422.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox422, "Superficie trasparente rispetto a quella totale")
        Me.Label586.Location = New System.Drawing.Point(152, 192)
        Me.Label586.Name = "Label586"
        Me.Label586.Size = New System.Drawing.Size(48, 16)
        Me.Label586.TabIndex = 148
        Me.Label586.Text = "O"
        Me.Label586.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TextBox423.Location = New System.Drawing.Point(152, 208)
        Me.TextBox423.Name = "TextBox423"
        Me.TextBox423.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox423.Size = New System.Drawing.Size(48, 20)
        Me.TextBox423.TabIndex = 99
        Me.TextBox423.Text = "0"
        Me.TextBox423.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox423, "Superficie trasparente rispetto a quella totale")
        Me.Label587.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label587.Location = New System.Drawing.Point(104, 192)
        Me.Label587.Name = "Label587"
        Me.Label587.Size = New System.Drawing.Size(48, 16)
        Me.Label587.TabIndex = 146
        Me.Label587.Text = "S/O"
        Me.Label587.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TextBox424.Location = New System.Drawing.Point(104, 208)
        Me.TextBox424.Name = "TextBox424"
        Me.TextBox424.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox424.Size = New System.Drawing.Size(48, 20)
        Me.TextBox424.TabIndex = 98
        Me.TextBox424.Text = "0"
        Me.TextBox424.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox424, "Superficie trasparente rispetto a quella totale")
        Me.Label588.Location = New System.Drawing.Point(56, 192)
        Me.Label588.Name = "Label588"
        Me.Label588.Size = New System.Drawing.Size(48, 16)
        Me.Label588.TabIndex = 144
        Me.Label588.Text = "S"
        Me.Label588.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TextBox425.Location = New System.Drawing.Point(56, 208)
        Me.TextBox425.Name = "TextBox425"
        Me.TextBox425.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox425.Size = New System.Drawing.Size(48, 20)
        Me.TextBox425.TabIndex = 97
        Me.TextBox425.Text = "0"
        Me.TextBox425.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox425, "Superficie trasparente rispetto a quella totale")
        Me.Label589.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label589.Location = New System.Drawing.Point(200, 152)
        Me.Label589.Name = "Label589"
        Me.Label589.Size = New System.Drawing.Size(48, 16)
        Me.Label589.TabIndex = 142
        Me.Label589.Text = "S/E"
        Me.Label589.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TextBox426.Location = New System.Drawing.Point(200, 168)
        Me.TextBox426.Name = "TextBox426"
        Me.TextBox426.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox426.Size = New System.Drawing.Size(48, 20)
        Me.TextBox426.TabIndex = 96
        Me.TextBox426.Text = "0"
        Me.TextBox426.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox426, "Superficie trasparente rispetto a quella totale")
        Me.Label590.Location = New System.Drawing.Point(152, 152)
        Me.Label590.Name = "Label590"
        Me.Label590.Size = New System.Drawing.Size(48, 16)
        Me.Label590.TabIndex = 140
        Me.Label590.Text = "E"
        Me.Label590.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TextBox427.Location = New System.Drawing.Point(152, 168)
        Me.TextBox427.Name = "TextBox427"
        Me.TextBox427.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox427.Size = New System.Drawing.Size(48, 20)
        Me.TextBox427.TabIndex = 95
        Me.TextBox427.Text = "0"
        Me.TextBox427.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox427, "Superficie trasparente rispetto a quella totale")
        Me.Label591.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label591.Location = New System.Drawing.Point(104, 152)
        Me.Label591.Name = "Label591"
        Me.Label591.Size = New System.Drawing.Size(48, 16)
        Me.Label591.TabIndex = 138
        Me.Label591.Text = "N/E"
        Me.Label591.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TextBox428.Location = New System.Drawing.Point(104, 168)
        Me.TextBox428.Name = "TextBox428"
        Me.TextBox428.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox428.Size = New System.Drawing.Size(48, 20)
        Me.TextBox428.TabIndex = 94
        Me.TextBox428.Text = "0"
        Me.TextBox428.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox428, "Superficie trasparente rispetto a quella totale")
        Me.Label592.Location = New System.Drawing.Point(56, 152)
        Me.Label592.Name = "Label592"
        Me.Label592.Size = New System.Drawing.Size(48, 16)
        Me.Label592.TabIndex = 136
        Me.Label592.Text = "N"
        Me.Label592.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TextBox429.Location = New System.Drawing.Point(56, 168)
        Me.TextBox429.Name = "TextBox429"
        Me.TextBox429.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox429.Size = New System.Drawing.Size(48, 20)
        Me.TextBox429.TabIndex = 93
        Me.TextBox429.Text = "0"
        Me.TextBox429.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox429, "Superficie trasparente rispetto a quella totale")
        Me.Label584.Location = New System.Drawing.Point(139, 129)
        Me.Label584.Name = "Label584"
        Me.Label584.Size = New System.Drawing.Size(8, 16)
        Me.Label584.TabIndex = 134
        Me.Label584.Text = ")"
    End Sub

End Class

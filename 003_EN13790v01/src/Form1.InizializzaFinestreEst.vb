Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
        Me.Label324.Size = New System.Drawing.Size(328, 16)
        Me.Label324.TabIndex = 0
        Me.Label324.Text = "             Finestra Tipo 5"
        Me.Label324.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label325.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label325.Location = New System.Drawing.Point(16, 32)
        Me.Label325.Name = "Label325"
        Me.Label325.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label325.Size = New System.Drawing.Size(80, 24)
        Me.Label325.TabIndex = 89
        Me.Label325.Text = "Numero infissi"
        Me.Label325.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NumericUpDown14.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown14.TabIndex = 103
        Me.NumericUpDown14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel96.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel96.BackColor = System.Drawing.SystemColors.Control
        Me.Panel96.Controls.Add(Me.CheckBox22)
        Me.Panel96.Controls.Add(Me.PictureBox30)
        Me.Panel96.Controls.Add(Me.PictureBox35)
        Me.Panel96.Controls.Add(Me.TextBox257)
        Me.Panel96.Controls.Add(Me.TextBox258)
        Me.Panel96.Controls.Add(Me.Label326)
        Me.Panel96.Controls.Add(Me.Label327)
        Me.Panel96.Controls.Add(Me.TextBox259)
        Me.Panel96.Controls.Add(Me.Button98)
        Me.Panel96.Controls.Add(Me.Button99)
        Me.Panel96.Controls.Add(Me.Label328)
        Me.Panel96.Controls.Add(Me.Label329)
        Me.Panel96.Controls.Add(Me.NumericUpDown15)
        Me.Panel96.Location = New System.Drawing.Point(8, 72)
        Me.Panel96.Name = "Panel96"
        Me.Panel96.Size = New System.Drawing.Size(344, 224)
        Me.Panel96.TabIndex = 127
        Me.CheckBox22.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox22.TabIndex = 131
        Me.CheckBox22.Text = "Aggetto Orizzontale"
        Me.PictureBox30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox30.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox30.TabIndex = 129
        Me.PictureBox30.TabStop = False
        Me.PictureBox35.BackColor = System.Drawing.Color.Silver
        Me.PictureBox35.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox35.TabIndex = 128
        Me.PictureBox35.TabStop = False
        Me.TextBox257.Location = New System.Drawing.Point(200, 192)
        Me.TextBox257.Name = "TextBox257"
        Me.TextBox257.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox257.Size = New System.Drawing.Size(48, 20)
        Me.TextBox257.TabIndex = 126
        Me.TextBox257.Text = ""
        Me.TextBox257.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox258.Location = New System.Drawing.Point(288, 120)
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox258.Size = New System.Drawing.Size(48, 20)
        Me.TextBox258.TabIndex = 125
        Me.TextBox258.Text = ""
        Me.TextBox258.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label326.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label326.Location = New System.Drawing.Point(280, 32)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(8, 8)
        Me.Label326.TabIndex = 120
        Me.Label326.Text = "2"
        Me.Label326.Visible = False
        Me.Label327.Location = New System.Drawing.Point(264, 32)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(24, 24)
        Me.Label327.TabIndex = 119
        Me.Label327.Text = "m"
        Me.Label327.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label327.Visible = False
        Me.TextBox259.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox259.Location = New System.Drawing.Point(216, 32)
        Me.TextBox259.Name = "TextBox259"
        Me.TextBox259.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox259.Size = New System.Drawing.Size(48, 20)
        Me.TextBox259.TabIndex = 118
        Me.TextBox259.Text = ""
        Me.TextBox259.Visible = False
        Me.Button98.BackColor = System.Drawing.Color.Silver
        Me.Button98.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button98.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button98.Location = New System.Drawing.Point(328, 0)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(16, 16)
        Me.Button98.TabIndex = 1
        Me.Button98.Text = ">"
        Me.Button99.BackColor = System.Drawing.Color.Silver
        Me.Button99.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button99.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button99.Location = New System.Drawing.Point(328, 0)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(16, 16)
        Me.Button99.TabIndex = 68
        Me.Button99.Text = "<"
        Me.Label328.BackColor = System.Drawing.Color.Silver
        Me.Label328.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label328.Location = New System.Drawing.Point(0, 0)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(328, 16)
        Me.Label328.TabIndex = 0
        Me.Label328.Text = "             Finestra Tipo 4"
        Me.Label328.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label329.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label329.Location = New System.Drawing.Point(16, 32)
        Me.Label329.Name = "Label329"
        Me.Label329.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label329.Size = New System.Drawing.Size(80, 24)
        Me.Label329.TabIndex = 89
        Me.Label329.Text = "Numero infissi"
        Me.Label329.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NumericUpDown15.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown15.TabIndex = 103
        Me.NumericUpDown15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel97.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel97.BackColor = System.Drawing.SystemColors.Control
        Me.Panel97.Controls.Add(Me.CheckBox23)
        Me.Panel97.Controls.Add(Me.PictureBox36)
        Me.Panel97.Controls.Add(Me.TextBox260)
        Me.Panel97.Controls.Add(Me.TextBox261)
        Me.Panel97.Controls.Add(Me.Label330)
        Me.Panel97.Controls.Add(Me.Label331)
        Me.Panel97.Controls.Add(Me.TextBox262)
        Me.Panel97.Controls.Add(Me.Button100)
        Me.Panel97.Controls.Add(Me.Button101)
        Me.Panel97.Controls.Add(Me.Label332)
        Me.Panel97.Controls.Add(Me.NumericUpDown16)
        Me.Panel97.Controls.Add(Me.PictureBox38)
        Me.Panel97.Controls.Add(Me.Label333)
        Me.Panel97.Location = New System.Drawing.Point(8, 56)
        Me.Panel97.Name = "Panel97"
        Me.Panel97.Size = New System.Drawing.Size(344, 224)
        Me.Panel97.TabIndex = 126
        Me.CheckBox23.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox23.TabIndex = 131
        Me.CheckBox23.Text = "Aggetto Orizzontale"
        Me.PictureBox36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox36.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox36.TabIndex = 129
        Me.PictureBox36.TabStop = False
        Me.TextBox260.Location = New System.Drawing.Point(200, 192)
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox260.Size = New System.Drawing.Size(48, 20)
        Me.TextBox260.TabIndex = 126
        Me.TextBox260.Text = ""
        Me.TextBox260.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox261.Location = New System.Drawing.Point(288, 120)
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox261.Size = New System.Drawing.Size(48, 20)
        Me.TextBox261.TabIndex = 125
        Me.TextBox261.Text = ""
        Me.TextBox261.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label330.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label330.Location = New System.Drawing.Point(280, 32)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(8, 8)
        Me.Label330.TabIndex = 120
        Me.Label330.Text = "2"
        Me.Label330.Visible = False
        Me.Label331.Location = New System.Drawing.Point(264, 32)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(24, 24)
        Me.Label331.TabIndex = 119
        Me.Label331.Text = "m"
        Me.Label331.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label331.Visible = False
        Me.TextBox262.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox262.Location = New System.Drawing.Point(216, 32)
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox262.Size = New System.Drawing.Size(48, 20)
        Me.TextBox262.TabIndex = 118
        Me.TextBox262.Text = ""
        Me.TextBox262.Visible = False
        Me.Button100.BackColor = System.Drawing.Color.Silver
        Me.Button100.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button100.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button100.Location = New System.Drawing.Point(328, 0)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(16, 16)
        Me.Button100.TabIndex = 1
        Me.Button100.Text = ">"
        Me.Button101.BackColor = System.Drawing.Color.Silver
        Me.Button101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button101.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button101.Location = New System.Drawing.Point(328, 0)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(16, 16)
        Me.Button101.TabIndex = 68
        Me.Button101.Text = "<"
        Me.Label332.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label332.Location = New System.Drawing.Point(16, 32)
        Me.Label332.Name = "Label332"
        Me.Label332.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label332.Size = New System.Drawing.Size(80, 24)
        Me.Label332.TabIndex = 89
        Me.Label332.Text = "Numero infissi"
        Me.Label332.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NumericUpDown16.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown16.TabIndex = 103
        Me.NumericUpDown16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PictureBox38.BackColor = System.Drawing.Color.Silver
        Me.PictureBox38.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox38.TabIndex = 128
        Me.PictureBox38.TabStop = False
        Me.Label333.BackColor = System.Drawing.Color.Silver
        Me.Label333.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label333.Location = New System.Drawing.Point(0, 0)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(328, 16)
        Me.Label333.TabIndex = 0
        Me.Label333.Text = "             Finestra Tipo 3"
        Me.Label333.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Panel98.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel98.BackColor = System.Drawing.SystemColors.Control
        Me.Panel98.Controls.Add(Me.CheckBox24)
        Me.Panel98.Controls.Add(Me.PictureBox77)
        Me.Panel98.Controls.Add(Me.PictureBox39)
        Me.Panel98.Controls.Add(Me.TextBox263)
        Me.Panel98.Controls.Add(Me.TextBox264)
        Me.Panel98.Controls.Add(Me.Label334)
        Me.Panel98.Controls.Add(Me.Label335)
        Me.Panel98.Controls.Add(Me.TextBox265)
        Me.Panel98.Controls.Add(Me.Button102)
        Me.Panel98.Controls.Add(Me.Button103)
        Me.Panel98.Controls.Add(Me.Label336)
        Me.Panel98.Controls.Add(Me.Label337)
        Me.Panel98.Controls.Add(Me.NumericUpDown17)
        Me.Panel98.Location = New System.Drawing.Point(8, 40)
        Me.Panel98.Name = "Panel98"
        Me.Panel98.Size = New System.Drawing.Size(344, 224)
        Me.Panel98.TabIndex = 125
        Me.CheckBox24.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox24.TabIndex = 131
        Me.CheckBox24.Text = "Aggetto Orizzontale"
        Me.PictureBox77.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox77.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox77.Name = "PictureBox77"
        Me.PictureBox77.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox77.TabIndex = 128
        Me.PictureBox77.TabStop = False
        Me.PictureBox39.BackColor = System.Drawing.Color.Silver
        Me.PictureBox39.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox39.TabIndex = 127
        Me.PictureBox39.TabStop = False
        Me.TextBox263.Location = New System.Drawing.Point(200, 192)
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox263.Size = New System.Drawing.Size(48, 20)
        Me.TextBox263.TabIndex = 126
        Me.TextBox263.Text = ""
        Me.TextBox263.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox264.Location = New System.Drawing.Point(288, 112)
        Me.TextBox264.Name = "TextBox264"
        Me.TextBox264.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox264.Size = New System.Drawing.Size(48, 20)
        Me.TextBox264.TabIndex = 125
        Me.TextBox264.Text = ""
        Me.TextBox264.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label334.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label334.Location = New System.Drawing.Point(280, 32)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(8, 8)
        Me.Label334.TabIndex = 120
        Me.Label334.Text = "2"
        Me.Label334.Visible = False
        Me.Label335.Location = New System.Drawing.Point(264, 32)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(24, 24)
        Me.Label335.TabIndex = 119
        Me.Label335.Text = "m"
        Me.Label335.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label335.Visible = False
        Me.TextBox265.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox265.Location = New System.Drawing.Point(216, 32)
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox265.Size = New System.Drawing.Size(48, 20)
        Me.TextBox265.TabIndex = 118
        Me.TextBox265.Text = ""
        Me.TextBox265.Visible = False
        Me.Button102.BackColor = System.Drawing.Color.Silver
        Me.Button102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button102.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button102.Location = New System.Drawing.Point(328, 0)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(16, 16)
        Me.Button102.TabIndex = 1
        Me.Button102.Text = ">"
        Me.Button103.BackColor = System.Drawing.Color.Silver
        Me.Button103.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button103.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button103.Location = New System.Drawing.Point(328, 0)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(16, 16)
        Me.Button103.TabIndex = 68
        Me.Button103.Text = "<"
        Me.Label336.BackColor = System.Drawing.Color.Silver
        Me.Label336.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label336.Location = New System.Drawing.Point(0, 0)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(328, 16)
        Me.Label336.TabIndex = 0
        Me.Label336.Text = "             Finestra Tipo 2"
        Me.Label336.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label337.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label337.Location = New System.Drawing.Point(16, 32)
        Me.Label337.Name = "Label337"
        Me.Label337.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label337.Size = New System.Drawing.Size(80, 24)
        Me.Label337.TabIndex = 89
        Me.Label337.Text = "Numero infissi"
        Me.Label337.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NumericUpDown17.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown17.TabIndex = 103
        Me.NumericUpDown17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel99.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel99.BackColor = System.Drawing.SystemColors.Control
        Me.Panel99.Controls.Add(Me.CheckBox25)
        Me.Panel99.Controls.Add(Me.PictureBox41)
        Me.Panel99.Controls.Add(Me.TextBox266)
        Me.Panel99.Controls.Add(Me.TextBox267)
        Me.Panel99.Controls.Add(Me.Label338)
        Me.Panel99.Controls.Add(Me.Label339)
        Me.Panel99.Controls.Add(Me.TextBox268)
        Me.Panel99.Controls.Add(Me.Button104)
        Me.Panel99.Controls.Add(Me.Button105)
        Me.Panel99.Controls.Add(Me.Label340)
        Me.Panel99.Controls.Add(Me.NumericUpDown18)
        Me.Panel99.Controls.Add(Me.PictureBox42)
        Me.Panel99.Controls.Add(Me.Label341)
        Me.Panel99.Location = New System.Drawing.Point(8, 24)
        Me.Panel99.Name = "Panel99"
        Me.Panel99.Size = New System.Drawing.Size(344, 224)
        Me.Panel99.TabIndex = 121
        Me.CheckBox25.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox25.TabIndex = 131
        Me.CheckBox25.Text = "Aggetto Orizzontale"
        Me.PictureBox41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox41.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox41.TabIndex = 127
        Me.PictureBox41.TabStop = False
        Me.TextBox266.Location = New System.Drawing.Point(200, 192)
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox266.Size = New System.Drawing.Size(48, 20)
        Me.TextBox266.TabIndex = 126
        Me.TextBox266.Text = ""
        Me.TextBox266.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox267.Location = New System.Drawing.Point(288, 112)
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox267.Size = New System.Drawing.Size(48, 20)
        Me.TextBox267.TabIndex = 125
        Me.TextBox267.Text = ""
        Me.TextBox267.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label338.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label338.Location = New System.Drawing.Point(280, 32)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(8, 8)
        Me.Label338.TabIndex = 120
        Me.Label338.Text = "2"
        Me.Label338.Visible = False
        Me.Label339.Location = New System.Drawing.Point(264, 32)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(24, 24)
        Me.Label339.TabIndex = 119
        Me.Label339.Text = "m"
        Me.Label339.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label339.Visible = False
        Me.TextBox268.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox268.Location = New System.Drawing.Point(216, 32)
        Me.TextBox268.Name = "TextBox268"
        Me.TextBox268.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox268.Size = New System.Drawing.Size(48, 20)
        Me.TextBox268.TabIndex = 118
        Me.TextBox268.Text = ""
        Me.TextBox268.Visible = False
        Me.Button104.BackColor = System.Drawing.Color.Silver
        Me.Button104.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button104.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button104.Location = New System.Drawing.Point(328, 0)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(16, 16)
        Me.Button104.TabIndex = 1
        Me.Button104.Text = ">"
        Me.Button105.BackColor = System.Drawing.Color.Silver
        Me.Button105.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button105.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button105.Location = New System.Drawing.Point(328, 0)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(16, 16)
        Me.Button105.TabIndex = 68
        Me.Button105.Text = "<"
        Me.Label340.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label340.Location = New System.Drawing.Point(16, 32)
        Me.Label340.Name = "Label340"
        Me.Label340.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label340.Size = New System.Drawing.Size(80, 24)
        Me.Label340.TabIndex = 89
        Me.Label340.Text = "Numero infissi"
        Me.Label340.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NumericUpDown18.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown18.TabIndex = 103
        Me.NumericUpDown18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PictureBox42.BackColor = System.Drawing.Color.Silver
        Me.PictureBox42.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox42.TabIndex = 124
        Me.PictureBox42.TabStop = False
        Me.Label341.BackColor = System.Drawing.Color.Silver
        Me.Label341.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label341.Location = New System.Drawing.Point(0, 0)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(328, 16)
        Me.Label341.TabIndex = 0
        Me.Label341.Text = "             Finestra Tipo 1"
        Me.Label341.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.GroupBox45.Controls.Add(Me.TextBox375)
        Me.GroupBox45.Controls.Add(Me.Label455)
        Me.GroupBox45.Controls.Add(Me.Label342)
        Me.GroupBox45.Controls.Add(Me.Label343)
        Me.GroupBox45.Controls.Add(Me.TextBox269)
        Me.GroupBox45.Controls.Add(Me.Panel100)
        Me.GroupBox45.Controls.Add(Me.Panel101)
        Me.GroupBox45.Controls.Add(Me.Panel102)
        Me.GroupBox45.Controls.Add(Me.Panel103)
        Me.GroupBox45.Controls.Add(Me.Panel104)
        Me.GroupBox45.Location = New System.Drawing.Point(288, 24)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(360, 336)
        Me.GroupBox45.TabIndex = 6
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "Esposizione Sud/Est"
        Me.GroupBox45.Visible = False
        Me.TextBox375.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox375.Location = New System.Drawing.Point(184, 312)
        Me.TextBox375.Name = "TextBox375"
        Me.TextBox375.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox375.Size = New System.Drawing.Size(48, 20)
        Me.TextBox375.TabIndex = 132
        Me.TextBox375.Text = ""
        Me.TextBox375.Visible = False
        Me.Label455.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label455.Location = New System.Drawing.Point(24, 312)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(104, 16)
        Me.Label455.TabIndex = 130
        Me.Label455.Text = "Quote in m"
        Me.Label342.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label342.Location = New System.Drawing.Point(344, 312)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(8, 8)
        Me.Label342.TabIndex = 124
        Me.Label342.Text = "2"
        Me.Label342.Visible = False
        Me.Label343.Location = New System.Drawing.Point(296, 312)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(56, 24)
        Me.Label343.TabIndex = 123
        Me.Label343.Text = "totale m"
        Me.Label343.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label343.Visible = False
        Me.TextBox269.Location = New System.Drawing.Point(248, 312)
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox269.Size = New System.Drawing.Size(48, 20)
        Me.TextBox269.TabIndex = 122
        Me.TextBox269.Text = ""
        Me.TextBox269.Visible = False
        Me.Panel100.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel100.BackColor = System.Drawing.SystemColors.Control
        Me.Panel100.Controls.Add(Me.CheckBox26)
        Me.Panel100.Controls.Add(Me.PictureBox44)
        Me.Panel100.Controls.Add(Me.TextBox356)
        Me.Panel100.Controls.Add(Me.TextBox355)
        Me.Panel100.Controls.Add(Me.PictureBox43)
        Me.Panel100.Controls.Add(Me.TextBox270)
        Me.Panel100.Controls.Add(Me.TextBox271)
        Me.Panel100.Controls.Add(Me.Label344)
        Me.Panel100.Controls.Add(Me.Label345)
        Me.Panel100.Controls.Add(Me.TextBox272)
        Me.Panel100.Controls.Add(Me.Button106)
        Me.Panel100.Controls.Add(Me.Button107)
        Me.Panel100.Controls.Add(Me.Label346)
        Me.Panel100.Controls.Add(Me.Label347)
        Me.Panel100.Controls.Add(Me.NumericUpDown19)
        Me.Panel100.Location = New System.Drawing.Point(8, 88)
        Me.Panel100.Name = "Panel100"
        Me.Panel100.Size = New System.Drawing.Size(344, 224)
        Me.Panel100.TabIndex = 128
        Me.CheckBox26.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox26.TabIndex = 132
        Me.CheckBox26.Text = "Aggetto Orizzontale"
        Me.PictureBox44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox44.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox44.TabIndex = 131
        Me.PictureBox44.TabStop = False
        Me.TextBox356.Location = New System.Drawing.Point(288, 112)
        Me.TextBox356.Name = "TextBox356"
        Me.TextBox356.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox356.Size = New System.Drawing.Size(48, 20)
        Me.TextBox356.TabIndex = 130
        Me.TextBox356.Text = ""
        Me.TextBox356.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox355.Location = New System.Drawing.Point(200, 192)
        Me.TextBox355.Name = "TextBox355"
        Me.TextBox355.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox355.Size = New System.Drawing.Size(48, 20)
        Me.TextBox355.TabIndex = 129
        Me.TextBox355.Text = ""
        Me.TextBox355.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PictureBox43.BackColor = System.Drawing.Color.Silver
        Me.PictureBox43.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox43.TabIndex = 128
        Me.PictureBox43.TabStop = False
        Me.TextBox270.Location = New System.Drawing.Point(40, 200)
        Me.TextBox270.Name = "TextBox270"
        Me.TextBox270.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox270.Size = New System.Drawing.Size(48, 20)
        Me.TextBox270.TabIndex = 123
        Me.TextBox270.Text = "0"
        Me.TextBox270.Visible = False
        Me.TextBox271.Location = New System.Drawing.Point(40, 120)
        Me.TextBox271.Name = "TextBox271"
        Me.TextBox271.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox271.Size = New System.Drawing.Size(48, 20)
        Me.TextBox271.TabIndex = 122
        Me.TextBox271.Text = "0"
        Me.TextBox271.Visible = False
        Me.Label344.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label344.Location = New System.Drawing.Point(280, 32)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(8, 8)
        Me.Label344.TabIndex = 120
        Me.Label344.Text = "2"
        Me.Label344.Visible = False
        Me.Label345.Location = New System.Drawing.Point(264, 32)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(24, 24)
        Me.Label345.TabIndex = 119
        Me.Label345.Text = "m"
        Me.Label345.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label345.Visible = False
        Me.TextBox272.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox272.Location = New System.Drawing.Point(216, 32)
        Me.TextBox272.Name = "TextBox272"
        Me.TextBox272.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox272.Size = New System.Drawing.Size(48, 20)
        Me.TextBox272.TabIndex = 118
        Me.TextBox272.Text = ""
        Me.TextBox272.Visible = False
        Me.Button106.BackColor = System.Drawing.Color.Silver
        Me.Button106.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button106.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button106.Location = New System.Drawing.Point(328, 0)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(16, 16)
        Me.Button106.TabIndex = 1
        Me.Button106.Text = ">"
        Me.Button107.BackColor = System.Drawing.Color.Silver
        Me.Button107.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button107.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button107.Location = New System.Drawing.Point(328, 0)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(16, 16)
        Me.Button107.TabIndex = 68
        Me.Button107.Text = "<"
        Me.Label346.BackColor = System.Drawing.Color.Silver
        Me.Label346.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label346.Location = New System.Drawing.Point(0, 0)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(328, 16)
        Me.Label346.TabIndex = 0
        Me.Label346.Text = "             Finestra Tipo 5"
        Me.Label346.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label347.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label347.Location = New System.Drawing.Point(16, 32)
        Me.Label347.Name = "Label347"
    End Sub

#End Region

End Class

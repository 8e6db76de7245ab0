Imports Microsoft.Office.Interop

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart12()
        Me.Label347.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label347.Size = New System.Drawing.Size(80, 24)
        Me.Label347.TabIndex = 89
        Me.Label347.Text = "Numero infissi"
        Me.Label347.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NumericUpDown19.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown19.TabIndex = 103
        Me.NumericUpDown19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel101.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel101.BackColor = System.Drawing.SystemColors.Control
        Me.Panel101.Controls.Add(Me.CheckBox27)
        Me.Panel101.Controls.Add(Me.PictureBox37)
        Me.Panel101.Controls.Add(Me.PictureBox45)
        Me.Panel101.Controls.Add(Me.TextBox273)
        Me.Panel101.Controls.Add(Me.TextBox274)
        Me.Panel101.Controls.Add(Me.Label348)
        Me.Panel101.Controls.Add(Me.Label349)
        Me.Panel101.Controls.Add(Me.TextBox275)
        Me.Panel101.Controls.Add(Me.Button108)
        Me.Panel101.Controls.Add(Me.Button109)
        Me.Panel101.Controls.Add(Me.Label350)
        Me.Panel101.Controls.Add(Me.Label351)
        Me.Panel101.Controls.Add(Me.NumericUpDown20)
        Me.Panel101.Location = New System.Drawing.Point(8, 72)
        Me.Panel101.Name = "Panel101"
        Me.Panel101.Size = New System.Drawing.Size(344, 224)
        Me.Panel101.TabIndex = 127
        Me.CheckBox27.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox27.TabIndex = 131
        Me.CheckBox27.Text = "Aggetto Orizzontale"
        Me.PictureBox37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox37.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox37.TabIndex = 129
        Me.PictureBox37.TabStop = False
        Me.PictureBox45.BackColor = System.Drawing.Color.Silver
        Me.PictureBox45.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox45.TabIndex = 128
        Me.PictureBox45.TabStop = False
        Me.TextBox273.Location = New System.Drawing.Point(200, 192)
        Me.TextBox273.Name = "TextBox273"
        Me.TextBox273.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox273.Size = New System.Drawing.Size(48, 20)
        Me.TextBox273.TabIndex = 126
        Me.TextBox273.Text = ""
        Me.TextBox273.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox274.Location = New System.Drawing.Point(288, 120)
        Me.TextBox274.Name = "TextBox274"
        Me.TextBox274.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox274.Size = New System.Drawing.Size(48, 20)
        Me.TextBox274.TabIndex = 125
        Me.TextBox274.Text = ""
        Me.TextBox274.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label348.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label348.Location = New System.Drawing.Point(280, 32)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(8, 8)
        Me.Label348.TabIndex = 120
        Me.Label348.Text = "2"
        Me.Label348.Visible = False
        Me.Label349.Location = New System.Drawing.Point(264, 32)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(24, 24)
        Me.Label349.TabIndex = 119
        Me.Label349.Text = "m"
        Me.Label349.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label349.Visible = False
        Me.TextBox275.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox275.Location = New System.Drawing.Point(216, 32)
        Me.TextBox275.Name = "TextBox275"
        Me.TextBox275.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox275.Size = New System.Drawing.Size(48, 20)
        Me.TextBox275.TabIndex = 118
        Me.TextBox275.Text = ""
        Me.TextBox275.Visible = False
        Me.Button108.BackColor = System.Drawing.Color.Silver
        Me.Button108.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button108.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button108.Location = New System.Drawing.Point(328, 0)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(16, 16)
        Me.Button108.TabIndex = 1
        Me.Button108.Text = ">"
        Me.Button109.BackColor = System.Drawing.Color.Silver
        Me.Button109.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button109.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button109.Location = New System.Drawing.Point(328, 0)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(16, 16)
        Me.Button109.TabIndex = 68
        Me.Button109.Text = "<"
        Me.Label350.BackColor = System.Drawing.Color.Silver
        Me.Label350.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label350.Location = New System.Drawing.Point(0, 0)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(328, 16)
        Me.Label350.TabIndex = 0
        Me.Label350.Text = "             Finestra Tipo 4"
        Me.Label350.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label351.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label351.Location = New System.Drawing.Point(16, 32)
        Me.Label351.Name = "Label351"
        Me.Label351.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label351.Size = New System.Drawing.Size(80, 24)
        Me.Label351.TabIndex = 89
        Me.Label351.Text = "Numero infissi"
        Me.Label351.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NumericUpDown20.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown20.TabIndex = 103
        Me.NumericUpDown20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel102.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel102.BackColor = System.Drawing.SystemColors.Control
        Me.Panel102.Controls.Add(Me.CheckBox28)
        Me.Panel102.Controls.Add(Me.PictureBox40)
        Me.Panel102.Controls.Add(Me.TextBox276)
        Me.Panel102.Controls.Add(Me.TextBox277)
        Me.Panel102.Controls.Add(Me.Label352)
        Me.Panel102.Controls.Add(Me.Label353)
        Me.Panel102.Controls.Add(Me.TextBox278)
        Me.Panel102.Controls.Add(Me.Button110)
        Me.Panel102.Controls.Add(Me.Button111)
        Me.Panel102.Controls.Add(Me.Label354)
        Me.Panel102.Controls.Add(Me.NumericUpDown21)
        Me.Panel102.Controls.Add(Me.PictureBox48)
        Me.Panel102.Controls.Add(Me.Label355)
        Me.Panel102.Location = New System.Drawing.Point(8, 56)
        Me.Panel102.Name = "Panel102"
        Me.Panel102.Size = New System.Drawing.Size(344, 224)
        Me.Panel102.TabIndex = 126
        Me.CheckBox28.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox28.TabIndex = 131
        Me.CheckBox28.Text = "Aggetto Orizzontale"
        Me.PictureBox40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox40.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox40.TabIndex = 129
        Me.PictureBox40.TabStop = False
        Me.TextBox276.Location = New System.Drawing.Point(200, 192)
        Me.TextBox276.Name = "TextBox276"
        Me.TextBox276.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox276.Size = New System.Drawing.Size(48, 20)
        Me.TextBox276.TabIndex = 126
        Me.TextBox276.Text = ""
        Me.TextBox276.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox277.Location = New System.Drawing.Point(288, 120)
        Me.TextBox277.Name = "TextBox277"
        Me.TextBox277.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox277.Size = New System.Drawing.Size(48, 20)
        Me.TextBox277.TabIndex = 125
        Me.TextBox277.Text = ""
        Me.TextBox277.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label352.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label352.Location = New System.Drawing.Point(280, 32)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(8, 8)
        Me.Label352.TabIndex = 120
        Me.Label352.Text = "2"
        Me.Label352.Visible = False
        Me.Label353.Location = New System.Drawing.Point(264, 32)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(24, 24)
        Me.Label353.TabIndex = 119
        Me.Label353.Text = "m"
        Me.Label353.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label353.Visible = False
        Me.TextBox278.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox278.Location = New System.Drawing.Point(216, 32)
        Me.TextBox278.Name = "TextBox278"
        Me.TextBox278.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox278.Size = New System.Drawing.Size(48, 20)
        Me.TextBox278.TabIndex = 118
        Me.TextBox278.Text = ""
        Me.TextBox278.Visible = False
        Me.Button110.BackColor = System.Drawing.Color.Silver
        Me.Button110.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button110.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button110.Location = New System.Drawing.Point(328, 0)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(16, 16)
        Me.Button110.TabIndex = 1
        Me.Button110.Text = ">"
        Me.Button111.BackColor = System.Drawing.Color.Silver
        Me.Button111.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button111.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button111.Location = New System.Drawing.Point(328, 0)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(16, 16)
        Me.Button111.TabIndex = 68
        Me.Button111.Text = "<"
        Me.Label354.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label354.Location = New System.Drawing.Point(16, 32)
        Me.Label354.Name = "Label354"
        Me.Label354.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label354.Size = New System.Drawing.Size(80, 24)
        Me.Label354.TabIndex = 89
        Me.Label354.Text = "Numero infissi"
        Me.Label354.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NumericUpDown21.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown21.TabIndex = 103
        Me.NumericUpDown21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PictureBox48.BackColor = System.Drawing.Color.Silver
        Me.PictureBox48.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox48.TabIndex = 128
        Me.PictureBox48.TabStop = False
        Me.Label355.BackColor = System.Drawing.Color.Silver
        Me.Label355.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label355.Location = New System.Drawing.Point(0, 0)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(328, 16)
        Me.Label355.TabIndex = 0
        Me.Label355.Text = "             Finestra Tipo 3 "
        Me.Label355.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Panel103.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel103.BackColor = System.Drawing.SystemColors.Control
        Me.Panel103.Controls.Add(Me.CheckBox29)
        Me.Panel103.Controls.Add(Me.PictureBox50)
        Me.Panel103.Controls.Add(Me.PictureBox49)
        Me.Panel103.Controls.Add(Me.TextBox279)
        Me.Panel103.Controls.Add(Me.TextBox280)
        Me.Panel103.Controls.Add(Me.Label356)
        Me.Panel103.Controls.Add(Me.Label357)
        Me.Panel103.Controls.Add(Me.TextBox281)
        Me.Panel103.Controls.Add(Me.Button112)
        Me.Panel103.Controls.Add(Me.Button113)
        Me.Panel103.Controls.Add(Me.Label358)
        Me.Panel103.Controls.Add(Me.Label359)
        Me.Panel103.Controls.Add(Me.NumericUpDown22)
        Me.Panel103.Location = New System.Drawing.Point(8, 40)
        Me.Panel103.Name = "Panel103"
        Me.Panel103.Size = New System.Drawing.Size(344, 224)
        Me.Panel103.TabIndex = 125
        Me.CheckBox29.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox29.TabIndex = 131
        Me.CheckBox29.Text = "Aggetto Orizzontale"
        Me.PictureBox50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox50.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox50.TabIndex = 128
        Me.PictureBox50.TabStop = False
        Me.PictureBox49.BackColor = System.Drawing.Color.Silver
        Me.PictureBox49.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox49.TabIndex = 127
        Me.PictureBox49.TabStop = False
        Me.TextBox279.Location = New System.Drawing.Point(200, 192)
        Me.TextBox279.Name = "TextBox279"
        Me.TextBox279.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox279.Size = New System.Drawing.Size(48, 20)
        Me.TextBox279.TabIndex = 126
        Me.TextBox279.Text = ""
        Me.TextBox279.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox280.Location = New System.Drawing.Point(288, 112)
        Me.TextBox280.Name = "TextBox280"
        Me.TextBox280.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox280.Size = New System.Drawing.Size(48, 20)
        Me.TextBox280.TabIndex = 125
        Me.TextBox280.Text = ""
        Me.TextBox280.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label356.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label356.Location = New System.Drawing.Point(280, 32)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(8, 8)
        Me.Label356.TabIndex = 120
        Me.Label356.Text = "2"
        Me.Label356.Visible = False
        Me.Label357.Location = New System.Drawing.Point(264, 32)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(24, 24)
        Me.Label357.TabIndex = 119
        Me.Label357.Text = "m"
        Me.Label357.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label357.Visible = False
        Me.TextBox281.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox281.Location = New System.Drawing.Point(216, 32)
        Me.TextBox281.Name = "TextBox281"
        Me.TextBox281.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox281.Size = New System.Drawing.Size(48, 20)
        Me.TextBox281.TabIndex = 118
        Me.TextBox281.Text = ""
        Me.TextBox281.Visible = False
        Me.Button112.BackColor = System.Drawing.Color.Silver
        Me.Button112.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button112.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button112.Location = New System.Drawing.Point(328, 0)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(16, 16)
        Me.Button112.TabIndex = 1
        Me.Button112.Text = ">"
        Me.Button113.BackColor = System.Drawing.Color.Silver
        Me.Button113.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button113.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button113.Location = New System.Drawing.Point(328, 0)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(16, 16)
        Me.Button113.TabIndex = 68
        Me.Button113.Text = "<"
        Me.Label358.BackColor = System.Drawing.Color.Silver
        Me.Label358.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label358.Location = New System.Drawing.Point(0, 0)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(328, 16)
        Me.Label358.TabIndex = 0
        Me.Label358.Text = "             Finestra Tipo 2"
        Me.Label358.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label359.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label359.Location = New System.Drawing.Point(16, 32)
        Me.Label359.Name = "Label359"
        Me.Label359.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label359.Size = New System.Drawing.Size(80, 24)
        Me.Label359.TabIndex = 89
        Me.Label359.Text = "Numero infissi"
        Me.Label359.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NumericUpDown22.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown22.TabIndex = 103
        Me.NumericUpDown22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel104.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel104.BackColor = System.Drawing.SystemColors.Control
        Me.Panel104.Controls.Add(Me.CheckBox30)
        Me.Panel104.Controls.Add(Me.PictureBox51)
        Me.Panel104.Controls.Add(Me.TextBox282)
        Me.Panel104.Controls.Add(Me.TextBox283)
        Me.Panel104.Controls.Add(Me.Label360)
        Me.Panel104.Controls.Add(Me.Label361)
        Me.Panel104.Controls.Add(Me.TextBox284)
        Me.Panel104.Controls.Add(Me.Button114)
        Me.Panel104.Controls.Add(Me.Button115)
        Me.Panel104.Controls.Add(Me.Label362)
        Me.Panel104.Controls.Add(Me.NumericUpDown23)
        Me.Panel104.Controls.Add(Me.PictureBox52)
        Me.Panel104.Controls.Add(Me.Label363)
        Me.Panel104.Location = New System.Drawing.Point(8, 24)
        Me.Panel104.Name = "Panel104"
        Me.Panel104.Size = New System.Drawing.Size(344, 224)
        Me.Panel104.TabIndex = 121
        Me.CheckBox30.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox30.TabIndex = 131
        Me.CheckBox30.Text = "Aggetto Orizzontale"
        Me.PictureBox51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox51.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox51.TabIndex = 127
        Me.PictureBox51.TabStop = False
        Me.TextBox282.Location = New System.Drawing.Point(200, 192)
        Me.TextBox282.Name = "TextBox282"
        Me.TextBox282.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox282.Size = New System.Drawing.Size(48, 20)
        Me.TextBox282.TabIndex = 126
        Me.TextBox282.Text = ""
        Me.TextBox282.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox283.Location = New System.Drawing.Point(288, 112)
        Me.TextBox283.Name = "TextBox283"
        Me.TextBox283.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox283.Size = New System.Drawing.Size(48, 20)
        Me.TextBox283.TabIndex = 125
        Me.TextBox283.Text = ""
        Me.TextBox283.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label360.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label360.Location = New System.Drawing.Point(280, 32)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(8, 8)
        Me.Label360.TabIndex = 120
        Me.Label360.Text = "2"
        Me.Label360.Visible = False
        Me.Label361.Location = New System.Drawing.Point(264, 32)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(24, 24)
        Me.Label361.TabIndex = 119
        Me.Label361.Text = "m"
        Me.Label361.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label361.Visible = False
        Me.TextBox284.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox284.Location = New System.Drawing.Point(216, 32)
        Me.TextBox284.Name = "TextBox284"
        Me.TextBox284.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox284.Size = New System.Drawing.Size(48, 20)
        Me.TextBox284.TabIndex = 118
        Me.TextBox284.Text = ""
        Me.TextBox284.Visible = False
        Me.Button114.BackColor = System.Drawing.Color.Silver
        Me.Button114.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button114.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button114.Location = New System.Drawing.Point(328, 0)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(16, 16)
        Me.Button114.TabIndex = 1
        Me.Button114.Text = ">"
        Me.Button115.BackColor = System.Drawing.Color.Silver
        Me.Button115.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button115.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button115.Location = New System.Drawing.Point(328, 0)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(16, 16)
        Me.Button115.TabIndex = 68
        Me.Button115.Text = "<"
        Me.Label362.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label362.Location = New System.Drawing.Point(16, 32)
        Me.Label362.Name = "Label362"
        Me.Label362.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label362.Size = New System.Drawing.Size(80, 24)
        Me.Label362.TabIndex = 89
        Me.Label362.Text = "Numero infissi"
        Me.Label362.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NumericUpDown23.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown23.TabIndex = 103
        Me.NumericUpDown23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PictureBox52.BackColor = System.Drawing.Color.Silver
        Me.PictureBox52.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox52.TabIndex = 124
        Me.PictureBox52.TabStop = False
        Me.Label363.BackColor = System.Drawing.Color.Silver
        Me.Label363.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label363.Location = New System.Drawing.Point(0, 0)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(328, 16)
        Me.Label363.TabIndex = 0
        Me.Label363.Text = "             Finestra Tipo 1"
        Me.Label363.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.GroupBox46.Controls.Add(Me.TextBox376)
        Me.GroupBox46.Controls.Add(Me.Label456)
        Me.GroupBox46.Controls.Add(Me.Label364)
        Me.GroupBox46.Controls.Add(Me.Label365)
        Me.GroupBox46.Controls.Add(Me.TextBox285)
        Me.GroupBox46.Controls.Add(Me.Panel105)
        Me.GroupBox46.Controls.Add(Me.Panel106)
        Me.GroupBox46.Controls.Add(Me.Panel107)
        Me.GroupBox46.Controls.Add(Me.Panel108)
        Me.GroupBox46.Controls.Add(Me.Panel109)
        Me.GroupBox46.Location = New System.Drawing.Point(288, 24)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(360, 336)
        Me.GroupBox46.TabIndex = 7
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "Esposizione Sud"
        Me.GroupBox46.Visible = False
        Me.TextBox376.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox376.Location = New System.Drawing.Point(176, 312)
        Me.TextBox376.Name = "TextBox376"
        Me.TextBox376.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox376.Size = New System.Drawing.Size(48, 20)
        Me.TextBox376.TabIndex = 132
        Me.TextBox376.Text = ""
        Me.TextBox376.Visible = False
        Me.Label456.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label456.Location = New System.Drawing.Point(24, 312)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(104, 16)
        Me.Label456.TabIndex = 130
        Me.Label456.Text = "Quote in m"
        Me.Label364.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label364.Location = New System.Drawing.Point(344, 312)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(8, 8)
        Me.Label364.TabIndex = 124
        Me.Label364.Text = "2"
        Me.Label364.Visible = False
        Me.Label365.Location = New System.Drawing.Point(296, 312)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(56, 24)
        Me.Label365.TabIndex = 123
        Me.Label365.Text = "totale m"
        Me.Label365.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label365.Visible = False
        Me.TextBox285.Location = New System.Drawing.Point(248, 312)
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox285.Size = New System.Drawing.Size(48, 20)
        Me.TextBox285.TabIndex = 122
        Me.TextBox285.Text = ""
        Me.TextBox285.Visible = False
        Me.Panel105.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel105.BackColor = System.Drawing.SystemColors.Control
        Me.Panel105.Controls.Add(Me.CheckBox31)
        Me.Panel105.Controls.Add(Me.PictureBox54)
        Me.Panel105.Controls.Add(Me.TextBox358)
        Me.Panel105.Controls.Add(Me.TextBox357)
        Me.Panel105.Controls.Add(Me.PictureBox53)
        Me.Panel105.Controls.Add(Me.TextBox286)
        Me.Panel105.Controls.Add(Me.TextBox287)
        Me.Panel105.Controls.Add(Me.Label366)
        Me.Panel105.Controls.Add(Me.Label367)
        Me.Panel105.Controls.Add(Me.TextBox288)
        Me.Panel105.Controls.Add(Me.Button116)
        Me.Panel105.Controls.Add(Me.Button117)
        Me.Panel105.Controls.Add(Me.Label368)
        Me.Panel105.Controls.Add(Me.Label369)
        Me.Panel105.Controls.Add(Me.NumericUpDown24)
        Me.Panel105.Location = New System.Drawing.Point(8, 88)
        Me.Panel105.Name = "Panel105"
        Me.Panel105.Size = New System.Drawing.Size(344, 224)
        Me.Panel105.TabIndex = 128
        Me.CheckBox31.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox31.TabIndex = 132
        Me.CheckBox31.Text = "Aggetto Orizzontale"
        Me.PictureBox54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox54.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox54.TabIndex = 131
        Me.PictureBox54.TabStop = False
        Me.TextBox358.Location = New System.Drawing.Point(288, 120)
        Me.TextBox358.Name = "TextBox358"
        Me.TextBox358.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox358.Size = New System.Drawing.Size(48, 20)
        Me.TextBox358.TabIndex = 130
        Me.TextBox358.Text = ""
        Me.TextBox358.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox357.Location = New System.Drawing.Point(200, 192)
        Me.TextBox357.Name = "TextBox357"
        Me.TextBox357.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox357.Size = New System.Drawing.Size(48, 20)
        Me.TextBox357.TabIndex = 129
        Me.TextBox357.Text = ""
        Me.TextBox357.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PictureBox53.BackColor = System.Drawing.Color.Silver
        Me.PictureBox53.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox53.TabIndex = 128
        Me.PictureBox53.TabStop = False
        Me.TextBox286.Location = New System.Drawing.Point(40, 200)
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox286.Size = New System.Drawing.Size(48, 20)
        Me.TextBox286.TabIndex = 123
        Me.TextBox286.Text = "0"
        Me.TextBox286.Visible = False
        Me.TextBox287.Location = New System.Drawing.Point(40, 120)
        Me.TextBox287.Name = "TextBox287"
        Me.TextBox287.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox287.Size = New System.Drawing.Size(48, 20)
        Me.TextBox287.TabIndex = 122
        Me.TextBox287.Text = "0"
        Me.TextBox287.Visible = False
        Me.Label366.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label366.Location = New System.Drawing.Point(280, 32)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(8, 8)
        Me.Label366.TabIndex = 120
        Me.Label366.Text = "2"
        Me.Label366.Visible = False
        Me.Label367.Location = New System.Drawing.Point(264, 32)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(24, 24)
        Me.Label367.TabIndex = 119
        Me.Label367.Text = "m"
        Me.Label367.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label367.Visible = False
        Me.TextBox288.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox288.Location = New System.Drawing.Point(216, 32)
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox288.Size = New System.Drawing.Size(48, 20)
        Me.TextBox288.TabIndex = 118
        Me.TextBox288.Text = ""
        Me.TextBox288.Visible = False
        Me.Button116.BackColor = System.Drawing.Color.Silver
        Me.Button116.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button116.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button116.Location = New System.Drawing.Point(328, 0)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(16, 16)
        Me.Button116.TabIndex = 1
        Me.Button116.Text = ">"
        Me.Button117.BackColor = System.Drawing.Color.Silver
        Me.Button117.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button117.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button117.Location = New System.Drawing.Point(328, 0)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(16, 16)
        Me.Button117.TabIndex = 68
        Me.Button117.Text = "<"
        Me.Label368.BackColor = System.Drawing.Color.Silver
        Me.Label368.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label368.Location = New System.Drawing.Point(0, 0)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(328, 16)
        Me.Label368.TabIndex = 0
        Me.Label368.Text = "             Finestra Tipo 5"
        Me.Label368.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label369.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label369.Location = New System.Drawing.Point(16, 32)
        Me.Label369.Name = "Label369"
        Me.Label369.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label369.Size = New System.Drawing.Size(80, 24)
        Me.Label369.TabIndex = 89
        Me.Label369.Text = "Numero infissi"
        Me.Label369.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    End Sub

End Class

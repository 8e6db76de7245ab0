Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart13()
        Me.NumericUpDown24.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown24.TabIndex = 103
        Me.NumericUpDown24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel106.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel106.BackColor = System.Drawing.SystemColors.Control
        Me.Panel106.Controls.Add(Me.CheckBox32)
        Me.Panel106.Controls.Add(Me.PictureBox46)
        Me.Panel106.Controls.Add(Me.PictureBox55)
        Me.Panel106.Controls.Add(Me.TextBox289)
        Me.Panel106.Controls.Add(Me.TextBox290)
        Me.Panel106.Controls.Add(Me.Label370)
        Me.Panel106.Controls.Add(Me.Label371)
        Me.Panel106.Controls.Add(Me.TextBox291)
        Me.Panel106.Controls.Add(Me.Button118)
        Me.Panel106.Controls.Add(Me.Button119)
        Me.Panel106.Controls.Add(Me.Label372)
        Me.Panel106.Controls.Add(Me.Label373)
        Me.Panel106.Controls.Add(Me.NumericUpDown25)
        Me.Panel106.Location = New System.Drawing.Point(8, 72)
        Me.Panel106.Name = "Panel106"
        Me.Panel106.Size = New System.Drawing.Size(344, 224)
        Me.Panel106.TabIndex = 127
        Me.CheckBox32.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox32.TabIndex = 131
        Me.CheckBox32.Text = "Aggetto Orizzontale"
        Me.PictureBox46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox46.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox46.TabIndex = 129
        Me.PictureBox46.TabStop = False
        Me.PictureBox55.BackColor = System.Drawing.Color.Silver
        Me.PictureBox55.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox55.TabIndex = 128
        Me.PictureBox55.TabStop = False
        Me.TextBox289.Location = New System.Drawing.Point(200, 192)
        Me.TextBox289.Name = "TextBox289"
        Me.TextBox289.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox289.Size = New System.Drawing.Size(48, 20)
        Me.TextBox289.TabIndex = 126
        Me.TextBox289.Text = ""
        Me.TextBox289.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox290.Location = New System.Drawing.Point(288, 120)
        Me.TextBox290.Name = "TextBox290"
        Me.TextBox290.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox290.Size = New System.Drawing.Size(48, 20)
        Me.TextBox290.TabIndex = 125
        Me.TextBox290.Text = ""
        Me.TextBox290.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label370.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label370.Location = New System.Drawing.Point(280, 32)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(8, 8)
        Me.Label370.TabIndex = 120
        Me.Label370.Text = "2"
        Me.Label370.Visible = False
        Me.Label371.Location = New System.Drawing.Point(264, 32)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(24, 24)
        Me.Label371.TabIndex = 119
        Me.Label371.Text = "m"
        Me.Label371.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label371.Visible = False
        Me.TextBox291.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox291.Location = New System.Drawing.Point(216, 32)
        Me.TextBox291.Name = "TextBox291"
        Me.TextBox291.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox291.Size = New System.Drawing.Size(48, 20)
        Me.TextBox291.TabIndex = 118
        Me.TextBox291.Text = ""
        Me.TextBox291.Visible = False
        Me.Button118.BackColor = System.Drawing.Color.Silver
        Me.Button118.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button118.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button118.Location = New System.Drawing.Point(328, 0)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(16, 16)
        Me.Button118.TabIndex = 1
        Me.Button118.Text = ">"
        Me.Button119.BackColor = System.Drawing.Color.Silver
        Me.Button119.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button119.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button119.Location = New System.Drawing.Point(328, 0)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(16, 16)
        Me.Button119.TabIndex = 68
        Me.Button119.Text = "<"
        Me.Label372.BackColor = System.Drawing.Color.Silver
        Me.Label372.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label372.Location = New System.Drawing.Point(0, 0)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(328, 16)
        Me.Label372.TabIndex = 0
        Me.Label372.Text = "             Finestra Tipo 4"
        Me.Label372.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label373.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label373.Location = New System.Drawing.Point(16, 32)
        Me.Label373.Name = "Label373"
        Me.Label373.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label373.Size = New System.Drawing.Size(80, 24)
        Me.Label373.TabIndex = 89
        Me.Label373.Text = "Numero infissi"
        Me.Label373.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NumericUpDown25.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.NumericUpDown25.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown25.TabIndex = 103
        Me.NumericUpDown25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel107.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel107.BackColor = System.Drawing.SystemColors.Control
        Me.Panel107.Controls.Add(Me.CheckBox33)
        Me.Panel107.Controls.Add(Me.PictureBox47)
        Me.Panel107.Controls.Add(Me.TextBox292)
        Me.Panel107.Controls.Add(Me.TextBox293)
        Me.Panel107.Controls.Add(Me.Label374)
        Me.Panel107.Controls.Add(Me.Label375)
        Me.Panel107.Controls.Add(Me.TextBox294)
        Me.Panel107.Controls.Add(Me.Button120)
        Me.Panel107.Controls.Add(Me.Button121)
        Me.Panel107.Controls.Add(Me.Label376)
        Me.Panel107.Controls.Add(Me.NumericUpDown26)
        Me.Panel107.Controls.Add(Me.PictureBox58)
        Me.Panel107.Controls.Add(Me.Label377)
        Me.Panel107.Location = New System.Drawing.Point(8, 56)
        Me.Panel107.Name = "Panel107"
        Me.Panel107.Size = New System.Drawing.Size(344, 224)
        Me.Panel107.TabIndex = 126
        Me.CheckBox33.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox33.TabIndex = 131
        Me.CheckBox33.Text = "Aggetto Orizzontale"
        Me.PictureBox47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox47.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox47.TabIndex = 129
        Me.PictureBox47.TabStop = False
        Me.TextBox292.Location = New System.Drawing.Point(200, 192)
        Me.TextBox292.Name = "TextBox292"
        Me.TextBox292.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox292.Size = New System.Drawing.Size(48, 20)
        Me.TextBox292.TabIndex = 126
        Me.TextBox292.Text = ""
        Me.TextBox292.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox293.Location = New System.Drawing.Point(288, 120)
        Me.TextBox293.Name = "TextBox293"
        Me.TextBox293.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox293.Size = New System.Drawing.Size(48, 20)
        Me.TextBox293.TabIndex = 125
        Me.TextBox293.Text = ""
        Me.TextBox293.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label374.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label374.Location = New System.Drawing.Point(280, 32)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(8, 8)
        Me.Label374.TabIndex = 120
        Me.Label374.Text = "2"
        Me.Label374.Visible = False
        Me.Label375.Location = New System.Drawing.Point(264, 32)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(24, 24)
        Me.Label375.TabIndex = 119
        Me.Label375.Text = "m"
        Me.Label375.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label375.Visible = False
        Me.TextBox294.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox294.Location = New System.Drawing.Point(216, 32)
        Me.TextBox294.Name = "TextBox294"
        Me.TextBox294.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox294.Size = New System.Drawing.Size(48, 20)
        Me.TextBox294.TabIndex = 118
        Me.TextBox294.Text = ""
        Me.TextBox294.Visible = False
        Me.Button120.BackColor = System.Drawing.Color.Silver
        Me.Button120.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button120.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button120.Location = New System.Drawing.Point(328, 0)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(16, 16)
        Me.Button120.TabIndex = 1
        Me.Button120.Text = ">"
        Me.Button121.BackColor = System.Drawing.Color.Silver
        Me.Button121.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button121.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button121.Location = New System.Drawing.Point(328, 0)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(16, 16)
        Me.Button121.TabIndex = 68
        Me.Button121.Text = "<"
        Me.Label376.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label376.Location = New System.Drawing.Point(16, 32)
        Me.Label376.Name = "Label376"
        Me.Label376.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label376.Size = New System.Drawing.Size(80, 24)
        Me.Label376.TabIndex = 89
        Me.Label376.Text = "Numero infissi"
        Me.Label376.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NumericUpDown26.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown26.TabIndex = 103
        Me.NumericUpDown26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PictureBox58.BackColor = System.Drawing.Color.Silver
        Me.PictureBox58.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox58.Name = "PictureBox58"
        Me.PictureBox58.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox58.TabIndex = 128
        Me.PictureBox58.TabStop = False
        Me.Label377.BackColor = System.Drawing.Color.Silver
        Me.Label377.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label377.Location = New System.Drawing.Point(0, 0)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(328, 16)
        Me.Label377.TabIndex = 0
        Me.Label377.Text = "             Finestra Tipo 3"
        Me.Label377.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Panel108.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel108.BackColor = System.Drawing.SystemColors.Control
        Me.Panel108.Controls.Add(Me.CheckBox34)
        Me.Panel108.Controls.Add(Me.PictureBox80)
        Me.Panel108.Controls.Add(Me.PictureBox59)
        Me.Panel108.Controls.Add(Me.TextBox295)
        Me.Panel108.Controls.Add(Me.TextBox296)
        Me.Panel108.Controls.Add(Me.Label378)
        Me.Panel108.Controls.Add(Me.Label379)
        Me.Panel108.Controls.Add(Me.TextBox297)
        Me.Panel108.Controls.Add(Me.Button122)
        Me.Panel108.Controls.Add(Me.Button123)
        Me.Panel108.Controls.Add(Me.Label380)
        Me.Panel108.Controls.Add(Me.Label381)
        Me.Panel108.Controls.Add(Me.NumericUpDown27)
        Me.Panel108.Location = New System.Drawing.Point(8, 40)
        Me.Panel108.Name = "Panel108"
        Me.Panel108.Size = New System.Drawing.Size(344, 224)
        Me.Panel108.TabIndex = 125
        Me.CheckBox34.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox34.TabIndex = 131
        Me.CheckBox34.Text = "Aggetto Orizzontale"
        Me.PictureBox80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox80.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox80.Name = "PictureBox80"
        Me.PictureBox80.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox80.TabIndex = 128
        Me.PictureBox80.TabStop = False
        Me.PictureBox59.BackColor = System.Drawing.Color.Silver
        Me.PictureBox59.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox59.TabIndex = 127
        Me.PictureBox59.TabStop = False
        Me.TextBox295.Location = New System.Drawing.Point(200, 192)
        Me.TextBox295.Name = "TextBox295"
        Me.TextBox295.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox295.Size = New System.Drawing.Size(48, 20)
        Me.TextBox295.TabIndex = 126
        Me.TextBox295.Text = ""
        Me.TextBox295.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox296.Location = New System.Drawing.Point(288, 112)
        Me.TextBox296.Name = "TextBox296"
        Me.TextBox296.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox296.Size = New System.Drawing.Size(48, 20)
        Me.TextBox296.TabIndex = 125
        Me.TextBox296.Text = ""
        Me.TextBox296.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label378.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label378.Location = New System.Drawing.Point(280, 32)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(8, 8)
        Me.Label378.TabIndex = 120
        Me.Label378.Text = "2"
        Me.Label378.Visible = False
        Me.Label379.Location = New System.Drawing.Point(264, 32)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(24, 24)
        Me.Label379.TabIndex = 119
        Me.Label379.Text = "m"
        Me.Label379.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label379.Visible = False
        Me.TextBox297.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox297.Location = New System.Drawing.Point(216, 32)
        Me.TextBox297.Name = "TextBox297"
        Me.TextBox297.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox297.Size = New System.Drawing.Size(48, 20)
        Me.TextBox297.TabIndex = 118
        Me.TextBox297.Text = ""
        Me.TextBox297.Visible = False
        Me.Button122.BackColor = System.Drawing.Color.Silver
        Me.Button122.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button122.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button122.Location = New System.Drawing.Point(328, 0)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(16, 16)
        Me.Button122.TabIndex = 1
        Me.Button122.Text = ">"
        Me.Button123.BackColor = System.Drawing.Color.Silver
        Me.Button123.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button123.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button123.Location = New System.Drawing.Point(328, 0)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(16, 16)
        Me.Button123.TabIndex = 68
        Me.Button123.Text = "<"
        Me.Label380.BackColor = System.Drawing.Color.Silver
        Me.Label380.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label380.Location = New System.Drawing.Point(0, 0)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(328, 16)
        Me.Label380.TabIndex = 0
        Me.Label380.Text = "             Finestra Tipo 2"
        Me.Label380.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label381.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label381.Location = New System.Drawing.Point(16, 32)
        Me.Label381.Name = "Label381"
        Me.Label381.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label381.Size = New System.Drawing.Size(80, 24)
        Me.Label381.TabIndex = 89
        Me.Label381.Text = "Numero infissi"
        Me.Label381.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NumericUpDown27.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown27.TabIndex = 103
        Me.NumericUpDown27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel109.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel109.BackColor = System.Drawing.SystemColors.Control
        Me.Panel109.Controls.Add(Me.CheckBox35)
        Me.Panel109.Controls.Add(Me.PictureBox61)
        Me.Panel109.Controls.Add(Me.TextBox298)
        Me.Panel109.Controls.Add(Me.TextBox299)
        Me.Panel109.Controls.Add(Me.Label382)
        Me.Panel109.Controls.Add(Me.Label383)
        Me.Panel109.Controls.Add(Me.TextBox300)
        Me.Panel109.Controls.Add(Me.Button124)
        Me.Panel109.Controls.Add(Me.Button125)
        Me.Panel109.Controls.Add(Me.Label384)
        Me.Panel109.Controls.Add(Me.NumericUpDown28)
        Me.Panel109.Controls.Add(Me.PictureBox62)
        Me.Panel109.Controls.Add(Me.Label385)
        Me.Panel109.Location = New System.Drawing.Point(8, 24)
        Me.Panel109.Name = "Panel109"
        Me.Panel109.Size = New System.Drawing.Size(344, 224)
        Me.Panel109.TabIndex = 121
        Me.CheckBox35.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox35.TabIndex = 131
        Me.CheckBox35.Text = "Aggetto Orizzontale"
        Me.PictureBox61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox61.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox61.Name = "PictureBox61"
        Me.PictureBox61.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox61.TabIndex = 127
        Me.PictureBox61.TabStop = False
        Me.TextBox298.Location = New System.Drawing.Point(200, 192)
        Me.TextBox298.Name = "TextBox298"
        Me.TextBox298.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox298.Size = New System.Drawing.Size(48, 20)
        Me.TextBox298.TabIndex = 126
        Me.TextBox298.Text = ""
        Me.TextBox298.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox299.Location = New System.Drawing.Point(288, 112)
        Me.TextBox299.Name = "TextBox299"
        Me.TextBox299.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox299.Size = New System.Drawing.Size(48, 20)
        Me.TextBox299.TabIndex = 125
        Me.TextBox299.Text = ""
        Me.TextBox299.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label382.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label382.Location = New System.Drawing.Point(280, 32)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(8, 8)
        Me.Label382.TabIndex = 120
        Me.Label382.Text = "2"
        Me.Label382.Visible = False
        Me.Label383.Location = New System.Drawing.Point(264, 32)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(24, 24)
        Me.Label383.TabIndex = 119
        Me.Label383.Text = "m"
        Me.Label383.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label383.Visible = False
        Me.TextBox300.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox300.Location = New System.Drawing.Point(216, 32)
        Me.TextBox300.Name = "TextBox300"
        Me.TextBox300.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox300.Size = New System.Drawing.Size(48, 20)
        Me.TextBox300.TabIndex = 118
        Me.TextBox300.Text = ""
        Me.TextBox300.Visible = False
        Me.Button124.BackColor = System.Drawing.Color.Silver
        Me.Button124.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button124.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button124.Location = New System.Drawing.Point(328, 0)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(16, 16)
        Me.Button124.TabIndex = 1
        Me.Button124.Text = ">"
        Me.Button125.BackColor = System.Drawing.Color.Silver
        Me.Button125.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button125.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button125.Location = New System.Drawing.Point(328, 0)
        Me.Button125.Name = "Button125"
        Me.Button125.Size = New System.Drawing.Size(16, 16)
        Me.Button125.TabIndex = 68
        Me.Button125.Text = "<"
        Me.Label384.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label384.Location = New System.Drawing.Point(16, 32)
        Me.Label384.Name = "Label384"
        Me.Label384.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label384.Size = New System.Drawing.Size(80, 24)
        Me.Label384.TabIndex = 89
        Me.Label384.Text = "Numero infissi"
        Me.Label384.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NumericUpDown28.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown28.TabIndex = 103
        Me.NumericUpDown28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PictureBox62.BackColor = System.Drawing.Color.Silver
        Me.PictureBox62.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox62.Name = "PictureBox62"
        Me.PictureBox62.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox62.TabIndex = 124
        Me.PictureBox62.TabStop = False
        Me.Label385.BackColor = System.Drawing.Color.Silver
        Me.Label385.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label385.Location = New System.Drawing.Point(0, 0)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(328, 16)
        Me.Label385.TabIndex = 0
        Me.Label385.Text = "             Finestra Tipo 1"
        Me.Label385.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.GroupBox47.Controls.Add(Me.TextBox377)
        Me.GroupBox47.Controls.Add(Me.Label457)
        Me.GroupBox47.Controls.Add(Me.Label386)
        Me.GroupBox47.Controls.Add(Me.Label387)
        Me.GroupBox47.Controls.Add(Me.TextBox301)
        Me.GroupBox47.Controls.Add(Me.Panel110)
        Me.GroupBox47.Controls.Add(Me.Panel111)
        Me.GroupBox47.Controls.Add(Me.Panel112)
        Me.GroupBox47.Controls.Add(Me.Panel113)
        Me.GroupBox47.Controls.Add(Me.Panel114)
        Me.GroupBox47.Location = New System.Drawing.Point(288, 24)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(360, 336)
        Me.GroupBox47.TabIndex = 8
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "Esposizione Sud/Ovest"
        Me.GroupBox47.Visible = False
        Me.TextBox377.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox377.Location = New System.Drawing.Point(176, 312)
        Me.TextBox377.Name = "TextBox377"
        Me.TextBox377.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox377.Size = New System.Drawing.Size(48, 20)
        Me.TextBox377.TabIndex = 132
        Me.TextBox377.Text = ""
        Me.TextBox377.Visible = False
        Me.Label457.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label457.Location = New System.Drawing.Point(24, 312)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(104, 16)
        Me.Label457.TabIndex = 130
        Me.Label457.Text = "Quote in m"
        Me.Label386.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label386.Location = New System.Drawing.Point(344, 312)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(8, 8)
        Me.Label386.TabIndex = 124
        Me.Label386.Text = "2"
        Me.Label386.Visible = False
        Me.Label387.Location = New System.Drawing.Point(296, 312)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(56, 24)
        Me.Label387.TabIndex = 123
        Me.Label387.Text = "totale m"
        Me.Label387.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label387.Visible = False
        Me.TextBox301.Location = New System.Drawing.Point(248, 312)
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox301.Size = New System.Drawing.Size(48, 20)
        Me.TextBox301.TabIndex = 122
        Me.TextBox301.Text = ""
        Me.TextBox301.Visible = False
        Me.Panel110.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel110.BackColor = System.Drawing.SystemColors.Control
        Me.Panel110.Controls.Add(Me.CheckBox36)
        Me.Panel110.Controls.Add(Me.PictureBox64)
        Me.Panel110.Controls.Add(Me.TextBox360)
        Me.Panel110.Controls.Add(Me.TextBox359)
        Me.Panel110.Controls.Add(Me.PictureBox63)
        Me.Panel110.Controls.Add(Me.TextBox302)
        Me.Panel110.Controls.Add(Me.TextBox303)
        Me.Panel110.Controls.Add(Me.Label388)
        Me.Panel110.Controls.Add(Me.Label389)
        Me.Panel110.Controls.Add(Me.TextBox304)
        Me.Panel110.Controls.Add(Me.Button126)
        Me.Panel110.Controls.Add(Me.Button127)
        Me.Panel110.Controls.Add(Me.Label390)
        Me.Panel110.Controls.Add(Me.Label391)
        Me.Panel110.Controls.Add(Me.NumericUpDown29)
        Me.Panel110.Location = New System.Drawing.Point(8, 88)
        Me.Panel110.Name = "Panel110"
        Me.Panel110.Size = New System.Drawing.Size(344, 224)
        Me.Panel110.TabIndex = 128
        Me.CheckBox36.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox36.TabIndex = 132
        Me.CheckBox36.Text = "Aggetto Orizzontale"
        Me.PictureBox64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox64.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox64.Name = "PictureBox64"
        Me.PictureBox64.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox64.TabIndex = 131
        Me.PictureBox64.TabStop = False
        Me.TextBox360.Location = New System.Drawing.Point(288, 120)
        Me.TextBox360.Name = "TextBox360"
        Me.TextBox360.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox360.Size = New System.Drawing.Size(48, 20)
        Me.TextBox360.TabIndex = 130
        Me.TextBox360.Text = ""
        Me.TextBox360.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox359.Location = New System.Drawing.Point(200, 192)
        Me.TextBox359.Name = "TextBox359"
        Me.TextBox359.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox359.Size = New System.Drawing.Size(48, 20)
        Me.TextBox359.TabIndex = 129
        Me.TextBox359.Text = ""
        Me.TextBox359.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PictureBox63.BackColor = System.Drawing.Color.Silver
        Me.PictureBox63.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox63.Name = "PictureBox63"
        Me.PictureBox63.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox63.TabIndex = 128
        Me.PictureBox63.TabStop = False
        Me.TextBox302.Location = New System.Drawing.Point(40, 192)
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox302.Size = New System.Drawing.Size(48, 20)
        Me.TextBox302.TabIndex = 123
        Me.TextBox302.Text = "0"
        Me.TextBox302.Visible = False
        Me.TextBox303.Location = New System.Drawing.Point(40, 120)
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox303.Size = New System.Drawing.Size(48, 20)
        Me.TextBox303.TabIndex = 122
        Me.TextBox303.Text = "0"
        Me.TextBox303.Visible = False
        Me.Label388.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label388.Location = New System.Drawing.Point(280, 32)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(8, 8)
        Me.Label388.TabIndex = 120
        Me.Label388.Text = "2"
        Me.Label388.Visible = False
        Me.Label389.Location = New System.Drawing.Point(264, 32)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(24, 24)
        Me.Label389.TabIndex = 119
        Me.Label389.Text = "m"
        Me.Label389.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label389.Visible = False
        Me.TextBox304.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox304.Location = New System.Drawing.Point(216, 32)
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox304.Size = New System.Drawing.Size(48, 20)
        Me.TextBox304.TabIndex = 118
        Me.TextBox304.Text = ""
        Me.TextBox304.Visible = False
        Me.Button126.BackColor = System.Drawing.Color.Silver
        Me.Button126.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button126.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button126.Location = New System.Drawing.Point(328, 0)
        Me.Button126.Name = "Button126"
        Me.Button126.Size = New System.Drawing.Size(16, 16)
        Me.Button126.TabIndex = 1
        Me.Button126.Text = ">"
        Me.Button127.BackColor = System.Drawing.Color.Silver
        Me.Button127.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button127.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button127.Location = New System.Drawing.Point(328, 0)
        Me.Button127.Name = "Button127"
        Me.Button127.Size = New System.Drawing.Size(16, 16)
        Me.Button127.TabIndex = 68
        Me.Button127.Text = "<"
        Me.Label390.BackColor = System.Drawing.Color.Silver
        Me.Label390.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label390.Location = New System.Drawing.Point(0, 0)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(328, 16)
        Me.Label390.TabIndex = 0
        Me.Label390.Text = "             Finestra Tipo 5"
        Me.Label390.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label391.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label391.Location = New System.Drawing.Point(16, 32)
        Me.Label391.Name = "Label391"
        Me.Label391.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label391.Size = New System.Drawing.Size(80, 24)
        Me.Label391.TabIndex = 89
        Me.Label391.Text = "Numero infissi"
        Me.Label391.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NumericUpDown29.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown29.TabIndex = 103
    End Sub

#End Region

End Class

Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart16()
        Me.Panel121.Controls.Add(Me.Label437)
        Me.Panel121.Controls.Add(Me.TextBox339)
        Me.Panel121.Controls.Add(Me.Button148)
        Me.Panel121.Controls.Add(Me.Button149)
        Me.Panel121.Controls.Add(Me.Label438)
        Me.Panel121.Controls.Add(Me.Label439)
        Me.Panel121.Controls.Add(Me.NumericUpDown40)
        Me.Panel121.Location = New System.Drawing.Point(8, 72)
        Me.Panel121.Name = "Panel121"
        Me.Panel121.Size = New System.Drawing.Size(344, 224)
        Me.Panel121.TabIndex = 127
        Me.CheckBox47.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox47.TabIndex = 131
        Me.CheckBox47.Text = "Aggetto Orizzontale"
        Me.PictureBox67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox67.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox67.Name = "PictureBox67"
        Me.PictureBox67.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox67.TabIndex = 129
        Me.PictureBox67.TabStop = False
        Me.PictureBox86.BackColor = System.Drawing.Color.Silver
        Me.PictureBox86.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox86.Name = "PictureBox86"
        Me.PictureBox86.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox86.TabIndex = 128
        Me.PictureBox86.TabStop = False
        Me.TextBox337.Location = New System.Drawing.Point(200, 192)
        Me.TextBox337.Name = "TextBox337"
        Me.TextBox337.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox337.Size = New System.Drawing.Size(48, 20)
        Me.TextBox337.TabIndex = 126
        Me.TextBox337.Text = ""
        Me.TextBox337.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox338.Location = New System.Drawing.Point(288, 120)
        Me.TextBox338.Name = "TextBox338"
        Me.TextBox338.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox338.Size = New System.Drawing.Size(48, 20)
        Me.TextBox338.TabIndex = 125
        Me.TextBox338.Text = ""
        Me.TextBox338.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label436.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label436.Location = New System.Drawing.Point(280, 32)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(8, 8)
        Me.Label436.TabIndex = 120
        Me.Label436.Text = "2"
        Me.Label436.Visible = False
        Me.Label437.Location = New System.Drawing.Point(264, 32)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(24, 24)
        Me.Label437.TabIndex = 119
        Me.Label437.Text = "m"
        Me.Label437.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label437.Visible = False
        Me.TextBox339.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox339.Location = New System.Drawing.Point(216, 32)
        Me.TextBox339.Name = "TextBox339"
        Me.TextBox339.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox339.Size = New System.Drawing.Size(48, 20)
        Me.TextBox339.TabIndex = 118
        Me.TextBox339.Text = ""
        Me.TextBox339.Visible = False
        Me.Button148.BackColor = System.Drawing.Color.Silver
        Me.Button148.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button148.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button148.Location = New System.Drawing.Point(328, 0)
        Me.Button148.Name = "Button148"
        Me.Button148.Size = New System.Drawing.Size(16, 16)
        Me.Button148.TabIndex = 1
        Me.Button148.Text = ">"
        Me.Button149.BackColor = System.Drawing.Color.Silver
        Me.Button149.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button149.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button149.Location = New System.Drawing.Point(328, 0)
        Me.Button149.Name = "Button149"
        Me.Button149.Size = New System.Drawing.Size(16, 16)
        Me.Button149.TabIndex = 68
        Me.Button149.Text = "<"
        Me.Label438.BackColor = System.Drawing.Color.Silver
        Me.Label438.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label438.Location = New System.Drawing.Point(0, 0)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(328, 16)
        Me.Label438.TabIndex = 0
        Me.Label438.Text = "             Finestra Tipo 4"
        Me.Label438.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label439.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label439.Location = New System.Drawing.Point(16, 32)
        Me.Label439.Name = "Label439"
        Me.Label439.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label439.Size = New System.Drawing.Size(80, 24)
        Me.Label439.TabIndex = 89
        Me.Label439.Text = "Numero infissi"
        Me.Label439.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NumericUpDown40.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown40.Name = "NumericUpDown40"
        Me.NumericUpDown40.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown40.TabIndex = 103
        Me.NumericUpDown40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel122.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel122.BackColor = System.Drawing.SystemColors.Control
        Me.Panel122.Controls.Add(Me.CheckBox48)
        Me.Panel122.Controls.Add(Me.PictureBox70)
        Me.Panel122.Controls.Add(Me.TextBox340)
        Me.Panel122.Controls.Add(Me.TextBox341)
        Me.Panel122.Controls.Add(Me.Label440)
        Me.Panel122.Controls.Add(Me.Label441)
        Me.Panel122.Controls.Add(Me.TextBox342)
        Me.Panel122.Controls.Add(Me.Button150)
        Me.Panel122.Controls.Add(Me.Button151)
        Me.Panel122.Controls.Add(Me.Label442)
        Me.Panel122.Controls.Add(Me.NumericUpDown41)
        Me.Panel122.Controls.Add(Me.PictureBox89)
        Me.Panel122.Controls.Add(Me.Label443)
        Me.Panel122.Location = New System.Drawing.Point(8, 56)
        Me.Panel122.Name = "Panel122"
        Me.Panel122.Size = New System.Drawing.Size(344, 224)
        Me.Panel122.TabIndex = 126
        Me.CheckBox48.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox48.TabIndex = 131
        Me.CheckBox48.Text = "Aggetto Orizzontale"
        Me.PictureBox70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox70.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox70.Name = "PictureBox70"
        Me.PictureBox70.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox70.TabIndex = 129
        Me.PictureBox70.TabStop = False
        Me.TextBox340.Location = New System.Drawing.Point(200, 192)
        Me.TextBox340.Name = "TextBox340"
        Me.TextBox340.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox340.Size = New System.Drawing.Size(48, 20)
        Me.TextBox340.TabIndex = 126
        Me.TextBox340.Text = ""
        Me.TextBox340.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox341.Location = New System.Drawing.Point(288, 120)
        Me.TextBox341.Name = "TextBox341"
        Me.TextBox341.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox341.Size = New System.Drawing.Size(48, 20)
        Me.TextBox341.TabIndex = 125
        Me.TextBox341.Text = ""
        Me.TextBox341.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label440.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label440.Location = New System.Drawing.Point(280, 32)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(8, 8)
        Me.Label440.TabIndex = 120
        Me.Label440.Text = "2"
        Me.Label440.Visible = False
        Me.Label441.Location = New System.Drawing.Point(264, 32)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(24, 24)
        Me.Label441.TabIndex = 119
        Me.Label441.Text = "m"
        Me.Label441.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label441.Visible = False
        Me.TextBox342.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox342.Location = New System.Drawing.Point(216, 32)
        Me.TextBox342.Name = "TextBox342"
        Me.TextBox342.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox342.Size = New System.Drawing.Size(48, 20)
        Me.TextBox342.TabIndex = 118
        Me.TextBox342.Text = ""
        Me.TextBox342.Visible = False
        Me.Button150.BackColor = System.Drawing.Color.Silver
        Me.Button150.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button150.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button150.Location = New System.Drawing.Point(328, 0)
        Me.Button150.Name = "Button150"
        Me.Button150.Size = New System.Drawing.Size(16, 16)
        Me.Button150.TabIndex = 1
        Me.Button150.Text = ">"
        Me.Button151.BackColor = System.Drawing.Color.Silver
        Me.Button151.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button151.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button151.Location = New System.Drawing.Point(328, 0)
        Me.Button151.Name = "Button151"
        Me.Button151.Size = New System.Drawing.Size(16, 16)
        Me.Button151.TabIndex = 68
        Me.Button151.Text = "<"
        Me.Label442.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label442.Location = New System.Drawing.Point(16, 32)
        Me.Label442.Name = "Label442"
        Me.Label442.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label442.Size = New System.Drawing.Size(80, 24)
        Me.Label442.TabIndex = 89
        Me.Label442.Text = "Numero infissi"
        Me.Label442.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NumericUpDown41.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown41.Name = "NumericUpDown41"
        Me.NumericUpDown41.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown41.TabIndex = 103
        Me.NumericUpDown41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PictureBox89.BackColor = System.Drawing.Color.Silver
        Me.PictureBox89.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox89.Name = "PictureBox89"
        Me.PictureBox89.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox89.TabIndex = 128
        Me.PictureBox89.TabStop = False
        Me.Label443.BackColor = System.Drawing.Color.Silver
        Me.Label443.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label443.Location = New System.Drawing.Point(0, 0)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(328, 16)
        Me.Label443.TabIndex = 0
        Me.Label443.Text = "             Finestra Tipo 3"
        Me.Label443.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Panel123.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel123.BackColor = System.Drawing.SystemColors.Control
        Me.Panel123.Controls.Add(Me.CheckBox49)
        Me.Panel123.Controls.Add(Me.PictureBox91)
        Me.Panel123.Controls.Add(Me.PictureBox90)
        Me.Panel123.Controls.Add(Me.TextBox343)
        Me.Panel123.Controls.Add(Me.TextBox344)
        Me.Panel123.Controls.Add(Me.Label444)
        Me.Panel123.Controls.Add(Me.Label445)
        Me.Panel123.Controls.Add(Me.TextBox345)
        Me.Panel123.Controls.Add(Me.Button152)
        Me.Panel123.Controls.Add(Me.Button153)
        Me.Panel123.Controls.Add(Me.Label446)
        Me.Panel123.Controls.Add(Me.Label447)
        Me.Panel123.Controls.Add(Me.NumericUpDown42)
        Me.Panel123.Location = New System.Drawing.Point(8, 40)
        Me.Panel123.Name = "Panel123"
        Me.Panel123.Size = New System.Drawing.Size(344, 224)
        Me.Panel123.TabIndex = 125
        Me.CheckBox49.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox49.TabIndex = 131
        Me.CheckBox49.Text = "Aggetto Orizzontale"
        Me.PictureBox91.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox91.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox91.Name = "PictureBox91"
        Me.PictureBox91.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox91.TabIndex = 128
        Me.PictureBox91.TabStop = False
        Me.PictureBox90.BackColor = System.Drawing.Color.Silver
        Me.PictureBox90.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox90.Name = "PictureBox90"
        Me.PictureBox90.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox90.TabIndex = 127
        Me.PictureBox90.TabStop = False
        Me.TextBox343.Location = New System.Drawing.Point(200, 192)
        Me.TextBox343.Name = "TextBox343"
        Me.TextBox343.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox343.Size = New System.Drawing.Size(48, 20)
        Me.TextBox343.TabIndex = 126
        Me.TextBox343.Text = ""
        Me.TextBox343.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox344.Location = New System.Drawing.Point(288, 112)
        Me.TextBox344.Name = "TextBox344"
        Me.TextBox344.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox344.Size = New System.Drawing.Size(48, 20)
        Me.TextBox344.TabIndex = 125
        Me.TextBox344.Text = ""
        Me.TextBox344.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label444.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label444.Location = New System.Drawing.Point(280, 32)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(8, 8)
        Me.Label444.TabIndex = 120
        Me.Label444.Text = "2"
        Me.Label444.Visible = False
        Me.Label445.Location = New System.Drawing.Point(264, 32)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(24, 24)
        Me.Label445.TabIndex = 119
        Me.Label445.Text = "m"
        Me.Label445.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label445.Visible = False
        Me.TextBox345.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox345.Location = New System.Drawing.Point(216, 32)
        Me.TextBox345.Name = "TextBox345"
        Me.TextBox345.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox345.Size = New System.Drawing.Size(48, 20)
        Me.TextBox345.TabIndex = 118
        Me.TextBox345.Text = ""
        Me.TextBox345.Visible = False
        Me.Button152.BackColor = System.Drawing.Color.Silver
        Me.Button152.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button152.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button152.Location = New System.Drawing.Point(328, 0)
        Me.Button152.Name = "Button152"
        Me.Button152.Size = New System.Drawing.Size(16, 16)
        Me.Button152.TabIndex = 1
        Me.Button152.Text = ">"
        Me.Button153.BackColor = System.Drawing.Color.Silver
        Me.Button153.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button153.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button153.Location = New System.Drawing.Point(328, 0)
        Me.Button153.Name = "Button153"
        Me.Button153.Size = New System.Drawing.Size(16, 16)
        Me.Button153.TabIndex = 68
        Me.Button153.Text = "<"
        Me.Label446.BackColor = System.Drawing.Color.Silver
        Me.Label446.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label446.Location = New System.Drawing.Point(0, 0)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(328, 16)
        Me.Label446.TabIndex = 0
        Me.Label446.Text = "             Finestra Tipo 2"
        Me.Label446.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label447.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label447.Location = New System.Drawing.Point(16, 32)
        Me.Label447.Name = "Label447"
        Me.Label447.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label447.Size = New System.Drawing.Size(80, 24)
        Me.Label447.TabIndex = 89
        Me.Label447.Text = "Numero infissi"
        Me.Label447.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NumericUpDown42.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown42.Name = "NumericUpDown42"
        Me.NumericUpDown42.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown42.TabIndex = 103
        Me.NumericUpDown42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel124.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel124.BackColor = System.Drawing.SystemColors.Control
        Me.Panel124.Controls.Add(Me.CheckBox50)
        Me.Panel124.Controls.Add(Me.PictureBox92)
        Me.Panel124.Controls.Add(Me.TextBox346)
        Me.Panel124.Controls.Add(Me.TextBox347)
        Me.Panel124.Controls.Add(Me.Label448)
        Me.Panel124.Controls.Add(Me.Label449)
        Me.Panel124.Controls.Add(Me.TextBox348)
        Me.Panel124.Controls.Add(Me.Button154)
        Me.Panel124.Controls.Add(Me.Button155)
        Me.Panel124.Controls.Add(Me.Label450)
        Me.Panel124.Controls.Add(Me.NumericUpDown43)
        Me.Panel124.Controls.Add(Me.PictureBox93)
        Me.Panel124.Controls.Add(Me.Label451)
        Me.Panel124.Location = New System.Drawing.Point(8, 24)
        Me.Panel124.Name = "Panel124"
        Me.Panel124.Size = New System.Drawing.Size(344, 224)
        Me.Panel124.TabIndex = 121
        Me.CheckBox50.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox50.TabIndex = 131
        Me.CheckBox50.Text = "Aggetto Orizzontale"
        Me.PictureBox92.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox92.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox92.Name = "PictureBox92"
        Me.PictureBox92.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox92.TabIndex = 127
        Me.PictureBox92.TabStop = False
        Me.TextBox346.Location = New System.Drawing.Point(200, 192)
        Me.TextBox346.Name = "TextBox346"
        Me.TextBox346.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox346.Size = New System.Drawing.Size(48, 20)
        Me.TextBox346.TabIndex = 126
        Me.TextBox346.Text = ""
        Me.TextBox346.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox347.Location = New System.Drawing.Point(288, 112)
        Me.TextBox347.Name = "TextBox347"
        Me.TextBox347.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox347.Size = New System.Drawing.Size(48, 20)
        Me.TextBox347.TabIndex = 125
        Me.TextBox347.Text = ""
        Me.TextBox347.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label448.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label448.Location = New System.Drawing.Point(280, 32)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(8, 8)
        Me.Label448.TabIndex = 120
        Me.Label448.Text = "2"
        Me.Label448.Visible = False
        Me.Label449.Location = New System.Drawing.Point(264, 32)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(24, 24)
        Me.Label449.TabIndex = 119
        Me.Label449.Text = "m"
        Me.Label449.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label449.Visible = False
        Me.TextBox348.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox348.Location = New System.Drawing.Point(216, 32)
        Me.TextBox348.Name = "TextBox348"
        Me.TextBox348.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox348.Size = New System.Drawing.Size(48, 20)
        Me.TextBox348.TabIndex = 118
        Me.TextBox348.Text = ""
        Me.TextBox348.Visible = False
        Me.Button154.BackColor = System.Drawing.Color.Silver
        Me.Button154.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button154.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button154.Location = New System.Drawing.Point(328, 0)
        Me.Button154.Name = "Button154"
        Me.Button154.Size = New System.Drawing.Size(16, 16)
        Me.Button154.TabIndex = 1
        Me.Button154.Text = ">"
        Me.Button155.BackColor = System.Drawing.Color.Silver
        Me.Button155.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button155.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button155.Location = New System.Drawing.Point(328, 0)
        Me.Button155.Name = "Button155"
        Me.Button155.Size = New System.Drawing.Size(16, 16)
        Me.Button155.TabIndex = 68
        Me.Button155.Text = "<"
        Me.Label450.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label450.Location = New System.Drawing.Point(16, 32)
        Me.Label450.Name = "Label450"
        Me.Label450.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label450.Size = New System.Drawing.Size(80, 24)
        Me.Label450.TabIndex = 89
        Me.Label450.Text = "Numero infissi"
        Me.Label450.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NumericUpDown43.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown43.Name = "NumericUpDown43"
        Me.NumericUpDown43.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown43.TabIndex = 103
        Me.NumericUpDown43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PictureBox93.BackColor = System.Drawing.Color.Silver
        Me.PictureBox93.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox93.Name = "PictureBox93"
        Me.PictureBox93.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox93.TabIndex = 124
        Me.PictureBox93.TabStop = False
        Me.Label451.BackColor = System.Drawing.Color.Silver
        Me.Label451.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label451.Location = New System.Drawing.Point(0, 0)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(328, 16)
        Me.Label451.TabIndex = 0
        Me.Label451.Text = "             Finestra Tipo 1"
        Me.Label451.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.GroupBox10.Controls.Add(Me.Label452)
        Me.GroupBox10.Controls.Add(Me.Label267)
        Me.GroupBox10.Controls.Add(Me.Label268)
        Me.GroupBox10.Controls.Add(Me.TextBox140)
        Me.GroupBox10.Controls.Add(Me.TextBox372)
        Me.GroupBox10.Controls.Add(Me.Panel89)
        Me.GroupBox10.Controls.Add(Me.Panel88)
        Me.GroupBox10.Controls.Add(Me.Panel87)
        Me.GroupBox10.Controls.Add(Me.Panel86)
        Me.GroupBox10.Controls.Add(Me.Panel82)
        Me.GroupBox10.Location = New System.Drawing.Point(288, 24)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(360, 336)
        Me.GroupBox10.TabIndex = 3
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Esposizione Nord"
        Me.GroupBox10.Visible = False
        Me.Label452.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label452.Location = New System.Drawing.Point(24, 312)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(104, 16)
        Me.Label452.TabIndex = 129
        Me.Label452.Text = "Quote in m"
        Me.Label267.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label267.Location = New System.Drawing.Point(344, 312)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(8, 8)
        Me.Label267.TabIndex = 124
        Me.Label267.Text = "2"
        Me.Label267.Visible = False
        Me.Label268.Location = New System.Drawing.Point(296, 312)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(56, 24)
        Me.Label268.TabIndex = 123
        Me.Label268.Text = "totale m"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label268.Visible = False
        Me.TextBox140.Location = New System.Drawing.Point(248, 312)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox140.Size = New System.Drawing.Size(48, 20)
        Me.TextBox140.TabIndex = 122
        Me.TextBox140.TabStop = False
        Me.TextBox140.Text = ""
        Me.TextBox140.Visible = False
        Me.TextBox372.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox372.Location = New System.Drawing.Point(192, 312)
        Me.TextBox372.Name = "TextBox372"
        Me.TextBox372.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox372.Size = New System.Drawing.Size(48, 20)
        Me.TextBox372.TabIndex = 131
        Me.TextBox372.TabStop = False
        Me.TextBox372.Text = ""
        Me.TextBox372.Visible = False
        Me.Panel89.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel89.BackColor = System.Drawing.SystemColors.Control
        Me.Panel89.Controls.Add(Me.CheckBox6)
        Me.Panel89.Controls.Add(Me.PictureBox1)
        Me.Panel89.Controls.Add(Me.TextBox350)
        Me.Panel89.Controls.Add(Me.TextBox349)
        Me.Panel89.Controls.Add(Me.PictureBox21)
        Me.Panel89.Controls.Add(Me.TextBox146)
        Me.Panel89.Controls.Add(Me.TextBox145)
        Me.Panel89.Controls.Add(Me.Label292)
        Me.Panel89.Controls.Add(Me.Label293)
        Me.Panel89.Controls.Add(Me.TextBox144)
        Me.Panel89.Controls.Add(Me.Button84)
        Me.Panel89.Controls.Add(Me.Button85)
        Me.Panel89.Controls.Add(Me.Label295)
        Me.Panel89.Controls.Add(Me.Label296)
        Me.Panel89.Controls.Add(Me.NumericUpDown5)
        Me.Panel89.Location = New System.Drawing.Point(8, 88)
        Me.Panel89.Name = "Panel89"
        Me.Panel89.Size = New System.Drawing.Size(344, 224)
        Me.Panel89.TabIndex = 128
        Me.CheckBox6.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox6.TabIndex = 124
        Me.CheckBox6.Text = "Aggetto Orizzontale"
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox1.TabIndex = 132
        Me.PictureBox1.TabStop = False
        Me.TextBox350.Location = New System.Drawing.Point(288, 120)
        Me.TextBox350.Name = "TextBox350"
        Me.TextBox350.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox350.Size = New System.Drawing.Size(48, 20)
        Me.TextBox350.TabIndex = 125
        Me.TextBox350.Text = ""
        Me.TextBox350.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox349.Location = New System.Drawing.Point(200, 192)
        Me.TextBox349.Name = "TextBox349"
        Me.TextBox349.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox349.Size = New System.Drawing.Size(48, 20)
        Me.TextBox349.TabIndex = 126
        Me.TextBox349.Text = ""
        Me.TextBox349.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PictureBox21.BackColor = System.Drawing.Color.Silver
        Me.PictureBox21.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox21.TabIndex = 128
        Me.PictureBox21.TabStop = False
        Me.TextBox146.Location = New System.Drawing.Point(40, 200)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox146.Size = New System.Drawing.Size(48, 20)
        Me.TextBox146.TabIndex = 123
        Me.TextBox146.TabStop = False
        Me.TextBox146.Text = "0"
        Me.TextBox146.Visible = False
        Me.TextBox145.Location = New System.Drawing.Point(40, 120)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox145.Size = New System.Drawing.Size(48, 20)
        Me.TextBox145.TabIndex = 122
        Me.TextBox145.TabStop = False
        Me.TextBox145.Text = "0"
        Me.TextBox145.Visible = False
        Me.Label292.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label292.Location = New System.Drawing.Point(288, 32)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(8, 8)
        Me.Label292.TabIndex = 120
        Me.Label292.Text = "2"
        Me.Label292.Visible = False
        Me.Label293.Location = New System.Drawing.Point(272, 32)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(24, 24)
        Me.Label293.TabIndex = 119
        Me.Label293.Text = "m"
        Me.Label293.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label293.Visible = False
        Me.TextBox144.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox144.Location = New System.Drawing.Point(224, 32)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox144.Size = New System.Drawing.Size(48, 20)
        Me.TextBox144.TabIndex = 118
        Me.TextBox144.TabStop = False
        Me.TextBox144.Text = ""
        Me.TextBox144.Visible = False
        Me.Button84.BackColor = System.Drawing.Color.Silver
        Me.Button84.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button84.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button84.Location = New System.Drawing.Point(328, 0)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(16, 16)
        Me.Button84.TabIndex = 122
        Me.Button84.Text = ">"
        Me.Button85.BackColor = System.Drawing.Color.Silver
        Me.Button85.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button85.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button85.Location = New System.Drawing.Point(328, 0)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(16, 16)
        Me.Button85.TabIndex = 68
        Me.Button85.Text = "<"
        Me.Label295.BackColor = System.Drawing.Color.Silver
        Me.Label295.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label295.Location = New System.Drawing.Point(0, 0)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(328, 16)
        Me.Label295.TabIndex = 0
        Me.Label295.Text = "             Finestra Tipo 5"
        Me.Label295.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label296.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label296.Location = New System.Drawing.Point(16, 32)
        Me.Label296.Name = "Label296"
        Me.Label296.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label296.Size = New System.Drawing.Size(80, 24)
        Me.Label296.TabIndex = 89
        Me.Label296.Text = "Numero infissi"
        Me.Label296.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NumericUpDown5.Location = New System.Drawing.Point(96, 32)
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown5.TabIndex = 123
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel88.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel88.BackColor = System.Drawing.SystemColors.Control
        Me.Panel88.Controls.Add(Me.CheckBox7)
        Me.Panel88.Controls.Add(Me.PictureBox22)
        Me.Panel88.Controls.Add(Me.TextBox147)
        Me.Panel88.Controls.Add(Me.TextBox148)
        Me.Panel88.Controls.Add(Me.PictureBox14)
        Me.Panel88.Controls.Add(Me.Label288)
        Me.Panel88.Controls.Add(Me.Label289)
        Me.Panel88.Controls.Add(Me.TextBox143)
        Me.Panel88.Controls.Add(Me.Button82)
    End Sub
End Class

Imports System
Imports Microsoft.Win32
Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel
Imports Microsoft.Office.Core
Imports Microsoft.Vbe.Interop
Imports stdole
Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart14()
        Me.NumericUpDown29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel111.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel111.BackColor = System.Drawing.SystemColors.Control
        Me.Panel111.Controls.Add(Me.CheckBox37)
        Me.Panel111.Controls.Add(Me.PictureBox56)
        Me.Panel111.Controls.Add(Me.PictureBox65)
        Me.Panel111.Controls.Add(Me.TextBox305)
        Me.Panel111.Controls.Add(Me.TextBox306)
        Me.Panel111.Controls.Add(Me.Label392)
        Me.Panel111.Controls.Add(Me.Label393)
        Me.Panel111.Controls.Add(Me.TextBox307)
        Me.Panel111.Controls.Add(Me.Button128)
        Me.Panel111.Controls.Add(Me.Button129)
        Me.Panel111.Controls.Add(Me.Label394)
        Me.Panel111.Controls.Add(Me.Label395)
        Me.Panel111.Controls.Add(Me.NumericUpDown30)
        Me.Panel111.Location = New System.Drawing.Point(8, 72)
        Me.Panel111.Name = "Panel111"
        Me.Panel111.Size = New System.Drawing.Size(344, 224)
        Me.Panel111.TabIndex = 127
        '
        'CheckBox37
        '
        Me.CheckBox37.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox37.TabIndex = 131
        Me.CheckBox37.Text = "Aggetto Orizzontale"
        '
        'PictureBox56
        '
        Me.PictureBox56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox56.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox56.TabIndex = 129
        Me.PictureBox56.TabStop = False
        '
        'PictureBox65
        '
        Me.PictureBox65.BackColor = System.Drawing.Color.Silver
        Me.PictureBox65.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox65.Name = "PictureBox65"
        Me.PictureBox65.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox65.TabIndex = 128
        Me.PictureBox65.TabStop = False
        '
        'TextBox305
        '
        Me.TextBox305.Location = New System.Drawing.Point(200, 192)
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox305.Size = New System.Drawing.Size(48, 20)
        Me.TextBox305.TabIndex = 126
        Me.TextBox305.Text = ""
        Me.TextBox305.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox306
        '
        Me.TextBox306.Location = New System.Drawing.Point(288, 120)
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox306.Size = New System.Drawing.Size(48, 20)
        Me.TextBox306.TabIndex = 125
        Me.TextBox306.Text = ""
        Me.TextBox306.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label392
        '
        Me.Label392.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label392.Location = New System.Drawing.Point(280, 32)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(8, 8)
        Me.Label392.TabIndex = 120
        Me.Label392.Text = "2"
        Me.Label392.Visible = False
        '
        'Label393
        '
        Me.Label393.Location = New System.Drawing.Point(264, 32)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(24, 24)
        Me.Label393.TabIndex = 119
        Me.Label393.Text = "m"
        Me.Label393.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label393.Visible = False
        '
        'TextBox307
        '
        Me.TextBox307.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox307.Location = New System.Drawing.Point(216, 32)
        Me.TextBox307.Name = "TextBox307"
        Me.TextBox307.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox307.Size = New System.Drawing.Size(48, 20)
        Me.TextBox307.TabIndex = 118
        Me.TextBox307.Text = ""
        Me.TextBox307.Visible = False
        '
        'Button128
        '
        Me.Button128.BackColor = System.Drawing.Color.Silver
        Me.Button128.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button128.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button128.Location = New System.Drawing.Point(328, 0)
        Me.Button128.Name = "Button128"
        Me.Button128.Size = New System.Drawing.Size(16, 16)
        Me.Button128.TabIndex = 1
        Me.Button128.Text = ">"
        '
        'Button129
        '
        Me.Button129.BackColor = System.Drawing.Color.Silver
        Me.Button129.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button129.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button129.Location = New System.Drawing.Point(328, 0)
        Me.Button129.Name = "Button129"
        Me.Button129.Size = New System.Drawing.Size(16, 16)
        Me.Button129.TabIndex = 68
        Me.Button129.Text = "<"
        '
        'Label394
        '
        Me.Label394.BackColor = System.Drawing.Color.Silver
        Me.Label394.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label394.Location = New System.Drawing.Point(0, 0)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(328, 16)
        Me.Label394.TabIndex = 0
        Me.Label394.Text = "             Finestra Tipo 4"
        Me.Label394.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label395
        '
        Me.Label395.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label395.Location = New System.Drawing.Point(16, 32)
        Me.Label395.Name = "Label395"
        Me.Label395.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label395.Size = New System.Drawing.Size(80, 24)
        Me.Label395.TabIndex = 89
        Me.Label395.Text = "Numero infissi"
        Me.Label395.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown30
        '
        Me.NumericUpDown30.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown30.TabIndex = 103
        Me.NumericUpDown30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel112
        '
        Me.Panel112.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel112.BackColor = System.Drawing.SystemColors.Control
        Me.Panel112.Controls.Add(Me.CheckBox38)
        Me.Panel112.Controls.Add(Me.PictureBox57)
        Me.Panel112.Controls.Add(Me.TextBox308)
        Me.Panel112.Controls.Add(Me.TextBox309)
        Me.Panel112.Controls.Add(Me.Label396)
        Me.Panel112.Controls.Add(Me.Label397)
        Me.Panel112.Controls.Add(Me.TextBox310)
        Me.Panel112.Controls.Add(Me.Button130)
        Me.Panel112.Controls.Add(Me.Button131)
        Me.Panel112.Controls.Add(Me.Label398)
        Me.Panel112.Controls.Add(Me.NumericUpDown31)
        Me.Panel112.Controls.Add(Me.PictureBox68)
        Me.Panel112.Controls.Add(Me.Label399)
        Me.Panel112.Location = New System.Drawing.Point(8, 56)
        Me.Panel112.Name = "Panel112"
        Me.Panel112.Size = New System.Drawing.Size(344, 224)
        Me.Panel112.TabIndex = 126
        '
        'CheckBox38
        '
        Me.CheckBox38.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox38.TabIndex = 131
        Me.CheckBox38.Text = "Aggetto Orizzontale"
        '
        'PictureBox57
        '
        Me.PictureBox57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox57.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox57.TabIndex = 129
        Me.PictureBox57.TabStop = False
        '
        'TextBox308
        '
        Me.TextBox308.Location = New System.Drawing.Point(200, 192)
        Me.TextBox308.Name = "TextBox308"
        Me.TextBox308.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox308.Size = New System.Drawing.Size(48, 20)
        Me.TextBox308.TabIndex = 126
        Me.TextBox308.Text = ""
        Me.TextBox308.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox309
        '
        Me.TextBox309.Location = New System.Drawing.Point(288, 120)
        Me.TextBox309.Name = "TextBox309"
        Me.TextBox309.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox309.Size = New System.Drawing.Size(48, 20)
        Me.TextBox309.TabIndex = 125
        Me.TextBox309.Text = ""
        Me.TextBox309.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label396
        '
        Me.Label396.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label396.Location = New System.Drawing.Point(280, 32)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(8, 8)
        Me.Label396.TabIndex = 120
        Me.Label396.Text = "2"
        Me.Label396.Visible = False
        '
        'Label397
        '
        Me.Label397.Location = New System.Drawing.Point(264, 32)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(24, 24)
        Me.Label397.TabIndex = 119
        Me.Label397.Text = "m"
        Me.Label397.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label397.Visible = False
        '
        'TextBox310
        '
        Me.TextBox310.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox310.Location = New System.Drawing.Point(216, 32)
        Me.TextBox310.Name = "TextBox310"
        Me.TextBox310.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox310.Size = New System.Drawing.Size(48, 20)
        Me.TextBox310.TabIndex = 118
        Me.TextBox310.Text = ""
        Me.TextBox310.Visible = False
        '
        'Button130
        '
        Me.Button130.BackColor = System.Drawing.Color.Silver
        Me.Button130.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button130.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button130.Location = New System.Drawing.Point(328, 0)
        Me.Button130.Name = "Button130"
        Me.Button130.Size = New System.Drawing.Size(16, 16)
        Me.Button130.TabIndex = 1
        Me.Button130.Text = ">"
        '
        'Button131
        '
        Me.Button131.BackColor = System.Drawing.Color.Silver
        Me.Button131.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button131.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button131.Location = New System.Drawing.Point(328, 0)
        Me.Button131.Name = "Button131"
        Me.Button131.Size = New System.Drawing.Size(16, 16)
        Me.Button131.TabIndex = 68
        Me.Button131.Text = "<"
        '
        'Label398
        '
        Me.Label398.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label398.Location = New System.Drawing.Point(16, 32)
        Me.Label398.Name = "Label398"
        Me.Label398.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label398.Size = New System.Drawing.Size(80, 24)
        Me.Label398.TabIndex = 89
        Me.Label398.Text = "Numero infissi"
        Me.Label398.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown31
        '
        Me.NumericUpDown31.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown31.TabIndex = 103
        Me.NumericUpDown31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox68
        '
        Me.PictureBox68.BackColor = System.Drawing.Color.Silver
        Me.PictureBox68.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox68.Name = "PictureBox68"
        Me.PictureBox68.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox68.TabIndex = 128
        Me.PictureBox68.TabStop = False
        '
        'Label399
        '
        Me.Label399.BackColor = System.Drawing.Color.Silver
        Me.Label399.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label399.Location = New System.Drawing.Point(0, 0)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(328, 16)
        Me.Label399.TabIndex = 0
        Me.Label399.Text = "             Finestra Tipo 3"
        Me.Label399.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Panel113
        '
        Me.Panel113.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel113.BackColor = System.Drawing.SystemColors.Control
        Me.Panel113.Controls.Add(Me.CheckBox39)
        Me.Panel113.Controls.Add(Me.PictureBox87)
        Me.Panel113.Controls.Add(Me.PictureBox69)
        Me.Panel113.Controls.Add(Me.TextBox311)
        Me.Panel113.Controls.Add(Me.TextBox312)
        Me.Panel113.Controls.Add(Me.Label400)
        Me.Panel113.Controls.Add(Me.Label401)
        Me.Panel113.Controls.Add(Me.TextBox313)
        Me.Panel113.Controls.Add(Me.Button132)
        Me.Panel113.Controls.Add(Me.Button133)
        Me.Panel113.Controls.Add(Me.Label402)
        Me.Panel113.Controls.Add(Me.Label403)
        Me.Panel113.Controls.Add(Me.NumericUpDown32)
        Me.Panel113.Location = New System.Drawing.Point(8, 40)
        Me.Panel113.Name = "Panel113"
        Me.Panel113.Size = New System.Drawing.Size(344, 224)
        Me.Panel113.TabIndex = 125
        '
        'CheckBox39
        '
        Me.CheckBox39.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox39.TabIndex = 131
        Me.CheckBox39.Text = "Aggetto Orizzontale"
        '
        'PictureBox87
        '
        Me.PictureBox87.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox87.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox87.Name = "PictureBox87"
        Me.PictureBox87.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox87.TabIndex = 128
        Me.PictureBox87.TabStop = False
        '
        'PictureBox69
        '
        Me.PictureBox69.BackColor = System.Drawing.Color.Silver
        Me.PictureBox69.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox69.Name = "PictureBox69"
        Me.PictureBox69.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox69.TabIndex = 127
        Me.PictureBox69.TabStop = False
        '
        'TextBox311
        '
        Me.TextBox311.Location = New System.Drawing.Point(200, 192)
        Me.TextBox311.Name = "TextBox311"
        Me.TextBox311.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox311.Size = New System.Drawing.Size(48, 20)
        Me.TextBox311.TabIndex = 126
        Me.TextBox311.Text = ""
        Me.TextBox311.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox312
        '
        Me.TextBox312.Location = New System.Drawing.Point(288, 112)
        Me.TextBox312.Name = "TextBox312"
        Me.TextBox312.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox312.Size = New System.Drawing.Size(48, 20)
        Me.TextBox312.TabIndex = 125
        Me.TextBox312.Text = ""
        Me.TextBox312.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label400
        '
        Me.Label400.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label400.Location = New System.Drawing.Point(280, 32)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(8, 8)
        Me.Label400.TabIndex = 120
        Me.Label400.Text = "2"
        Me.Label400.Visible = False
        '
        'Label401
        '
        Me.Label401.Location = New System.Drawing.Point(264, 32)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(24, 24)
        Me.Label401.TabIndex = 119
        Me.Label401.Text = "m"
        Me.Label401.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label401.Visible = False
        '
        'TextBox313
        '
        Me.TextBox313.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox313.Location = New System.Drawing.Point(216, 32)
        Me.TextBox313.Name = "TextBox313"
        Me.TextBox313.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox313.Size = New System.Drawing.Size(48, 20)
        Me.TextBox313.TabIndex = 118
        Me.TextBox313.Text = ""
        Me.TextBox313.Visible = False
        '
        'Button132
        '
        Me.Button132.BackColor = System.Drawing.Color.Silver
        Me.Button132.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button132.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button132.Location = New System.Drawing.Point(328, 0)
        Me.Button132.Name = "Button132"
        Me.Button132.Size = New System.Drawing.Size(16, 16)
        Me.Button132.TabIndex = 1
        Me.Button132.Text = ">"
        '
        'Button133
        '
        Me.Button133.BackColor = System.Drawing.Color.Silver
        Me.Button133.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button133.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button133.Location = New System.Drawing.Point(328, 0)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(16, 16)
        Me.Button133.TabIndex = 68
        Me.Button133.Text = "<"
        '
        'Label402
        '
        Me.Label402.BackColor = System.Drawing.Color.Silver
        Me.Label402.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label402.Location = New System.Drawing.Point(0, 0)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(328, 16)
        Me.Label402.TabIndex = 0
        Me.Label402.Text = "             Finestra Tipo 2"
        Me.Label402.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label403
        '
        Me.Label403.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label403.Location = New System.Drawing.Point(16, 32)
        Me.Label403.Name = "Label403"
        Me.Label403.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label403.Size = New System.Drawing.Size(80, 24)
        Me.Label403.TabIndex = 89
        Me.Label403.Text = "Numero infissi"
        Me.Label403.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown32
        '
        Me.NumericUpDown32.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.NumericUpDown32.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown32.TabIndex = 103
        Me.NumericUpDown32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel114
        '
        Me.Panel114.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel114.BackColor = System.Drawing.SystemColors.Control
        Me.Panel114.Controls.Add(Me.CheckBox40)
        Me.Panel114.Controls.Add(Me.PictureBox71)
        Me.Panel114.Controls.Add(Me.TextBox314)
        Me.Panel114.Controls.Add(Me.TextBox315)
        Me.Panel114.Controls.Add(Me.Label404)
        Me.Panel114.Controls.Add(Me.Label405)
        Me.Panel114.Controls.Add(Me.TextBox316)
        Me.Panel114.Controls.Add(Me.Button134)
        Me.Panel114.Controls.Add(Me.Button135)
        Me.Panel114.Controls.Add(Me.Label406)
        Me.Panel114.Controls.Add(Me.NumericUpDown33)
        Me.Panel114.Controls.Add(Me.PictureBox72)
        Me.Panel114.Controls.Add(Me.Label407)
        Me.Panel114.Location = New System.Drawing.Point(8, 24)
        Me.Panel114.Name = "Panel114"
        Me.Panel114.Size = New System.Drawing.Size(344, 224)
        Me.Panel114.TabIndex = 121
        '
        'CheckBox40
        '
        Me.CheckBox40.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox40.TabIndex = 131
        Me.CheckBox40.Text = "Aggetto Orizzontale"
        '
        'PictureBox71
        '
        Me.PictureBox71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox71.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox71.Name = "PictureBox71"
        Me.PictureBox71.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox71.TabIndex = 127
        Me.PictureBox71.TabStop = False
        '
        'TextBox314
        '
        Me.TextBox314.Location = New System.Drawing.Point(200, 192)
        Me.TextBox314.Name = "TextBox314"
        Me.TextBox314.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox314.Size = New System.Drawing.Size(48, 20)
        Me.TextBox314.TabIndex = 126
        Me.TextBox314.Text = ""
        Me.TextBox314.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox315
        '
        Me.TextBox315.Location = New System.Drawing.Point(288, 112)
        Me.TextBox315.Name = "TextBox315"
        Me.TextBox315.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox315.Size = New System.Drawing.Size(48, 20)
        Me.TextBox315.TabIndex = 125
        Me.TextBox315.Text = ""
        Me.TextBox315.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label404
        '
        Me.Label404.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label404.Location = New System.Drawing.Point(280, 32)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(8, 8)
        Me.Label404.TabIndex = 120
        Me.Label404.Text = "2"
        Me.Label404.Visible = False
        '
        'Label405
        '
        Me.Label405.Location = New System.Drawing.Point(264, 32)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(24, 24)
        Me.Label405.TabIndex = 119
        Me.Label405.Text = "m"
        Me.Label405.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label405.Visible = False
        '
        'TextBox316
        '
        Me.TextBox316.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox316.Location = New System.Drawing.Point(216, 32)
        Me.TextBox316.Name = "TextBox316"
        Me.TextBox316.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox316.Size = New System.Drawing.Size(48, 20)
        Me.TextBox316.TabIndex = 118
        Me.TextBox316.Text = ""
        Me.TextBox316.Visible = False
        '
        'Button134
        '
        Me.Button134.BackColor = System.Drawing.Color.Silver
        Me.Button134.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button134.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button134.Location = New System.Drawing.Point(328, 0)
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(16, 16)
        Me.Button134.TabIndex = 1
        Me.Button134.Text = ">"
        '
        'Button135
        '
        Me.Button135.BackColor = System.Drawing.Color.Silver
        Me.Button135.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button135.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button135.Location = New System.Drawing.Point(328, 0)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(16, 16)
        Me.Button135.TabIndex = 68
        Me.Button135.Text = "<"
        '
        'Label406
        '
        Me.Label406.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label406.Location = New System.Drawing.Point(16, 32)
        Me.Label406.Name = "Label406"
        Me.Label406.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label406.Size = New System.Drawing.Size(80, 24)
        Me.Label406.TabIndex = 89
        Me.Label406.Text = "Numero infissi"
        Me.Label406.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown33
        '
        Me.NumericUpDown33.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown33.Name = "NumericUpDown33"
        Me.NumericUpDown33.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown33.TabIndex = 103
        Me.NumericUpDown33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox72
        '
        Me.PictureBox72.BackColor = System.Drawing.Color.Silver
        Me.PictureBox72.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox72.Name = "PictureBox72"
        Me.PictureBox72.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox72.TabIndex = 124
        Me.PictureBox72.TabStop = False
        '
        'Label407
        '
        Me.Label407.BackColor = System.Drawing.Color.Silver
        Me.Label407.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label407.Location = New System.Drawing.Point(0, 0)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(328, 16)
        Me.Label407.TabIndex = 0
        Me.Label407.Text = "             Finestra Tipo 1"
        Me.Label407.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.TextBox378)
        Me.GroupBox48.Controls.Add(Me.Label458)
        Me.GroupBox48.Controls.Add(Me.Label408)
        Me.GroupBox48.Controls.Add(Me.Label409)
        Me.GroupBox48.Controls.Add(Me.TextBox317)
        Me.GroupBox48.Controls.Add(Me.Panel115)
        Me.GroupBox48.Controls.Add(Me.Panel116)
        Me.GroupBox48.Controls.Add(Me.Panel117)
        Me.GroupBox48.Controls.Add(Me.Panel118)
        Me.GroupBox48.Controls.Add(Me.Panel119)
        Me.GroupBox48.Location = New System.Drawing.Point(288, 24)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(360, 336)
        Me.GroupBox48.TabIndex = 9
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "Esposizione Ovest"
        Me.GroupBox48.Visible = False
        '
        'TextBox378
        '
        Me.TextBox378.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox378.Location = New System.Drawing.Point(176, 312)
        Me.TextBox378.Name = "TextBox378"
        Me.TextBox378.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox378.Size = New System.Drawing.Size(48, 20)
        Me.TextBox378.TabIndex = 132
        Me.TextBox378.Text = ""
        Me.TextBox378.Visible = False
        '
        'Label458
        '
        Me.Label458.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label458.Location = New System.Drawing.Point(24, 312)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(104, 16)
        Me.Label458.TabIndex = 130
        Me.Label458.Text = "Quote in m"
        '
        'Label408
        '
        Me.Label408.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label408.Location = New System.Drawing.Point(344, 312)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(8, 8)
        Me.Label408.TabIndex = 124
        Me.Label408.Text = "2"
        Me.Label408.Visible = False
        '
        'Label409
        '
        Me.Label409.Location = New System.Drawing.Point(296, 312)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(56, 24)
        Me.Label409.TabIndex = 123
        Me.Label409.Text = "totale m"
        Me.Label409.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label409.Visible = False
        '
        'TextBox317
        '
        Me.TextBox317.Location = New System.Drawing.Point(248, 312)
        Me.TextBox317.Name = "TextBox317"
        Me.TextBox317.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox317.Size = New System.Drawing.Size(48, 20)
        Me.TextBox317.TabIndex = 122
        Me.TextBox317.Text = ""
        Me.TextBox317.Visible = False
        '
        'Panel115
        '
        Me.Panel115.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel115.BackColor = System.Drawing.SystemColors.Control
        Me.Panel115.Controls.Add(Me.CheckBox41)
        Me.Panel115.Controls.Add(Me.PictureBox74)
        Me.Panel115.Controls.Add(Me.TextBox362)
        Me.Panel115.Controls.Add(Me.TextBox361)
        Me.Panel115.Controls.Add(Me.PictureBox73)
        Me.Panel115.Controls.Add(Me.TextBox318)
        Me.Panel115.Controls.Add(Me.TextBox319)
        Me.Panel115.Controls.Add(Me.Label410)
        Me.Panel115.Controls.Add(Me.Label411)
        Me.Panel115.Controls.Add(Me.TextBox320)
        Me.Panel115.Controls.Add(Me.Button136)
        Me.Panel115.Controls.Add(Me.Button137)
        Me.Panel115.Controls.Add(Me.Label412)
        Me.Panel115.Controls.Add(Me.Label413)
        Me.Panel115.Controls.Add(Me.NumericUpDown34)
        Me.Panel115.Location = New System.Drawing.Point(8, 88)
        Me.Panel115.Name = "Panel115"
        Me.Panel115.Size = New System.Drawing.Size(344, 224)
        Me.Panel115.TabIndex = 128
        '
        'CheckBox41
        '
        Me.CheckBox41.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox41.TabIndex = 132
        Me.CheckBox41.Text = "Aggetto Orizzontale"
        '
        'PictureBox74
        '
        Me.PictureBox74.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox74.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox74.Name = "PictureBox74"
        Me.PictureBox74.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox74.TabIndex = 131
        Me.PictureBox74.TabStop = False
        '
        'TextBox362
        '
        Me.TextBox362.Location = New System.Drawing.Point(288, 112)
        Me.TextBox362.Name = "TextBox362"
        Me.TextBox362.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox362.Size = New System.Drawing.Size(48, 20)
        Me.TextBox362.TabIndex = 130
        Me.TextBox362.Text = ""
        Me.TextBox362.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox361
        '
        Me.TextBox361.Location = New System.Drawing.Point(200, 192)
        Me.TextBox361.Name = "TextBox361"
        Me.TextBox361.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox361.Size = New System.Drawing.Size(48, 20)
        Me.TextBox361.TabIndex = 129
        Me.TextBox361.Text = ""
        Me.TextBox361.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox73
        '
        Me.PictureBox73.BackColor = System.Drawing.Color.Silver
        Me.PictureBox73.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox73.Name = "PictureBox73"
        Me.PictureBox73.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox73.TabIndex = 128
        Me.PictureBox73.TabStop = False
        '
        'TextBox318
        '
        Me.TextBox318.Location = New System.Drawing.Point(40, 192)
        Me.TextBox318.Name = "TextBox318"
        Me.TextBox318.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox318.Size = New System.Drawing.Size(48, 20)
        Me.TextBox318.TabIndex = 123
        Me.TextBox318.Text = "0"
        Me.TextBox318.Visible = False
        '
        'TextBox319
        '
        Me.TextBox319.Location = New System.Drawing.Point(40, 120)
        Me.TextBox319.Name = "TextBox319"
        Me.TextBox319.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox319.Size = New System.Drawing.Size(48, 20)
        Me.TextBox319.TabIndex = 122
        Me.TextBox319.Text = "0"
        Me.TextBox319.Visible = False
        '
        'Label410
        '
        Me.Label410.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label410.Location = New System.Drawing.Point(280, 32)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(8, 8)
        Me.Label410.TabIndex = 120
        Me.Label410.Text = "2"
        Me.Label410.Visible = False
        '
        'Label411
        '
        Me.Label411.Location = New System.Drawing.Point(264, 32)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(24, 24)
        Me.Label411.TabIndex = 119
        Me.Label411.Text = "m"
        Me.Label411.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label411.Visible = False
        '
        'TextBox320
        '
        Me.TextBox320.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox320.Location = New System.Drawing.Point(216, 32)
        Me.TextBox320.Name = "TextBox320"
        Me.TextBox320.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox320.Size = New System.Drawing.Size(48, 20)
        Me.TextBox320.TabIndex = 118
        Me.TextBox320.Text = ""
        Me.TextBox320.Visible = False
        '
        'Button136
        '
        Me.Button136.BackColor = System.Drawing.Color.Silver
        Me.Button136.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button136.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button136.Location = New System.Drawing.Point(328, 0)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(16, 16)
        Me.Button136.TabIndex = 1
        Me.Button136.Text = ">"
        '
        'Button137
        '
        Me.Button137.BackColor = System.Drawing.Color.Silver
        Me.Button137.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button137.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button137.Location = New System.Drawing.Point(328, 0)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(16, 16)
        Me.Button137.TabIndex = 68
        Me.Button137.Text = "<"
        '
        'Label412
        '
        Me.Label412.BackColor = System.Drawing.Color.Silver
        Me.Label412.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label412.Location = New System.Drawing.Point(0, 0)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(328, 16)
        Me.Label412.TabIndex = 0
        Me.Label412.Text = "             Finestra Tipo 5"
        Me.Label412.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label413
        '
        Me.Label413.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label413.Location = New System.Drawing.Point(16, 32)
        Me.Label413.Name = "Label413"
        Me.Label413.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label413.Size = New System.Drawing.Size(80, 24)
        Me.Label413.TabIndex = 89
        Me.Label413.Text = "Numero infissi"
        Me.Label413.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown34
        '
        Me.NumericUpDown34.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown34.Name = "NumericUpDown34"
        Me.NumericUpDown34.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown34.TabIndex = 103
        Me.NumericUpDown34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel116
        '
        Me.Panel116.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel116.BackColor = System.Drawing.SystemColors.Control
        Me.Panel116.Controls.Add(Me.CheckBox42)
        Me.Panel116.Controls.Add(Me.PictureBox60)
    End Sub

#End Region

End Class

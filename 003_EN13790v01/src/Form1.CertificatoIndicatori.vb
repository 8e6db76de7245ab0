Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Imports System.Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        '
        'Label527
        '
        Me.Label527.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label527.ForeColor = System.Drawing.Color.DimGray
        Me.Label527.Location = New System.Drawing.Point(64, 152)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(8, 16)
        Me.Label527.TabIndex = 128
        Me.Label527.Text = "E"
        Me.Label527.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label504
        '
        Me.Label504.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label504.ForeColor = System.Drawing.Color.DimGray
        Me.Label504.Location = New System.Drawing.Point(208, 392)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(24, 8)
        Me.Label504.TabIndex = 127
        Me.Label504.Text = "FV"
        '
        'Label506
        '
        Me.Label506.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label506.ForeColor = System.Drawing.Color.DimGray
        Me.Label506.Location = New System.Drawing.Point(192, 384)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(24, 16)
        Me.Label506.TabIndex = 126
        Me.Label506.Text = "E"
        Me.Label506.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label497
        '
        Me.Label497.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label497.ForeColor = System.Drawing.Color.DimGray
        Me.Label497.Location = New System.Drawing.Point(72, 392)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(24, 8)
        Me.Label497.TabIndex = 125
        Me.Label497.Text = "ST"
        '
        'Label498
        '
        Me.Label498.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label498.ForeColor = System.Drawing.Color.DimGray
        Me.Label498.Location = New System.Drawing.Point(48, 384)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(40, 16)
        Me.Label498.TabIndex = 124
        Me.Label498.Text = "E"
        Me.Label498.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label464
        '
        Me.Label464.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label464.ForeColor = System.Drawing.Color.DimGray
        Me.Label464.Location = New System.Drawing.Point(344, 392)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(24, 8)
        Me.Label464.TabIndex = 123
        Me.Label464.Text = "FER"
        '
        'Label488
        '
        Me.Label488.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label488.ForeColor = System.Drawing.Color.DimGray
        Me.Label488.Location = New System.Drawing.Point(328, 384)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(24, 16)
        Me.Label488.TabIndex = 122
        Me.Label488.Text = "E"
        Me.Label488.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox54
        '
        Me.TextBox54.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox54.Enabled = False
        Me.TextBox54.Location = New System.Drawing.Point(368, 384)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(64, 20)
        Me.TextBox54.TabIndex = 120
        Me.TextBox54.TabStop = False
        Me.TextBox54.Text = ""
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox52
        '
        Me.TextBox52.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox52.Enabled = False
        Me.TextBox52.Location = New System.Drawing.Point(232, 384)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(64, 20)
        Me.TextBox52.TabIndex = 1
        Me.TextBox52.Text = ""
        Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox51
        '
        Me.TextBox51.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox51.Enabled = False
        Me.TextBox51.Location = New System.Drawing.Point(232, 312)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(64, 20)
        Me.TextBox51.TabIndex = 117
        Me.TextBox51.TabStop = False
        Me.TextBox51.Text = ""
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label279
        '
        Me.Label279.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label279.ForeColor = System.Drawing.Color.DimGray
        Me.Label279.Location = New System.Drawing.Point(208, 320)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(24, 8)
        Me.Label279.TabIndex = 115
        Me.Label279.Text = "EPW"
        '
        'Label280
        '
        Me.Label280.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.ForeColor = System.Drawing.Color.DimGray
        Me.Label280.Location = New System.Drawing.Point(72, 320)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(22, 8)
        Me.Label280.TabIndex = 114
        Me.Label280.Text = "EPH"
        '
        'Label276
        '
        Me.Label276.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label276.ForeColor = System.Drawing.Color.DimGray
        Me.Label276.Location = New System.Drawing.Point(352, 240)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(8, 8)
        Me.Label276.TabIndex = 111
        Me.Label276.Text = "T"
        '
        'Label278
        '
        Me.Label278.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label278.ForeColor = System.Drawing.Color.DimGray
        Me.Label278.Location = New System.Drawing.Point(368, 216)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(64, 8)
        Me.Label278.TabIndex = 110
        Me.Label278.Text = "Totale"
        Me.Label278.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label275
        '
        Me.Label275.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label275.ForeColor = System.Drawing.Color.DimGray
        Me.Label275.Location = New System.Drawing.Point(216, 240)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(16, 8)
        Me.Label275.TabIndex = 109
        Me.Label275.Text = "W"
        '
        'Label273
        '
        Me.Label273.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label273.ForeColor = System.Drawing.Color.Red
        Me.Label273.Location = New System.Drawing.Point(80, 240)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(8, 8)
        Me.Label273.TabIndex = 108
        Me.Label273.Text = "H"
        '
        'Label259
        '
        Me.Label259.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.ForeColor = System.Drawing.Color.DimGray
        Me.Label259.Location = New System.Drawing.Point(344, 160)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(8, 8)
        Me.Label259.TabIndex = 107
        Me.Label259.Text = "C"
        '
        'Label258
        '
        Me.Label258.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.ForeColor = System.Drawing.Color.DimGray
        Me.Label258.Location = New System.Drawing.Point(208, 160)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(16, 8)
        Me.Label258.TabIndex = 106
        Me.Label258.Text = "W"
        '
        'Label256
        '
        Me.Label256.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.ForeColor = System.Drawing.Color.DimGray
        Me.Label256.Location = New System.Drawing.Point(72, 160)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(8, 8)
        Me.Label256.TabIndex = 105
        Me.Label256.Text = "H"
        '
        'Label554
        '
        Me.Label554.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label554.ForeColor = System.Drawing.Color.DimGray
        Me.Label554.Location = New System.Drawing.Point(488, 448)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(8, 8)
        Me.Label554.TabIndex = 103
        Me.Label554.Text = "2"
        '
        'Label555
        '
        Me.Label555.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label555.ForeColor = System.Drawing.Color.DimGray
        Me.Label555.Location = New System.Drawing.Point(464, 448)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(24, 24)
        Me.Label555.TabIndex = 102
        Me.Label555.Text = "kg/m"
        Me.Label555.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label550
        '
        Me.Label550.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label550.ForeColor = System.Drawing.Color.DimGray
        Me.Label550.Location = New System.Drawing.Point(496, 384)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(8, 8)
        Me.Label550.TabIndex = 101
        Me.Label550.Text = "2"
        '
        'Label552
        '
        Me.Label552.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label552.ForeColor = System.Drawing.Color.DimGray
        Me.Label552.Location = New System.Drawing.Point(464, 384)
        Me.Label552.Name = "Label552"
        Me.Label552.Size = New System.Drawing.Size(32, 24)
        Me.Label552.TabIndex = 100
        Me.Label552.Text = "kWh/m"
        Me.Label552.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label229
        '
        Me.Label229.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.ForeColor = System.Drawing.Color.DimGray
        Me.Label229.Location = New System.Drawing.Point(496, 232)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(8, 8)
        Me.Label229.TabIndex = 99
        Me.Label229.Text = "2"
        '
        'Label246
        '
        Me.Label246.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.ForeColor = System.Drawing.Color.DimGray
        Me.Label246.Location = New System.Drawing.Point(464, 232)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(32, 24)
        Me.Label246.TabIndex = 98
        Me.Label246.Text = "kWh/m"
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label633
        '
        Me.Label633.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label633.ForeColor = System.Drawing.Color.DimGray
        Me.Label633.Location = New System.Drawing.Point(464, 312)
        Me.Label633.Name = "Label633"
        Me.Label633.Size = New System.Drawing.Size(24, 24)
        Me.Label633.TabIndex = 96
        Me.Label633.Text = "kWh"
        Me.Label633.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label638
        '
        Me.Label638.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label638.ForeColor = System.Drawing.Color.DimGray
        Me.Label638.Location = New System.Drawing.Point(496, 152)
        Me.Label638.Name = "Label638"
        Me.Label638.Size = New System.Drawing.Size(8, 8)
        Me.Label638.TabIndex = 95
        Me.Label638.Text = "2"
        '
        'Label639
        '
        Me.Label639.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label639.ForeColor = System.Drawing.Color.DimGray
        Me.Label639.Location = New System.Drawing.Point(464, 152)
        Me.Label639.Name = "Label639"
        Me.Label639.Size = New System.Drawing.Size(32, 24)
        Me.Label639.TabIndex = 94
        Me.Label639.Text = "kWh/m"
        Me.Label639.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label121
        '
        Me.Label121.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label121.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Red
        Me.Label121.Location = New System.Drawing.Point(416, 424)
        Me.Label121.Name = "Label121"
        Me.Label121.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label121.Size = New System.Drawing.Size(112, 12)
        Me.Label121.TabIndex = 93
        Me.Label121.Text = "Riscaldamento"
        Me.Label121.Visible = False
        '
        'TextBox431
        '
        Me.TextBox431.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox431.Enabled = False
        Me.TextBox431.Location = New System.Drawing.Point(368, 232)
        Me.TextBox431.Name = "TextBox431"
        Me.TextBox431.Size = New System.Drawing.Size(64, 20)
        Me.TextBox431.TabIndex = 92
        Me.TextBox431.TabStop = False
        Me.TextBox431.Text = ""
        Me.TextBox431.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label548
        '
        Me.Label548.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label548.ForeColor = System.Drawing.Color.DimGray
        Me.Label548.Location = New System.Drawing.Point(232, 136)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(64, 8)
        Me.Label548.TabIndex = 90
        Me.Label548.Text = "ACS"
        Me.Label548.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox430
        '
        Me.TextBox430.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox430.Enabled = False
        Me.TextBox430.Location = New System.Drawing.Point(368, 152)
        Me.TextBox430.Name = "TextBox430"
        Me.TextBox430.Size = New System.Drawing.Size(64, 20)
        Me.TextBox430.TabIndex = 89
        Me.TextBox430.TabStop = False
        Me.TextBox430.Text = ""
        Me.TextBox430.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label569
        '
        Me.Label569.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label569.ForeColor = System.Drawing.Color.Brown
        Me.Label569.Location = New System.Drawing.Point(120, 424)
        Me.Label569.Name = "Label569"
        Me.Label569.Size = New System.Drawing.Size(32, 16)
        Me.Label569.TabIndex = 88
        Me.Label569.Text = "2 eq"
        Me.Label569.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TextBox415
        '
        Me.TextBox415.BackColor = System.Drawing.Color.Beige
        Me.TextBox415.Enabled = False
        Me.TextBox415.Font = New System.Drawing.Font("Times New Roman", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox415.Location = New System.Drawing.Point(200, 16)
        Me.TextBox415.Multiline = True
        Me.TextBox415.Name = "TextBox415"
        Me.TextBox415.ReadOnly = True
        Me.TextBox415.Size = New System.Drawing.Size(128, 80)
        Me.TextBox415.TabIndex = 87
        Me.TextBox415.TabStop = False
        Me.TextBox415.Text = ""
        Me.TextBox415.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox415.Visible = False
        '
        'TextBox413
        '
        Me.TextBox413.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox413.Enabled = False
        Me.TextBox413.Location = New System.Drawing.Point(232, 232)
        Me.TextBox413.Name = "TextBox413"
        Me.TextBox413.Size = New System.Drawing.Size(64, 20)
        Me.TextBox413.TabIndex = 82
        Me.TextBox413.TabStop = False
        Me.TextBox413.Text = ""
        Me.TextBox413.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox414
        '
        Me.TextBox414.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox414.Enabled = False
        Me.TextBox414.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox414.ForeColor = System.Drawing.Color.Red
        Me.TextBox414.Location = New System.Drawing.Point(96, 232)
        Me.TextBox414.Name = "TextBox414"
        Me.TextBox414.Size = New System.Drawing.Size(64, 20)
        Me.TextBox414.TabIndex = 79
        Me.TextBox414.TabStop = False
        Me.TextBox414.Text = ""
        Me.TextBox414.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label562
        '
        Me.Label562.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label562.ForeColor = System.Drawing.Color.Brown
        Me.Label562.Location = New System.Drawing.Point(16, 184)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(288, 24)
        Me.Label562.TabIndex = 78
        Me.Label562.Text = "Fabbisogno di Energia Primaria specifico"
        Me.Label562.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox412
        '
        Me.TextBox412.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox412.Enabled = False
        Me.TextBox412.Location = New System.Drawing.Point(96, 448)
        Me.TextBox412.Name = "TextBox412"
        Me.TextBox412.Size = New System.Drawing.Size(64, 20)
        Me.TextBox412.TabIndex = 75
        Me.TextBox412.TabStop = False
        Me.TextBox412.Text = ""
        Me.TextBox412.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox411
        '
        Me.TextBox411.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox411.Enabled = False
        Me.TextBox411.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox411.Location = New System.Drawing.Point(96, 384)
        Me.TextBox411.Name = "TextBox411"
        Me.TextBox411.Size = New System.Drawing.Size(64, 20)
        Me.TextBox411.TabIndex = 0
        Me.TextBox411.Text = ""
        Me.TextBox411.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label557
        '
        Me.Label557.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label557.ForeColor = System.Drawing.Color.Brown
        Me.Label557.Location = New System.Drawing.Point(16, 416)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(120, 24)
        Me.Label557.TabIndex = 70
        Me.Label557.Text = "Emissioni di CO"
        Me.Label557.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label556
        '
        Me.Label556.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label556.ForeColor = System.Drawing.Color.Brown
        Me.Label556.Location = New System.Drawing.Point(16, 344)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(472, 24)
        Me.Label556.TabIndex = 69
        Me.Label556.Text = "Contributo energetico specifico da Rinnovabile"
        Me.Label556.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox410
        '
        Me.TextBox410.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox410.Enabled = False
        Me.TextBox410.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox410.Location = New System.Drawing.Point(96, 312)
        Me.TextBox410.Name = "TextBox410"
        Me.TextBox410.Size = New System.Drawing.Size(64, 20)
        Me.TextBox410.TabIndex = 66
        Me.TextBox410.TabStop = False
        Me.TextBox410.Text = ""
        Me.TextBox410.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label551
        '
        Me.Label551.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label551.ForeColor = System.Drawing.Color.Brown
        Me.Label551.Location = New System.Drawing.Point(16, 264)
        Me.Label551.Name = "Label551"
        Me.Label551.Size = New System.Drawing.Size(272, 24)
        Me.Label551.TabIndex = 63
        Me.Label551.Text = "Fabbisogno di Energia Primaria totale"
        Me.Label551.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label547
        '
        Me.Label547.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label547.ForeColor = System.Drawing.Color.DimGray
        Me.Label547.Location = New System.Drawing.Point(352, 136)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(96, 8)
        Me.Label547.TabIndex = 62
        Me.Label547.Text = "Raffrescamento"
        Me.Label547.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox408
        '
        Me.TextBox408.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox408.Enabled = False
        Me.TextBox408.Location = New System.Drawing.Point(232, 152)
        Me.TextBox408.Name = "TextBox408"
        Me.TextBox408.Size = New System.Drawing.Size(64, 20)
        Me.TextBox408.TabIndex = 60
        Me.TextBox408.TabStop = False
        Me.TextBox408.Text = ""
        Me.TextBox408.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label549
        '
        Me.Label549.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label549.ForeColor = System.Drawing.Color.DimGray
        Me.Label549.Location = New System.Drawing.Point(80, 136)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(96, 8)
        Me.Label549.TabIndex = 59
        Me.Label549.Text = "Riscaldamento"
        Me.Label549.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox409
        '
        Me.TextBox409.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox409.Enabled = False
        Me.TextBox409.Location = New System.Drawing.Point(96, 152)
        Me.TextBox409.Name = "TextBox409"
        Me.TextBox409.Size = New System.Drawing.Size(64, 20)
        Me.TextBox409.TabIndex = 57
        Me.TextBox409.TabStop = False
        Me.TextBox409.Text = ""
        Me.TextBox409.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label546
        '
        Me.Label546.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label546.ForeColor = System.Drawing.Color.Brown
        Me.Label546.Location = New System.Drawing.Point(16, 104)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(360, 24)
        Me.Label546.TabIndex = 41
        Me.Label546.Text = "Fabbisogno di Energia Netta specifico dell'involucro"
        Me.Label546.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox115
        '
        Me.PictureBox115.Image = CType(resources.GetObject("PictureBox115.Image"), System.Drawing.Image)
        Me.PictureBox115.Location = New System.Drawing.Point(392, 8)
        Me.PictureBox115.Name = "PictureBox115"
        Me.PictureBox115.Size = New System.Drawing.Size(136, 120)
        Me.PictureBox115.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox115.TabIndex = 143
        Me.PictureBox115.TabStop = False
        Me.PictureBox115.Visible = False
        '
        'PictureBox114
        '
        Me.PictureBox114.Image = CType(resources.GetObject("PictureBox114.Image"), System.Drawing.Image)
        Me.PictureBox114.Location = New System.Drawing.Point(392, 8)
        Me.PictureBox114.Name = "PictureBox114"
        Me.PictureBox114.Size = New System.Drawing.Size(136, 120)
        Me.PictureBox114.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox114.TabIndex = 142
        Me.PictureBox114.TabStop = False
        Me.PictureBox114.Visible = False
        '
        'PictureBox121
        '
        Me.PictureBox121.Image = CType(resources.GetObject("PictureBox121.Image"), System.Drawing.Image)
        Me.PictureBox121.Location = New System.Drawing.Point(392, 8)
        Me.PictureBox121.Name = "PictureBox121"
        Me.PictureBox121.Size = New System.Drawing.Size(136, 120)
        Me.PictureBox121.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox121.TabIndex = 149
        Me.PictureBox121.TabStop = False
        Me.PictureBox121.Visible = False
        '
        'PictureBox120
        '
        Me.PictureBox120.Image = CType(resources.GetObject("PictureBox120.Image"), System.Drawing.Image)
        Me.PictureBox120.Location = New System.Drawing.Point(392, 8)
        Me.PictureBox120.Name = "PictureBox120"
        Me.PictureBox120.Size = New System.Drawing.Size(136, 120)
        Me.PictureBox120.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox120.TabIndex = 148
        Me.PictureBox120.TabStop = False
        Me.PictureBox120.Visible = False
        '
        'PictureBox119
        '
        Me.PictureBox119.Image = CType(resources.GetObject("PictureBox119.Image"), System.Drawing.Image)
        Me.PictureBox119.Location = New System.Drawing.Point(392, 8)
        Me.PictureBox119.Name = "PictureBox119"
        Me.PictureBox119.Size = New System.Drawing.Size(136, 120)
        Me.PictureBox119.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox119.TabIndex = 147
        Me.PictureBox119.TabStop = False
        Me.PictureBox119.Visible = False
        '
        'PictureBox118
        '
        Me.PictureBox118.Image = CType(resources.GetObject("PictureBox118.Image"), System.Drawing.Image)
        Me.PictureBox118.Location = New System.Drawing.Point(392, 8)
        Me.PictureBox118.Name = "PictureBox118"
        Me.PictureBox118.Size = New System.Drawing.Size(136, 120)
        Me.PictureBox118.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox118.TabIndex = 146
        Me.PictureBox118.TabStop = False
        Me.PictureBox118.Visible = False
        '
        'PictureBox117
        '
        Me.PictureBox117.Image = CType(resources.GetObject("PictureBox117.Image"), System.Drawing.Image)
        Me.PictureBox117.Location = New System.Drawing.Point(392, 8)
        Me.PictureBox117.Name = "PictureBox117"
        Me.PictureBox117.Size = New System.Drawing.Size(136, 120)
        Me.PictureBox117.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox117.TabIndex = 145
        Me.PictureBox117.TabStop = False
        Me.PictureBox117.Visible = False
        '
        'PictureBox116
        '
        Me.PictureBox116.Image = CType(resources.GetObject("PictureBox116.Image"), System.Drawing.Image)
        Me.PictureBox116.Location = New System.Drawing.Point(392, 8)
        Me.PictureBox116.Name = "PictureBox116"
        Me.PictureBox116.Size = New System.Drawing.Size(136, 120)
        Me.PictureBox116.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox116.TabIndex = 144
        Me.PictureBox116.TabStop = False
        Me.PictureBox116.Visible = False
        '
        'Panel59
        '
        Me.Panel59.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel59.BackColor = System.Drawing.SystemColors.Control
        Me.Panel59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel59.Controls.Add(Me.Label138)
        Me.Panel59.Controls.Add(Me.Button47)
        Me.Panel59.Location = New System.Drawing.Point(8, 8)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(984, 496)
        Me.Panel59.TabIndex = 5
        Me.Panel59.Visible = False
        '
        'Label138
        '
        Me.Label138.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label138.Location = New System.Drawing.Point(336, 8)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(640, 40)
        Me.Label138.TabIndex = 37
        Me.Label138.Text = "Riscaldamento"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button47
        '
        Me.Button47.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button47.Image = CType(resources.GetObject("Button47.Image"), System.Drawing.Image)
        Me.Button47.Location = New System.Drawing.Point(920, 440)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(48, 40)
        Me.Button47.TabIndex = 36
        '
        'Panel60
        '
        Me.Panel60.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel60.BackColor = System.Drawing.Color.DarkGray
        Me.Panel60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel60.Controls.Add(Me.Label139)
        Me.Panel60.Location = New System.Drawing.Point(0, 0)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(752, 48)
        Me.Panel60.TabIndex = 9
        '
        'Label139
        '
        Me.Label139.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label139.Location = New System.Drawing.Point(288, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(456, 40)
        Me.Label139.TabIndex = 52
        Me.Label139.Text = "Certificazione Energetica"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label4.Location = New System.Drawing.Point(80, 576)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(304, 50)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "             REGIONE LOMBARDIA Certificazione ENergetica  degli EDifici"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox101
        '
        Me.PictureBox101.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox101.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox101.Image = CType(resources.GetObject("PictureBox101.Image"), System.Drawing.Image)
        Me.PictureBox101.Location = New System.Drawing.Point(0, 576)
        Me.PictureBox101.Name = "PictureBox101"
        Me.PictureBox101.Size = New System.Drawing.Size(80, 26)
        Me.PictureBox101.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox101.TabIndex = 28
        Me.PictureBox101.TabStop = False
        '
        'PictureBox102
        '
        Me.PictureBox102.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox102.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox102.Image = CType(resources.GetObject("PictureBox102.Image"), System.Drawing.Image)
        Me.PictureBox102.Location = New System.Drawing.Point(0, 602)
        Me.PictureBox102.Name = "PictureBox102"
        Me.PictureBox102.Size = New System.Drawing.Size(80, 24)
        Me.PictureBox102.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox102.TabIndex = 29
        Me.PictureBox102.TabStop = False
        '
        'Panel47
        '
        Me.Panel47.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel47.BackColor = System.Drawing.Color.DarkGray
        Me.Panel47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel47.Controls.Add(Me.Button159)
        Me.Panel47.Controls.Add(Me.Button70)
        Me.Panel47.Controls.Add(Me.Button71)
        Me.Panel47.Controls.Add(Me.Button31)
        Me.Panel47.Controls.Add(Me.Button33)
        Me.Panel47.Controls.Add(Me.Button34)
        Me.Panel47.Location = New System.Drawing.Point(752, 0)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(256, 48)
        Me.Panel47.TabIndex = 2
        Me.Panel47.TabStop = True
        Me.Panel47.Visible = False
        '
        'Button159
        '
        Me.Button159.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button159.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button159.Enabled = False
        Me.Button159.Image = CType(resources.GetObject("Button159.Image"), System.Drawing.Image)
        Me.Button159.Location = New System.Drawing.Point(208, 8)
        Me.Button159.Name = "Button159"
        Me.Button159.Size = New System.Drawing.Size(40, 32)
        Me.Button159.TabIndex = 204
        '
        'Panel48
        '
        Me.Panel48.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel48.AutoScroll = True
        Me.Panel48.BackColor = System.Drawing.Color.DarkGray
        Me.Panel48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel48.Controls.Add(Me.Panel79)
        Me.Panel48.Controls.Add(Me.Panel78)
        Me.Panel48.Controls.Add(Me.Panel53)
        Me.Panel48.Controls.Add(Me.Panel54)
        Me.Panel48.Controls.Add(Me.Panel52)
        Me.Panel48.Controls.Add(Me.Panel37)
        Me.Panel48.Location = New System.Drawing.Point(752, 56)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(256, 224)
        Me.Panel48.TabIndex = 13
        '
        'Panel79
        '
        Me.Panel79.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel79.AutoScroll = True
        Me.Panel79.BackColor = System.Drawing.SystemColors.Control
        Me.Panel79.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel79.Controls.Add(Me.Label721)
        Me.Panel79.Controls.Add(Me.Label720)
        Me.Panel79.Controls.Add(Me.Label719)
        Me.Panel79.Controls.Add(Me.Label718)
        Me.Panel79.Controls.Add(Me.Panel155)
        Me.Panel79.Controls.Add(Me.Label712)
        Me.Panel79.Controls.Add(Me.TextBox480)
        Me.Panel79.Controls.Add(Me.Label713)
        Me.Panel79.Controls.Add(Me.Label711)
        Me.Panel79.Controls.Add(Me.TextBox479)
        Me.Panel79.Controls.Add(Me.Label136)
        Me.Panel79.Controls.Add(Me.Label137)
        Me.Panel79.Controls.Add(Me.Label155)
        Me.Panel79.Controls.Add(Me.Label167)
        Me.Panel79.Controls.Add(Me.Label636)
        Me.Panel79.Controls.Add(Me.Label637)
        Me.Panel79.Controls.Add(Me.Label632)
        Me.Panel79.Controls.Add(Me.TextBox446)
        Me.Panel79.Controls.Add(Me.Label135)
        Me.Panel79.Controls.Add(Me.TextBox128)
        Me.Panel79.Controls.Add(Me.Label223)
        Me.Panel79.Controls.Add(Me.Label225)
        Me.Panel79.Controls.Add(Me.TextBox129)
        Me.Panel79.Controls.Add(Me.Label710)
        Me.Panel79.Location = New System.Drawing.Point(8, 8)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(232, 200)
        Me.Panel79.TabIndex = 4
        Me.Panel79.Visible = False
        '
        'Label721
        '
        Me.Label721.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label721.ForeColor = System.Drawing.Color.DimGray
        Me.Label721.Location = New System.Drawing.Point(56, 168)
        Me.Label721.Name = "Label721"
        Me.Label721.Size = New System.Drawing.Size(40, 16)
        Me.Label721.TabIndex = 89
        Me.Label721.Text = "FEP"
        Me.Label721.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label720
        '
        Me.Label720.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label720.ForeColor = System.Drawing.Color.DimGray
        Me.Label720.Location = New System.Drawing.Point(56, 144)
        Me.Label720.Name = "Label720"
        Me.Label720.Size = New System.Drawing.Size(40, 16)
        Me.Label720.TabIndex = 88
        Me.Label720.Text = "costi"
        Me.Label720.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label719
        '
        Me.Label719.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class

Imports System.Math
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Core
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb



Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'Button87
        '
        Me.Button87.Size = New System.Drawing.Size(16, 16)
        Me.Button87.TabIndex = 68
        Me.Button87.Text = "<"
        '
        'Label301
        '
        Me.Label301.BackColor = System.Drawing.Color.Silver
        Me.Label301.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label301.Location = New System.Drawing.Point(0, 0)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(328, 16)
        Me.Label301.TabIndex = 0
        Me.Label301.Text = "             Finestra Tipo 5"
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label302
        '
        Me.Label302.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label302.Location = New System.Drawing.Point(16, 32)
        Me.Label302.Name = "Label302"
        Me.Label302.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label302.Size = New System.Drawing.Size(80, 24)
        Me.Label302.TabIndex = 89
        Me.Label302.Text = "Numero infissi"
        Me.Label302.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown6.TabIndex = 103
        Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel91
        '
        Me.Panel91.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel91.BackColor = System.Drawing.SystemColors.Control
        Me.Panel91.Controls.Add(Me.CheckBox17)
        Me.Panel91.Controls.Add(Me.PictureBox26)
        Me.Panel91.Controls.Add(Me.PictureBox25)
        Me.Panel91.Controls.Add(Me.TextBox174)
        Me.Panel91.Controls.Add(Me.TextBox176)
        Me.Panel91.Controls.Add(Me.Label303)
        Me.Panel91.Controls.Add(Me.Label304)
        Me.Panel91.Controls.Add(Me.TextBox178)
        Me.Panel91.Controls.Add(Me.Button88)
        Me.Panel91.Controls.Add(Me.Button89)
        Me.Panel91.Controls.Add(Me.Label305)
        Me.Panel91.Controls.Add(Me.Label306)
        Me.Panel91.Controls.Add(Me.NumericUpDown7)
        Me.Panel91.Location = New System.Drawing.Point(8, 72)
        Me.Panel91.Name = "Panel91"
        Me.Panel91.Size = New System.Drawing.Size(344, 224)
        Me.Panel91.TabIndex = 127
        '
        'CheckBox17
        '
        Me.CheckBox17.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox17.TabIndex = 131
        Me.CheckBox17.Text = "Aggetto Orizzontale"
        '
        'PictureBox26
        '
        Me.PictureBox26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox26.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox26.TabIndex = 129
        Me.PictureBox26.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BackColor = System.Drawing.Color.Silver
        Me.PictureBox25.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox25.TabIndex = 128
        Me.PictureBox25.TabStop = False
        '
        'TextBox174
        '
        Me.TextBox174.Location = New System.Drawing.Point(200, 192)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox174.Size = New System.Drawing.Size(48, 20)
        Me.TextBox174.TabIndex = 126
        Me.TextBox174.Text = ""
        Me.TextBox174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox176
        '
        Me.TextBox176.Location = New System.Drawing.Point(288, 112)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox176.Size = New System.Drawing.Size(48, 20)
        Me.TextBox176.TabIndex = 125
        Me.TextBox176.Text = ""
        Me.TextBox176.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label303
        '
        Me.Label303.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label303.Location = New System.Drawing.Point(280, 32)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(8, 8)
        Me.Label303.TabIndex = 120
        Me.Label303.Text = "2"
        Me.Label303.Visible = False
        '
        'Label304
        '
        Me.Label304.Location = New System.Drawing.Point(264, 32)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(24, 24)
        Me.Label304.TabIndex = 119
        Me.Label304.Text = "m"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label304.Visible = False
        '
        'TextBox178
        '
        Me.TextBox178.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox178.Location = New System.Drawing.Point(216, 32)
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox178.Size = New System.Drawing.Size(48, 20)
        Me.TextBox178.TabIndex = 118
        Me.TextBox178.Text = ""
        Me.TextBox178.Visible = False
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.Color.Silver
        Me.Button88.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button88.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button88.Location = New System.Drawing.Point(328, 0)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(16, 16)
        Me.Button88.TabIndex = 1
        Me.Button88.Text = ">"
        '
        'Button89
        '
        Me.Button89.BackColor = System.Drawing.Color.Silver
        Me.Button89.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button89.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button89.Location = New System.Drawing.Point(328, 0)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(16, 16)
        Me.Button89.TabIndex = 68
        Me.Button89.Text = "<"
        '
        'Label305
        '
        Me.Label305.BackColor = System.Drawing.Color.Silver
        Me.Label305.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label305.Location = New System.Drawing.Point(0, 0)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(328, 16)
        Me.Label305.TabIndex = 0
        Me.Label305.Text = "             Finestra Tipo 4"
        Me.Label305.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label306
        '
        Me.Label306.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label306.Location = New System.Drawing.Point(16, 32)
        Me.Label306.Name = "Label306"
        Me.Label306.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label306.Size = New System.Drawing.Size(80, 24)
        Me.Label306.TabIndex = 89
        Me.Label306.Text = "Numero infissi"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown7.TabIndex = 103
        Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel92
        '
        Me.Panel92.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel92.BackColor = System.Drawing.SystemColors.Control
        Me.Panel92.Controls.Add(Me.CheckBox18)
        Me.Panel92.Controls.Add(Me.PictureBox27)
        Me.Panel92.Controls.Add(Me.TextBox186)
        Me.Panel92.Controls.Add(Me.TextBox245)
        Me.Panel92.Controls.Add(Me.Label307)
        Me.Panel92.Controls.Add(Me.Label308)
        Me.Panel92.Controls.Add(Me.TextBox246)
        Me.Panel92.Controls.Add(Me.Button90)
        Me.Panel92.Controls.Add(Me.Button91)
        Me.Panel92.Controls.Add(Me.Label309)
        Me.Panel92.Controls.Add(Me.NumericUpDown8)
        Me.Panel92.Controls.Add(Me.PictureBox28)
        Me.Panel92.Controls.Add(Me.Label310)
        Me.Panel92.Location = New System.Drawing.Point(8, 56)
        Me.Panel92.Name = "Panel92"
        Me.Panel92.Size = New System.Drawing.Size(344, 224)
        Me.Panel92.TabIndex = 126
        '
        'CheckBox18
        '
        Me.CheckBox18.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox18.TabIndex = 131
        Me.CheckBox18.Text = "Aggetto Orizzontale"
        '
        'PictureBox27
        '
        Me.PictureBox27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox27.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox27.TabIndex = 129
        Me.PictureBox27.TabStop = False
        '
        'TextBox186
        '
        Me.TextBox186.Location = New System.Drawing.Point(200, 192)
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox186.Size = New System.Drawing.Size(48, 20)
        Me.TextBox186.TabIndex = 126
        Me.TextBox186.Text = ""
        Me.TextBox186.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox245
        '
        Me.TextBox245.Location = New System.Drawing.Point(288, 112)
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox245.Size = New System.Drawing.Size(48, 20)
        Me.TextBox245.TabIndex = 125
        Me.TextBox245.Text = ""
        Me.TextBox245.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label307
        '
        Me.Label307.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label307.Location = New System.Drawing.Point(280, 32)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(8, 8)
        Me.Label307.TabIndex = 120
        Me.Label307.Text = "2"
        Me.Label307.Visible = False
        '
        'Label308
        '
        Me.Label308.Location = New System.Drawing.Point(264, 32)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(24, 24)
        Me.Label308.TabIndex = 119
        Me.Label308.Text = "m"
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label308.Visible = False
        '
        'TextBox246
        '
        Me.TextBox246.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox246.Location = New System.Drawing.Point(216, 32)
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox246.Size = New System.Drawing.Size(48, 20)
        Me.TextBox246.TabIndex = 118
        Me.TextBox246.Text = ""
        Me.TextBox246.Visible = False
        '
        'Button90
        '
        Me.Button90.BackColor = System.Drawing.Color.Silver
        Me.Button90.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button90.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button90.Location = New System.Drawing.Point(328, 0)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(16, 16)
        Me.Button90.TabIndex = 1
        Me.Button90.Text = ">"
        '
        'Button91
        '
        Me.Button91.BackColor = System.Drawing.Color.Silver
        Me.Button91.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button91.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button91.Location = New System.Drawing.Point(328, 0)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(16, 16)
        Me.Button91.TabIndex = 68
        Me.Button91.Text = "<"
        '
        'Label309
        '
        Me.Label309.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label309.Location = New System.Drawing.Point(16, 32)
        Me.Label309.Name = "Label309"
        Me.Label309.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label309.Size = New System.Drawing.Size(80, 24)
        Me.Label309.TabIndex = 89
        Me.Label309.Text = "Numero infissi"
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown8.TabIndex = 103
        Me.NumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox28
        '
        Me.PictureBox28.BackColor = System.Drawing.Color.Silver
        Me.PictureBox28.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox28.TabIndex = 128
        Me.PictureBox28.TabStop = False
        '
        'Label310
        '
        Me.Label310.BackColor = System.Drawing.Color.Silver
        Me.Label310.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label310.Location = New System.Drawing.Point(0, 0)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(328, 16)
        Me.Label310.TabIndex = 0
        Me.Label310.Text = "             Finestra Tipo 3"
        Me.Label310.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Panel93
        '
        Me.Panel93.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel93.BackColor = System.Drawing.SystemColors.Control
        Me.Panel93.Controls.Add(Me.CheckBox19)
        Me.Panel93.Controls.Add(Me.PictureBox76)
        Me.Panel93.Controls.Add(Me.PictureBox29)
        Me.Panel93.Controls.Add(Me.TextBox247)
        Me.Panel93.Controls.Add(Me.TextBox248)
        Me.Panel93.Controls.Add(Me.Label311)
        Me.Panel93.Controls.Add(Me.Label312)
        Me.Panel93.Controls.Add(Me.TextBox249)
        Me.Panel93.Controls.Add(Me.Button92)
        Me.Panel93.Controls.Add(Me.Button93)
        Me.Panel93.Controls.Add(Me.Label313)
        Me.Panel93.Controls.Add(Me.Label314)
        Me.Panel93.Controls.Add(Me.NumericUpDown12)
        Me.Panel93.Location = New System.Drawing.Point(8, 40)
        Me.Panel93.Name = "Panel93"
        Me.Panel93.Size = New System.Drawing.Size(344, 224)
        Me.Panel93.TabIndex = 125
        '
        'CheckBox19
        '
        Me.CheckBox19.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox19.TabIndex = 131
        Me.CheckBox19.Text = "Aggetto Orizzontale"
        '
        'PictureBox76
        '
        Me.PictureBox76.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox76.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox76.Name = "PictureBox76"
        Me.PictureBox76.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox76.TabIndex = 128
        Me.PictureBox76.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BackColor = System.Drawing.Color.Silver
        Me.PictureBox29.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox29.TabIndex = 127
        Me.PictureBox29.TabStop = False
        '
        'TextBox247
        '
        Me.TextBox247.Location = New System.Drawing.Point(200, 192)
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox247.Size = New System.Drawing.Size(48, 20)
        Me.TextBox247.TabIndex = 126
        Me.TextBox247.Text = ""
        Me.TextBox247.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox248
        '
        Me.TextBox248.Location = New System.Drawing.Point(288, 112)
        Me.TextBox248.Name = "TextBox248"
        Me.TextBox248.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox248.Size = New System.Drawing.Size(48, 20)
        Me.TextBox248.TabIndex = 125
        Me.TextBox248.Text = ""
        Me.TextBox248.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label311
        '
        Me.Label311.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label311.Location = New System.Drawing.Point(280, 32)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(8, 8)
        Me.Label311.TabIndex = 120
        Me.Label311.Text = "2"
        Me.Label311.Visible = False
        '
        'Label312
        '
        Me.Label312.Location = New System.Drawing.Point(264, 32)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(24, 24)
        Me.Label312.TabIndex = 119
        Me.Label312.Text = "m"
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label312.Visible = False
        '
        'TextBox249
        '
        Me.TextBox249.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox249.Location = New System.Drawing.Point(216, 32)
        Me.TextBox249.Name = "TextBox249"
        Me.TextBox249.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox249.Size = New System.Drawing.Size(48, 20)
        Me.TextBox249.TabIndex = 118
        Me.TextBox249.Text = ""
        Me.TextBox249.Visible = False
        '
        'Button92
        '
        Me.Button92.BackColor = System.Drawing.Color.Silver
        Me.Button92.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button92.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button92.Location = New System.Drawing.Point(328, 0)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(16, 16)
        Me.Button92.TabIndex = 1
        Me.Button92.Text = ">"
        '
        'Button93
        '
        Me.Button93.BackColor = System.Drawing.Color.Silver
        Me.Button93.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button93.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button93.Location = New System.Drawing.Point(328, 0)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(16, 16)
        Me.Button93.TabIndex = 68
        Me.Button93.Text = "<"
        '
        'Label313
        '
        Me.Label313.BackColor = System.Drawing.Color.Silver
        Me.Label313.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label313.Location = New System.Drawing.Point(0, 0)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(328, 16)
        Me.Label313.TabIndex = 0
        Me.Label313.Text = "             Finestra Tipo 2"
        Me.Label313.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label314
        '
        Me.Label314.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label314.Location = New System.Drawing.Point(16, 32)
        Me.Label314.Name = "Label314"
        Me.Label314.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label314.Size = New System.Drawing.Size(80, 24)
        Me.Label314.TabIndex = 89
        Me.Label314.Text = "Numero infissi"
        Me.Label314.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown12.TabIndex = 103
        Me.NumericUpDown12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel94
        '
        Me.Panel94.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel94.BackColor = System.Drawing.SystemColors.Control
        Me.Panel94.Controls.Add(Me.CheckBox20)
        Me.Panel94.Controls.Add(Me.PictureBox31)
        Me.Panel94.Controls.Add(Me.TextBox250)
        Me.Panel94.Controls.Add(Me.TextBox251)
        Me.Panel94.Controls.Add(Me.Label315)
        Me.Panel94.Controls.Add(Me.Label316)
        Me.Panel94.Controls.Add(Me.TextBox252)
        Me.Panel94.Controls.Add(Me.Button94)
        Me.Panel94.Controls.Add(Me.Button95)
        Me.Panel94.Controls.Add(Me.Label317)
        Me.Panel94.Controls.Add(Me.NumericUpDown13)
        Me.Panel94.Controls.Add(Me.PictureBox32)
        Me.Panel94.Controls.Add(Me.Label318)
        Me.Panel94.Location = New System.Drawing.Point(8, 24)
        Me.Panel94.Name = "Panel94"
        Me.Panel94.Size = New System.Drawing.Size(344, 224)
        Me.Panel94.TabIndex = 121
        '
        'CheckBox20
        '
        Me.CheckBox20.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox20.TabIndex = 131
        Me.CheckBox20.Text = "Aggetto Orizzontale"
        '
        'PictureBox31
        '
        Me.PictureBox31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox31.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox31.TabIndex = 127
        Me.PictureBox31.TabStop = False
        '
        'TextBox250
        '
        Me.TextBox250.Location = New System.Drawing.Point(200, 192)
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox250.Size = New System.Drawing.Size(48, 20)
        Me.TextBox250.TabIndex = 126
        Me.TextBox250.Text = ""
        Me.TextBox250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox251
        '
        Me.TextBox251.Location = New System.Drawing.Point(288, 112)
        Me.TextBox251.Name = "TextBox251"
        Me.TextBox251.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox251.Size = New System.Drawing.Size(48, 20)
        Me.TextBox251.TabIndex = 125
        Me.TextBox251.Text = ""
        Me.TextBox251.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label315
        '
        Me.Label315.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label315.Location = New System.Drawing.Point(280, 32)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(8, 8)
        Me.Label315.TabIndex = 120
        Me.Label315.Text = "2"
        Me.Label315.Visible = False
        '
        'Label316
        '
        Me.Label316.Location = New System.Drawing.Point(264, 32)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(24, 24)
        Me.Label316.TabIndex = 119
        Me.Label316.Text = "m"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label316.Visible = False
        '
        'TextBox252
        '
        Me.TextBox252.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox252.Location = New System.Drawing.Point(216, 32)
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox252.Size = New System.Drawing.Size(48, 20)
        Me.TextBox252.TabIndex = 118
        Me.TextBox252.Text = ""
        Me.TextBox252.Visible = False
        '
        'Button94
        '
        Me.Button94.BackColor = System.Drawing.Color.Silver
        Me.Button94.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button94.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button94.Location = New System.Drawing.Point(328, 0)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(16, 16)
        Me.Button94.TabIndex = 1
        Me.Button94.Text = ">"
        '
        'Button95
        '
        Me.Button95.BackColor = System.Drawing.Color.Silver
        Me.Button95.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button95.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button95.Location = New System.Drawing.Point(328, 0)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(16, 16)
        Me.Button95.TabIndex = 68
        Me.Button95.Text = "<"
        '
        'Label317
        '
        Me.Label317.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label317.Location = New System.Drawing.Point(16, 32)
        Me.Label317.Name = "Label317"
        Me.Label317.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label317.Size = New System.Drawing.Size(80, 24)
        Me.Label317.TabIndex = 89
        Me.Label317.Text = "Numero infissi"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.Location = New System.Drawing.Point(104, 32)
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown13.TabIndex = 103
        Me.NumericUpDown13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox32
        '
        Me.PictureBox32.BackColor = System.Drawing.Color.Silver
        Me.PictureBox32.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox32.TabIndex = 124
        Me.PictureBox32.TabStop = False
        '
        'Label318
        '
        Me.Label318.BackColor = System.Drawing.Color.Silver
        Me.Label318.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label318.Location = New System.Drawing.Point(0, 0)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(328, 16)
        Me.Label318.TabIndex = 0
        Me.Label318.Text = "             Finestra Tipo 1"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.TextBox374)
        Me.GroupBox44.Controls.Add(Me.Label454)
        Me.GroupBox44.Controls.Add(Me.Label319)
        Me.GroupBox44.Controls.Add(Me.Label320)
        Me.GroupBox44.Controls.Add(Me.TextBox253)
        Me.GroupBox44.Controls.Add(Me.Panel95)
        Me.GroupBox44.Controls.Add(Me.Panel96)
        Me.GroupBox44.Controls.Add(Me.Panel97)
        Me.GroupBox44.Controls.Add(Me.Panel98)
        Me.GroupBox44.Controls.Add(Me.Panel99)
        Me.GroupBox44.Location = New System.Drawing.Point(288, 24)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(360, 336)
        Me.GroupBox44.TabIndex = 5
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "Esposizione Est"
        Me.GroupBox44.Visible = False
        '
        'TextBox374
        '
        Me.TextBox374.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox374.Location = New System.Drawing.Point(184, 312)
        Me.TextBox374.Name = "TextBox374"
        Me.TextBox374.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox374.Size = New System.Drawing.Size(48, 20)
        Me.TextBox374.TabIndex = 132
        Me.TextBox374.Text = ""
        Me.TextBox374.Visible = False
        '
        'Label454
        '
        Me.Label454.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label454.Location = New System.Drawing.Point(24, 312)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(104, 16)
        Me.Label454.TabIndex = 130
        Me.Label454.Text = "Quote in m"
        '
        'Label319
        '
        Me.Label319.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label319.Location = New System.Drawing.Point(344, 312)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(8, 8)
        Me.Label319.TabIndex = 124
        Me.Label319.Text = "2"
        Me.Label319.Visible = False
        '
        'Label320
        '
        Me.Label320.Location = New System.Drawing.Point(296, 312)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(56, 24)
        Me.Label320.TabIndex = 123
        Me.Label320.Text = "totale m"
        Me.Label320.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label320.Visible = False
        '
        'TextBox253
        '
        Me.TextBox253.Location = New System.Drawing.Point(248, 312)
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox253.Size = New System.Drawing.Size(48, 20)
        Me.TextBox253.TabIndex = 122
        Me.TextBox253.Text = ""
        Me.TextBox253.Visible = False
        '
        'Panel95
        '
        Me.Panel95.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel95.BackColor = System.Drawing.SystemColors.Control
        Me.Panel95.Controls.Add(Me.CheckBox21)
        Me.Panel95.Controls.Add(Me.PictureBox34)
        Me.Panel95.Controls.Add(Me.TextBox354)
        Me.Panel95.Controls.Add(Me.TextBox353)
        Me.Panel95.Controls.Add(Me.PictureBox33)
        Me.Panel95.Controls.Add(Me.TextBox254)
        Me.Panel95.Controls.Add(Me.TextBox255)
        Me.Panel95.Controls.Add(Me.Label321)
        Me.Panel95.Controls.Add(Me.Label322)
        Me.Panel95.Controls.Add(Me.TextBox256)
        Me.Panel95.Controls.Add(Me.Button96)
        Me.Panel95.Controls.Add(Me.Button97)
        Me.Panel95.Controls.Add(Me.Label324)
        Me.Panel95.Controls.Add(Me.Label325)
        Me.Panel95.Controls.Add(Me.NumericUpDown14)
        Me.Panel95.Location = New System.Drawing.Point(8, 88)
        Me.Panel95.Name = "Panel95"
        Me.Panel95.Size = New System.Drawing.Size(344, 224)
        Me.Panel95.TabIndex = 128
        '
        'CheckBox21
        '
        Me.CheckBox21.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox21.TabIndex = 132
        Me.CheckBox21.Text = "Aggetto Orizzontale"
        '
        'PictureBox34
        '
        Me.PictureBox34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox34.Location = New System.Drawing.Point(160, 56)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(128, 136)
        Me.PictureBox34.TabIndex = 131
        Me.PictureBox34.TabStop = False
        '
        'TextBox354
        '
        Me.TextBox354.Location = New System.Drawing.Point(288, 112)
        Me.TextBox354.Name = "TextBox354"
        Me.TextBox354.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox354.Size = New System.Drawing.Size(48, 20)
        Me.TextBox354.TabIndex = 130
        Me.TextBox354.Text = ""
        Me.TextBox354.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox353
        '
        Me.TextBox353.Location = New System.Drawing.Point(200, 192)
        Me.TextBox353.Name = "TextBox353"
        Me.TextBox353.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox353.Size = New System.Drawing.Size(48, 20)
        Me.TextBox353.TabIndex = 129
        Me.TextBox353.Text = ""
        Me.TextBox353.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox33
        '
        Me.PictureBox33.BackColor = System.Drawing.Color.Silver
        Me.PictureBox33.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox33.TabIndex = 128
        Me.PictureBox33.TabStop = False
        '
        'TextBox254
        '
        Me.TextBox254.Location = New System.Drawing.Point(40, 200)
        Me.TextBox254.Name = "TextBox254"
        Me.TextBox254.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox254.Size = New System.Drawing.Size(48, 20)
        Me.TextBox254.TabIndex = 123
        Me.TextBox254.Text = "0"
        Me.TextBox254.Visible = False
        '
        'TextBox255
        '
        Me.TextBox255.Location = New System.Drawing.Point(40, 112)
        Me.TextBox255.Name = "TextBox255"
        Me.TextBox255.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox255.Size = New System.Drawing.Size(48, 20)
        Me.TextBox255.TabIndex = 122
        Me.TextBox255.Text = "0"
        Me.TextBox255.Visible = False
        '
        'Label321
        '
        Me.Label321.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label321.Location = New System.Drawing.Point(280, 32)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(8, 8)
        Me.Label321.TabIndex = 120
        Me.Label321.Text = "2"
        Me.Label321.Visible = False
        '
        'Label322
        '
        Me.Label322.Location = New System.Drawing.Point(264, 32)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(24, 24)
        Me.Label322.TabIndex = 119
        Me.Label322.Text = "m"
        Me.Label322.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label322.Visible = False
        '
        'TextBox256
        '
        Me.TextBox256.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox256.Location = New System.Drawing.Point(216, 32)
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox256.Size = New System.Drawing.Size(48, 20)
        Me.TextBox256.TabIndex = 118
        Me.TextBox256.Text = ""
        Me.TextBox256.Visible = False
        '
        'Button96
        '
        Me.Button96.BackColor = System.Drawing.Color.Silver
        Me.Button96.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button96.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button96.Location = New System.Drawing.Point(328, 0)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(16, 16)
        Me.Button96.TabIndex = 1
        Me.Button96.Text = ">"
        '
        'Button97
        '
        Me.Button97.BackColor = System.Drawing.Color.Silver
        Me.Button97.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button97.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button97.Location = New System.Drawing.Point(328, 0)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(16, 16)
        Me.Button97.TabIndex = 68
        Me.Button97.Text = "<"
        '
        'Label324
        '
        Me.Label324.BackColor = System.Drawing.Color.Silver
        Me.Label324.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label324.Location = New System.Drawing.Point(0, 0)
        Me.Label324.Name = "Label324"
    End Sub

#End Region

End Class

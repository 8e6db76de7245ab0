Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart27()
        'Label719
        Me.Label719.ForeColor = System.Drawing.Color.DimGray
        Me.Label719.Location = New System.Drawing.Point(40, 168)
        Me.Label719.Name = "Label719"
        Me.Label719.Size = New System.Drawing.Size(16, 16)
        Me.Label719.TabIndex = 87
        Me.Label719.Text = "D"
        Me.Label719.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label718
        '
        Me.Label718.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label718.ForeColor = System.Drawing.Color.DimGray
        Me.Label718.Location = New System.Drawing.Point(40, 144)
        Me.Label718.Name = "Label718"
        Me.Label718.Size = New System.Drawing.Size(16, 16)
        Me.Label718.TabIndex = 86
        Me.Label718.Text = "D"
        Me.Label718.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel155
        '
        Me.Panel155.Controls.Add(Me.GroupBox67)
        Me.Panel155.Location = New System.Drawing.Point(8, 112)
        Me.Panel155.Name = "Panel155"
        Me.Panel155.Size = New System.Drawing.Size(216, 16)
        Me.Panel155.TabIndex = 85
        '
        'GroupBox67
        '
        Me.GroupBox67.Location = New System.Drawing.Point(-8, 2)
        Me.GroupBox67.Name = "GroupBox67"
        Me.GroupBox67.Size = New System.Drawing.Size(232, 30)
        Me.GroupBox67.TabIndex = 0
        Me.GroupBox67.TabStop = False
        '
        'Label712
        '
        Me.Label712.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label712.ForeColor = System.Drawing.Color.DimGray
        Me.Label712.Location = New System.Drawing.Point(176, 168)
        Me.Label712.Name = "Label712"
        Me.Label712.Size = New System.Drawing.Size(8, 16)
        Me.Label712.TabIndex = 84
        Me.Label712.Text = "%"
        Me.Label712.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox480
        '
        Me.TextBox480.Enabled = False
        Me.TextBox480.Location = New System.Drawing.Point(96, 168)
        Me.TextBox480.Name = "TextBox480"
        Me.TextBox480.Size = New System.Drawing.Size(72, 20)
        Me.TextBox480.TabIndex = 83
        Me.TextBox480.Text = ""
        Me.TextBox480.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label713
        '
        Me.Label713.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label713.ForeColor = System.Drawing.Color.DimGray
        Me.Label713.Location = New System.Drawing.Point(184, 144)
        Me.Label713.Name = "Label713"
        Me.Label713.Size = New System.Drawing.Size(32, 24)
        Me.Label713.TabIndex = 82
        Me.Label713.Text = "/ anno"
        Me.Label713.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label711
        '
        Me.Label711.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label711.ForeColor = System.Drawing.Color.DimGray
        Me.Label711.Location = New System.Drawing.Point(176, 144)
        Me.Label711.Name = "Label711"
        Me.Label711.Size = New System.Drawing.Size(8, 24)
        Me.Label711.TabIndex = 81
        Me.Label711.Text = "€"
        Me.Label711.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox479
        '
        Me.TextBox479.Enabled = False
        Me.TextBox479.Location = New System.Drawing.Point(96, 144)
        Me.TextBox479.Name = "TextBox479"
        Me.TextBox479.Size = New System.Drawing.Size(72, 20)
        Me.TextBox479.TabIndex = 79
        Me.TextBox479.Text = ""
        Me.TextBox479.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label136
        '
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.DimGray
        Me.Label136.Location = New System.Drawing.Point(208, 88)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(8, 8)
        Me.Label136.TabIndex = 78
        Me.Label136.Text = "2"
        '
        'Label137
        '
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.DimGray
        Me.Label137.Location = New System.Drawing.Point(176, 88)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(32, 24)
        Me.Label137.TabIndex = 77
        Me.Label137.Text = "kWh/m"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label155
        '
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.DimGray
        Me.Label155.Location = New System.Drawing.Point(208, 40)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(8, 8)
        Me.Label155.TabIndex = 76
        Me.Label155.Text = "2"
        '
        'Label167
        '
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.DimGray
        Me.Label167.Location = New System.Drawing.Point(176, 40)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(32, 24)
        Me.Label167.TabIndex = 75
        Me.Label167.Text = "kWh/m"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label636
        '
        Me.Label636.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label636.ForeColor = System.Drawing.Color.DimGray
        Me.Label636.Location = New System.Drawing.Point(208, 64)
        Me.Label636.Name = "Label636"
        Me.Label636.Size = New System.Drawing.Size(8, 8)
        Me.Label636.TabIndex = 74
        Me.Label636.Text = "2"
        '
        'Label637
        '
        Me.Label637.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label637.ForeColor = System.Drawing.Color.DimGray
        Me.Label637.Location = New System.Drawing.Point(176, 64)
        Me.Label637.Name = "Label637"
        Me.Label637.Size = New System.Drawing.Size(32, 24)
        Me.Label637.TabIndex = 73
        Me.Label637.Text = "kWh/m"
        Me.Label637.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label632
        '
        Me.Label632.Location = New System.Drawing.Point(8, 88)
        Me.Label632.Name = "Label632"
        Me.Label632.Size = New System.Drawing.Size(88, 16)
        Me.Label632.TabIndex = 67
        Me.Label632.Text = "Energia Elettrica"
        Me.Label632.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TextBox446
        '
        Me.TextBox446.Enabled = False
        Me.TextBox446.Location = New System.Drawing.Point(96, 88)
        Me.TextBox446.Name = "TextBox446"
        Me.TextBox446.Size = New System.Drawing.Size(72, 20)
        Me.TextBox446.TabIndex = 65
        Me.TextBox446.TabStop = False
        Me.TextBox446.Text = ""
        Me.TextBox446.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label135
        '
        Me.Label135.Location = New System.Drawing.Point(8, 64)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(80, 16)
        Me.Label135.TabIndex = 56
        Me.Label135.Text = "ACS"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TextBox128
        '
        Me.TextBox128.Enabled = False
        Me.TextBox128.Location = New System.Drawing.Point(96, 64)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(72, 20)
        Me.TextBox128.TabIndex = 53
        Me.TextBox128.TabStop = False
        Me.TextBox128.Text = ""
        Me.TextBox128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label223
        '
        Me.Label223.Location = New System.Drawing.Point(8, 40)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(80, 16)
        Me.Label223.TabIndex = 52
        Me.Label223.Text = "Riscaldamento"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label225
        '
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(16, 8)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(192, 24)
        Me.Label225.TabIndex = 40
        Me.Label225.Text = "Energia Fornita"
        '
        'TextBox129
        '
        Me.TextBox129.Enabled = False
        Me.TextBox129.Location = New System.Drawing.Point(96, 40)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(72, 20)
        Me.TextBox129.TabIndex = 41
        Me.TextBox129.TabStop = False
        Me.TextBox129.Text = ""
        Me.TextBox129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label710
        '
        Me.Label710.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label710.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label710.Location = New System.Drawing.Point(8, 128)
        Me.Label710.Name = "Label710"
        Me.Label710.Size = New System.Drawing.Size(216, 8)
        Me.Label710.TabIndex = 80
        Me.Label710.Text = "Risparmio economico ottenibile per riscaldamento"
        Me.Label710.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Panel78
        '
        Me.Panel78.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel78.AutoScroll = True
        Me.Panel78.BackColor = System.Drawing.SystemColors.Control
        Me.Panel78.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel78.Controls.Add(Me.Label134)
        Me.Panel78.Controls.Add(Me.Label572)
        Me.Panel78.Controls.Add(Me.Label130)
        Me.Panel78.Controls.Add(Me.Label133)
        Me.Panel78.Controls.Add(Me.Label122)
        Me.Panel78.Controls.Add(Me.Label129)
        Me.Panel78.Controls.Add(Me.Label634)
        Me.Panel78.Controls.Add(Me.Label635)
        Me.Panel78.Controls.Add(Me.Label629)
        Me.Panel78.Controls.Add(Me.TextBox445)
        Me.Panel78.Controls.Add(Me.Label116)
        Me.Panel78.Controls.Add(Me.TextBox108)
        Me.Panel78.Controls.Add(Me.Label132)
        Me.Panel78.Controls.Add(Me.TextBox110)
        Me.Panel78.Controls.Add(Me.Label131)
        Me.Panel78.Controls.Add(Me.Label128)
        Me.Panel78.Controls.Add(Me.TextBox109)
        Me.Panel78.Location = New System.Drawing.Point(8, 8)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(232, 200)
        Me.Panel78.TabIndex = 3
        Me.Panel78.Visible = False
        '
        'Label134
        '
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.DimGray
        Me.Label134.Location = New System.Drawing.Point(208, 64)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(8, 8)
        Me.Label134.TabIndex = 72
        Me.Label134.Text = "2"
        '
        'Label572
        '
        Me.Label572.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label572.ForeColor = System.Drawing.Color.DimGray
        Me.Label572.Location = New System.Drawing.Point(176, 64)
        Me.Label572.Name = "Label572"
        Me.Label572.Size = New System.Drawing.Size(32, 24)
        Me.Label572.TabIndex = 71
        Me.Label572.Text = "kWh/m"
        Me.Label572.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label130
        '
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.DimGray
        Me.Label130.Location = New System.Drawing.Point(208, 112)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(8, 8)
        Me.Label130.TabIndex = 70
        Me.Label130.Text = "2"
        Me.Label130.Visible = False
        '
        'Label133
        '
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.DimGray
        Me.Label133.Location = New System.Drawing.Point(176, 112)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(32, 24)
        Me.Label133.TabIndex = 69
        Me.Label133.Text = "kWh/m"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label133.Visible = False
        '
        'Label122
        '
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.DimGray
        Me.Label122.Location = New System.Drawing.Point(208, 40)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(8, 8)
        Me.Label122.TabIndex = 68
        Me.Label122.Text = "2"
        '
        'Label129
        '
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.DimGray
        Me.Label129.Location = New System.Drawing.Point(176, 40)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(32, 24)
        Me.Label129.TabIndex = 67
        Me.Label129.Text = "kWh/m"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label634
        '
        Me.Label634.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label634.ForeColor = System.Drawing.Color.DimGray
        Me.Label634.Location = New System.Drawing.Point(208, 88)
        Me.Label634.Name = "Label634"
        Me.Label634.Size = New System.Drawing.Size(8, 8)
        Me.Label634.TabIndex = 66
        Me.Label634.Text = "2"
        '
        'Label635
        '
        Me.Label635.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label635.ForeColor = System.Drawing.Color.DimGray
        Me.Label635.Location = New System.Drawing.Point(176, 88)
        Me.Label635.Name = "Label635"
        Me.Label635.Size = New System.Drawing.Size(32, 24)
        Me.Label635.TabIndex = 65
        Me.Label635.Text = "kWh/m"
        Me.Label635.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label629
        '
        Me.Label629.Location = New System.Drawing.Point(8, 88)
        Me.Label629.Name = "Label629"
        Me.Label629.Size = New System.Drawing.Size(88, 16)
        Me.Label629.TabIndex = 63
        Me.Label629.Text = "Energia Elettrica"
        Me.Label629.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TextBox445
        '
        Me.TextBox445.Enabled = False
        Me.TextBox445.Location = New System.Drawing.Point(96, 88)
        Me.TextBox445.Name = "TextBox445"
        Me.TextBox445.Size = New System.Drawing.Size(72, 20)
        Me.TextBox445.TabIndex = 61
        Me.TextBox445.TabStop = False
        Me.TextBox445.Text = ""
        Me.TextBox445.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(8, 112)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(88, 16)
        Me.Label116.TabIndex = 59
        Me.Label116.Text = "Raffrescamento"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label116.Visible = False
        '
        'TextBox108
        '
        Me.TextBox108.Enabled = False
        Me.TextBox108.Location = New System.Drawing.Point(96, 112)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(72, 20)
        Me.TextBox108.TabIndex = 57
        Me.TextBox108.TabStop = False
        Me.TextBox108.Text = ""
        Me.TextBox108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox108.Visible = False
        '
        'Label132
        '
        Me.Label132.Location = New System.Drawing.Point(8, 64)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(80, 16)
        Me.Label132.TabIndex = 56
        Me.Label132.Text = "ACS"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TextBox110
        '
        Me.TextBox110.Enabled = False
        Me.TextBox110.Location = New System.Drawing.Point(96, 64)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(72, 20)
        Me.TextBox110.TabIndex = 53
        Me.TextBox110.TabStop = False
        Me.TextBox110.Text = ""
        Me.TextBox110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label131
        '
        Me.Label131.Location = New System.Drawing.Point(8, 40)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(80, 16)
        Me.Label131.TabIndex = 52
        Me.Label131.Text = "Riscaldamento"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label128
        '
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(16, 8)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(192, 24)
        Me.Label128.TabIndex = 40
        Me.Label128.Text = "Energia Netta"
        '
        'TextBox109
        '
        Me.TextBox109.Enabled = False
        Me.TextBox109.Location = New System.Drawing.Point(96, 40)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(72, 20)
        Me.TextBox109.TabIndex = 41
        Me.TextBox109.TabStop = False
        Me.TextBox109.Text = ""
        Me.TextBox109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel53
        '
        Me.Panel53.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel53.AutoScroll = True
        Me.Panel53.BackColor = System.Drawing.SystemColors.Control
        Me.Panel53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel53.Controls.Add(Me.Label573)
        Me.Panel53.Controls.Add(Me.Label630)
        Me.Panel53.Controls.Add(Me.Label151)
        Me.Panel53.Controls.Add(Me.TextBox76)
        Me.Panel53.Location = New System.Drawing.Point(8, 8)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(232, 200)
        Me.Panel53.TabIndex = 0
        Me.Panel53.Visible = False
        '
        'Label573
        '
        Me.Label573.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label573.ForeColor = System.Drawing.Color.DimGray
        Me.Label573.Location = New System.Drawing.Point(208, 40)
        Me.Label573.Name = "Label573"
        Me.Label573.Size = New System.Drawing.Size(8, 8)
        Me.Label573.TabIndex = 76
        Me.Label573.Text = "2"
        '
        'Label630
        '
        Me.Label630.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label630.ForeColor = System.Drawing.Color.DimGray
        Me.Label630.Location = New System.Drawing.Point(176, 40)
        Me.Label630.Name = "Label630"
        Me.Label630.Size = New System.Drawing.Size(32, 24)
        Me.Label630.TabIndex = 75
        Me.Label630.Text = "kWh/m"
        Me.Label630.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label151
        '
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(16, 8)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(192, 24)
        Me.Label151.TabIndex = 40
        Me.Label151.Text = "Energia Primaria Totale"
        '
        'TextBox76
        '
        Me.TextBox76.Enabled = False
        Me.TextBox76.Location = New System.Drawing.Point(96, 40)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(72, 20)
        Me.TextBox76.TabIndex = 41
        Me.TextBox76.TabStop = False
        Me.TextBox76.Text = ""
        Me.TextBox76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel54
        '
        Me.Panel54.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel54.AutoScroll = True
        Me.Panel54.BackColor = System.Drawing.SystemColors.Control
        Me.Panel54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel54.Controls.Add(Me.Label684)
        Me.Panel54.Controls.Add(Me.Label152)
        Me.Panel54.Controls.Add(Me.Label166)
        Me.Panel54.Controls.Add(Me.TextBox77)
        Me.Panel54.Controls.Add(Me.Label154)
        Me.Panel54.Location = New System.Drawing.Point(8, 8)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(232, 200)
        Me.Panel54.TabIndex = 1
        Me.Panel54.Visible = False
        '
        'Label684
        '
        Me.Label684.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label684.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label684.Location = New System.Drawing.Point(32, 40)
        Me.Label684.Name = "Label684"
        Me.Label684.Size = New System.Drawing.Size(48, 24)
        Me.Label684.TabIndex = 105
        Me.Label684.Text = "FEP"
        Me.Label684.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label152
        '
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.DimGray
        Me.Label152.Location = New System.Drawing.Point(208, 40)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(8, 8)
        Me.Label152.TabIndex = 76
        Me.Label152.Text = "2"
        '
        'Label166
        '
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.DimGray
        Me.Label166.Location = New System.Drawing.Point(176, 40)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(32, 24)
        Me.Label166.TabIndex = 75
        Me.Label166.Text = "kWh/m"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox77
        '
        Me.TextBox77.Enabled = False
        Me.TextBox77.Location = New System.Drawing.Point(96, 40)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(72, 20)
        Me.TextBox77.TabIndex = 44
        Me.TextBox77.TabStop = False
        Me.TextBox77.Text = ""
        Me.TextBox77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label154
        '
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(16, 8)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(208, 24)
        Me.Label154.TabIndex = 43
        Me.Label154.Text = "Energia Primaria non Rinnovabile"
        '
        'Panel52
        '
        Me.Panel52.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel52.AutoScroll = True
        Me.Panel52.BackColor = System.Drawing.SystemColors.Control
        Me.Panel52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel52.Controls.Add(Me.Label153)
        Me.Panel52.Controls.Add(Me.Label165)
        Me.Panel52.Controls.Add(Me.Label164)
        Me.Panel52.Controls.Add(Me.TextBox78)
        Me.Panel52.Controls.Add(Me.Label156)
        Me.Panel52.Location = New System.Drawing.Point(8, 8)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(232, 200)
        Me.Panel52.TabIndex = 2
        Me.Panel52.Visible = False
        '
        'Label153
        '
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.DimGray
        Me.Label153.Location = New System.Drawing.Point(208, 40)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(8, 8)
        Me.Label153.TabIndex = 76
        Me.Label153.Text = "2"
        '
        'Label165
        '
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.DimGray
        Me.Label165.Location = New System.Drawing.Point(184, 40)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(24, 24)
        Me.Label165.TabIndex = 75
        Me.Label165.Text = "kg/m"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label164
        '
        Me.Label164.Location = New System.Drawing.Point(112, 16)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(16, 16)
        Me.Label164.TabIndex = 49
        Me.Label164.Text = "2"
        '
        'TextBox78
        '
        Me.TextBox78.Enabled = False
        Me.TextBox78.Location = New System.Drawing.Point(96, 40)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(72, 20)
        Me.TextBox78.TabIndex = 47
        Me.TextBox78.TabStop = False
        Me.TextBox78.Text = ""
        Me.TextBox78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label156
        '
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(16, 8)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(104, 24)
        Me.Label156.TabIndex = 46
        Me.Label156.Text = "Emissioni di CO"
        '
        'Panel37
        '
        Me.Panel37.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel37.AutoScroll = True
        Me.Panel37.BackColor = System.Drawing.SystemColors.Control
        Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel37.Controls.Add(Me.TextBox416)
        Me.Panel37.Controls.Add(Me.Label574)
        Me.Panel37.Location = New System.Drawing.Point(8, 8)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(232, 200)
        Me.Panel37.TabIndex = 5
        Me.Panel37.Visible = False
        '
        'TextBox416
        '
        Me.TextBox416.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox416.Enabled = False
        Me.TextBox416.Font = New System.Drawing.Font("Times New Roman", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox416.Location = New System.Drawing.Point(48, 40)
        Me.TextBox416.Multiline = True
        Me.TextBox416.Name = "TextBox416"
        Me.TextBox416.ReadOnly = True
        Me.TextBox416.Size = New System.Drawing.Size(136, 64)
        Me.TextBox416.TabIndex = 88
        Me.TextBox416.TabStop = False
        Me.TextBox416.Text = ""
        Me.TextBox416.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label574
        '
        Me.Label574.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label574.Location = New System.Drawing.Point(16, 8)
        Me.Label574.Name = "Label574"
        Me.Label574.Size = New System.Drawing.Size(208, 24)
        Me.Label574.TabIndex = 43
        Me.Label574.Text = "Classe Energetica raggiunta"
        '
        'GroupBox18
        '
        Me.GroupBox18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox18.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox18.Controls.Add(Me.Label722)
        Me.GroupBox18.Controls.Add(Me.Panel156)
        Me.GroupBox18.Controls.Add(Me.RadioButton32)
        Me.GroupBox18.Controls.Add(Me.RadioButton31)
        Me.GroupBox18.Controls.Add(Me.RadioButton30)
        Me.GroupBox18.Controls.Add(Me.Label526)
        Me.GroupBox18.Controls.Add(Me.CheckBox11)
        Me.GroupBox18.Controls.Add(Me.CheckBox4)
        Me.GroupBox18.Controls.Add(Me.Button52)
        Me.GroupBox18.Controls.Add(Me.Panel160)
        Me.GroupBox18.Controls.Add(Me.Panel161)
        Me.GroupBox18.Controls.Add(Me.Panel162)
        Me.GroupBox18.Enabled = False
        Me.GroupBox18.Location = New System.Drawing.Point(760, 288)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(240, 336)
        Me.GroupBox18.TabIndex = 1
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Raccomandazioni"
        Me.GroupBox18.Visible = False
        '
        'Label722
        '
        Me.Label722.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label722.ForeColor = System.Drawing.Color.Black
        Me.Label722.Location = New System.Drawing.Point(32, 88)
        Me.Label722.Name = "Label722"
        Me.Label722.Size = New System.Drawing.Size(200, 24)
        Me.Label722.TabIndex = 218
        Me.Label722.Text = "Trasmittanza termica struttura opaca verticale"
        Me.Label722.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel156
        '
        Me.Panel156.Controls.Add(Me.GroupBox68)
        Me.Panel156.Location = New System.Drawing.Point(40, 92)
        Me.Panel156.Name = "Panel156"
        Me.Panel156.Size = New System.Drawing.Size(176, 16)
        Me.Panel156.TabIndex = 211
        '
        'GroupBox68
        '
        Me.GroupBox68.Location = New System.Drawing.Point(-8, 2)
        Me.GroupBox68.Name = "GroupBox68"
        Me.GroupBox68.Size = New System.Drawing.Size(232, 30)
        Me.GroupBox68.TabIndex = 0
        Me.GroupBox68.TabStop = False
        '
        'RadioButton32
        '
        Me.RadioButton32.Checked = True
        Me.RadioButton32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton32.Location = New System.Drawing.Point(40, 80)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(48, 16)
        Me.RadioButton32.TabIndex = 201
        Me.RadioButton32.TabStop = True
        Me.RadioButton32.Text = "2010"
        Me.RadioButton32.Visible = False
        '
        'RadioButton31
        '
        Me.RadioButton31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton31.Location = New System.Drawing.Point(168, 80)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(48, 16)
        Me.RadioButton31.TabIndex = 200
        Me.RadioButton31.Text = "2008"
        Me.RadioButton31.Visible = False
        '
        'RadioButton30
        '
        Me.RadioButton30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton30.Location = New System.Drawing.Point(104, 80)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(48, 16)
        Me.RadioButton30.TabIndex = 199
        Me.RadioButton30.Text = "2006"
        Me.RadioButton30.Visible = False
        '
        'Label526
        '
        Me.Label526.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label526.Location = New System.Drawing.Point(8, 24)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(224, 40)
        Me.Label526.TabIndex = 65
        Me.Label526.Text = "Requisiti minimi contenuti nella Procedura di Certificazione Energetica della   " & _
        "    Regione Lombardia"
        Me.Label526.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckBox11
        '
        Me.CheckBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox11.Location = New System.Drawing.Point(16, 248)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(184, 24)
        Me.CheckBox11.TabIndex = 197
        Me.CheckBox11.Text = "Rendimento globale medio stagionale"
        '
        'CheckBox4
        '
        Me.CheckBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(16, 88)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(32, 24)
        Me.CheckBox4.TabIndex = 193
        '
        'Panel160
        '
        Me.Panel160.Controls.Add(Me.Label725)
        Me.Panel160.Controls.Add(Me.CheckBox10)
        Me.Panel160.Controls.Add(Me.Panel159)
        Me.Panel160.Controls.Add(Me.RadioButton49)
        Me.Panel160.Controls.Add(Me.RadioButton50)
        Me.Panel160.Controls.Add(Me.RadioButton51)
        Me.Panel160.Location = New System.Drawing.Point(8, 200)
        Me.Panel160.Name = "Panel160"
        Me.Panel160.Size = New System.Drawing.Size(224, 56)
        Me.Panel160.TabIndex = 215
        '
        'Label725
        '
        Me.Label725.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label725.ForeColor = System.Drawing.Color.Black
        Me.Label725.Location = New System.Drawing.Point(24, 8)
        Me.Label725.Name = "Label725"
        Me.Label725.Size = New System.Drawing.Size(200, 24)
        Me.Label725.TabIndex = 221
        Me.Label725.Text = "Trasmittanza termica chiusure trasparenti"
        Me.Label725.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox10
        '
        Me.CheckBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox10.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(32, 24)
        Me.CheckBox10.TabIndex = 196
        '
        'Panel159
        '
        Me.Panel159.Controls.Add(Me.GroupBox71)
        Me.Panel159.Location = New System.Drawing.Point(32, 36)
        Me.Panel159.Name = "Panel159"
        Me.Panel159.Size = New System.Drawing.Size(176, 16)
        Me.Panel159.TabIndex = 214
        '
        'GroupBox71
        '
        Me.GroupBox71.Location = New System.Drawing.Point(-8, 2)
        Me.GroupBox71.Name = "GroupBox71"
        Me.GroupBox71.Size = New System.Drawing.Size(232, 30)
        Me.GroupBox71.TabIndex = 0
        Me.GroupBox71.TabStop = False
        '
        'RadioButton49
        '
        Me.RadioButton49.Checked = True
        Me.RadioButton49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton49.Location = New System.Drawing.Point(32, 24)
        Me.RadioButton49.Name = "RadioButton49"
    End Sub
End Class

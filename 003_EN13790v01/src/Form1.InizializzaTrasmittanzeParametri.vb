Imports System.Data.OleDb
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione schermo Windows "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()


        Me.Label210.TabIndex = 60
        Me.Label210.Text = "N/E"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox111.Location = New System.Drawing.Point(528, 40)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(56, 20)
        Me.TextBox111.TabIndex = 56
        Me.TextBox111.TabStop = False
        Me.TextBox111.Text = "0"
        Me.TextBox112.Location = New System.Drawing.Point(304, 40)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(56, 20)
        Me.TextBox112.TabIndex = 54
        Me.TextBox112.TabStop = False
        Me.TextBox112.Text = "0"
        Me.TextBox114.Location = New System.Drawing.Point(192, 40)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(56, 20)
        Me.TextBox114.TabIndex = 53
        Me.TextBox114.TabStop = False
        Me.TextBox114.Text = "0"
        Me.TextBox116.Location = New System.Drawing.Point(416, 40)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(56, 20)
        Me.TextBox116.TabIndex = 55
        Me.TextBox116.TabStop = False
        Me.TextBox116.Text = "0"
        Me.TextBox117.Location = New System.Drawing.Point(472, 40)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(56, 20)
        Me.TextBox117.TabIndex = 52
        Me.TextBox117.TabStop = False
        Me.TextBox117.Text = "0"
        Me.TextBox118.Location = New System.Drawing.Point(248, 40)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(56, 20)
        Me.TextBox118.TabIndex = 50
        Me.TextBox118.TabStop = False
        Me.TextBox118.Text = "0"
        Me.TextBox119.Location = New System.Drawing.Point(136, 72)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(56, 20)
        Me.TextBox119.TabIndex = 69
        Me.TextBox119.TabStop = False
        Me.TextBox119.Text = "0"
        Me.TextBox121.Location = New System.Drawing.Point(136, 40)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(56, 20)
        Me.TextBox121.TabIndex = 49
        Me.TextBox121.TabStop = False
        Me.TextBox121.Text = "0"
        Me.TextBox122.Location = New System.Drawing.Point(304, 72)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(56, 20)
        Me.TextBox122.TabIndex = 74
        Me.TextBox122.TabStop = False
        Me.TextBox122.Text = "0"
        Me.TextBox123.Location = New System.Drawing.Point(360, 40)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(56, 20)
        Me.TextBox123.TabIndex = 51
        Me.TextBox123.TabStop = False
        Me.TextBox123.Text = "0"
        Me.TextBox124.Location = New System.Drawing.Point(528, 72)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(56, 20)
        Me.TextBox124.TabIndex = 76
        Me.TextBox124.TabStop = False
        Me.TextBox124.Text = "0"
        Me.TextBox125.Location = New System.Drawing.Point(416, 72)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(56, 20)
        Me.TextBox125.TabIndex = 75
        Me.TextBox125.TabStop = False
        Me.TextBox125.Text = "0"
        Me.TextBox126.Location = New System.Drawing.Point(248, 72)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(56, 20)
        Me.TextBox126.TabIndex = 70
        Me.TextBox126.TabStop = False
        Me.TextBox126.Text = "0"
        Me.TextBox127.Location = New System.Drawing.Point(360, 72)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(56, 20)
        Me.TextBox127.TabIndex = 71
        Me.TextBox127.TabStop = False
        Me.TextBox127.Text = "0"
        Me.Label212.Location = New System.Drawing.Point(24, 72)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(128, 24)
        Me.Label212.TabIndex = 68
        Me.Label212.Text = "Fattori Aggetti orizz"
        Me.TextBox130.Location = New System.Drawing.Point(472, 72)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(56, 20)
        Me.TextBox130.TabIndex = 72
        Me.TextBox130.TabStop = False
        Me.TextBox130.Text = "0"
        Me.Label214.Location = New System.Drawing.Point(264, 24)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(16, 16)
        Me.Label214.TabIndex = 59
        Me.Label214.Text = "E"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label215.Location = New System.Drawing.Point(480, 24)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(16, 16)
        Me.Label215.TabIndex = 63
        Me.Label215.Text = "O"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox138.Location = New System.Drawing.Point(192, 72)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(56, 20)
        Me.TextBox138.TabIndex = 73
        Me.TextBox138.TabStop = False
        Me.TextBox138.Text = "0"
        Me.Label216.Location = New System.Drawing.Point(24, 40)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(128, 24)
        Me.Label216.TabIndex = 39
        Me.Label216.Text = "Fattori Ostruzioni"
        Me.Label696.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label696.Location = New System.Drawing.Point(616, 24)
        Me.Label696.Name = "Label696"
        Me.Label696.Size = New System.Drawing.Size(64, 16)
        Me.Label696.TabIndex = 88
        Me.Label696.Text = "Ambiente"
        Me.Label696.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label695.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label695.Location = New System.Drawing.Point(552, 24)
        Me.Label695.Name = "Label695"
        Me.Label695.Size = New System.Drawing.Size(64, 16)
        Me.Label695.TabIndex = 87
        Me.Label695.Text = "Contiguo"
        Me.Label695.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label694.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label694.Location = New System.Drawing.Point(488, 24)
        Me.Label694.Name = "Label694"
        Me.Label694.Size = New System.Drawing.Size(64, 16)
        Me.Label694.TabIndex = 86
        Me.Label694.Text = "Altezza (m)"
        Me.Label694.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ComboBox25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox25.Enabled = False
        Me.ComboBox25.Items.AddRange(New Object() {"Ambiente riscaldato", "Ambiente non riscaldato"})
        Me.ComboBox25.Location = New System.Drawing.Point(136, 144)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox25.TabIndex = 8
        Me.Label460.Enabled = False
        Me.Label460.Location = New System.Drawing.Point(16, 144)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(120, 24)
        Me.Label460.TabIndex = 85
        Me.Label460.Text = "Destinazione d'uso"
        Me.Label460.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBox14.Location = New System.Drawing.Point(16, 32)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(136, 16)
        Me.CheckBox14.TabIndex = 5
        Me.CheckBox14.Text = "Edificio contiguo"
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(424, 24)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 16)
        Me.Label22.TabIndex = 79
        Me.Label22.Text = "Numero piani"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel125.Controls.Add(Me.GroupBox50)
        Me.Panel125.Location = New System.Drawing.Point(336, 24)
        Me.Panel125.Name = "Panel125"
        Me.Panel125.Size = New System.Drawing.Size(16, 144)
        Me.Panel125.TabIndex = 83
        Me.GroupBox50.Location = New System.Drawing.Point(-416, -32)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Size = New System.Drawing.Size(424, 184)
        Me.GroupBox50.TabIndex = 82
        Me.GroupBox50.TabStop = False
        Me.GroupBox50.Text = "GroupBox50"
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(360, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(64, 16)
        Me.Label21.TabIndex = 52
        Me.Label21.Text = "Riepilogo:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AxMSFlexGrid13.ContainingControl = Me
        Me.AxMSFlexGrid13.Location = New System.Drawing.Point(360, 40)
        Me.AxMSFlexGrid13.Name = "AxMSFlexGrid13"
        Me.AxMSFlexGrid13.Size = New System.Drawing.Size(328, 136)
        Me.AxMSFlexGrid13.TabIndex = 78
        Me.AxMSFlexGrid13.TabStop = False
        Me.GroupBox9.Controls.Add(Me.TextBox461)
        Me.GroupBox9.Controls.Add(Me.Label691)
        Me.GroupBox9.Controls.Add(Me.TextBox460)
        Me.GroupBox9.Controls.Add(Me.Label690)
        Me.GroupBox9.Controls.Add(Me.TextBox459)
        Me.GroupBox9.Controls.Add(Me.Label689)
        Me.GroupBox9.Controls.Add(Me.TextBox458)
        Me.GroupBox9.Controls.Add(Me.Label688)
        Me.GroupBox9.Controls.Add(Me.TextBox434)
        Me.GroupBox9.Controls.Add(Me.TextBox417)
        Me.GroupBox9.Controls.Add(Me.Label578)
        Me.GroupBox9.Controls.Add(Me.Label687)
        Me.GroupBox9.Controls.Add(Me.Label579)
        Me.GroupBox9.Controls.Add(Me.TextBox418)
        Me.GroupBox9.Controls.Add(Me.TextBox419)
        Me.GroupBox9.Controls.Add(Me.Label580)
        Me.GroupBox9.Controls.Add(Me.TextBox420)
        Me.GroupBox9.Controls.Add(Me.Label581)
        Me.GroupBox9.Location = New System.Drawing.Point(16, 272)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(544, 112)
        Me.GroupBox9.TabIndex = 66
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Parametri"
        Me.GroupBox9.Visible = False
        Me.TextBox461.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox461.Location = New System.Drawing.Point(448, 56)
        Me.TextBox461.Name = "TextBox461"
        Me.TextBox461.Size = New System.Drawing.Size(32, 20)
        Me.TextBox461.TabIndex = 72
        Me.TextBox461.TabStop = False
        Me.TextBox461.Text = ""
        Me.Label691.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label691.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label691.Location = New System.Drawing.Point(336, 56)
        Me.Label691.Name = "Label691"
        Me.Label691.Size = New System.Drawing.Size(120, 16)
        Me.Label691.TabIndex = 73
        Me.Label691.Text = "Fattore di riduzione da balconi"
        Me.Label691.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.TextBox460.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox460.Location = New System.Drawing.Point(448, 32)
        Me.TextBox460.Name = "TextBox460"
        Me.TextBox460.Size = New System.Drawing.Size(32, 20)
        Me.TextBox460.TabIndex = 70
        Me.TextBox460.TabStop = False
        Me.TextBox460.Text = ""
        Me.Label690.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label690.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label690.Location = New System.Drawing.Point(336, 32)
        Me.Label690.Name = "Label690"
        Me.Label690.Size = New System.Drawing.Size(112, 16)
        Me.Label690.TabIndex = 71
        Me.Label690.Text = "Fattore solare"
        Me.Label690.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.TextBox459.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox459.Location = New System.Drawing.Point(272, 80)
        Me.TextBox459.Name = "TextBox459"
        Me.TextBox459.Size = New System.Drawing.Size(32, 20)
        Me.TextBox459.TabIndex = 68
        Me.TextBox459.TabStop = False
        Me.TextBox459.Text = ""
        Me.Label689.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label689.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label689.Location = New System.Drawing.Point(168, 80)
        Me.Label689.Name = "Label689"
        Me.Label689.Size = New System.Drawing.Size(112, 16)
        Me.Label689.TabIndex = 69
        Me.Label689.Text = "Coefficiente ass. copertura"
        Me.Label689.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.TextBox458.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox458.Location = New System.Drawing.Point(272, 56)
        Me.TextBox458.Name = "TextBox458"
        Me.TextBox458.Size = New System.Drawing.Size(32, 20)
        Me.TextBox458.TabIndex = 66
        Me.TextBox458.TabStop = False
        Me.TextBox458.Text = ""
        Me.Label688.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label688.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label688.Location = New System.Drawing.Point(168, 56)
        Me.Label688.Name = "Label688"
        Me.Label688.Size = New System.Drawing.Size(112, 16)
        Me.Label688.TabIndex = 67
        Me.Label688.Text = "Coefficiente ass. parete"
        Me.Label688.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.TextBox434.Location = New System.Drawing.Point(96, 56)
        Me.TextBox434.Name = "TextBox434"
        Me.TextBox434.Size = New System.Drawing.Size(32, 20)
        Me.TextBox434.TabIndex = 64
        Me.TextBox434.TabStop = False
        Me.TextBox434.Text = ""
        Me.Label687.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label687.Location = New System.Drawing.Point(8, 56)
        Me.Label687.Name = "Label687"
        Me.Label687.Size = New System.Drawing.Size(96, 16)
        Me.Label687.TabIndex = 65
        Me.Label687.Text = "Ponti termici trasparente"
        Me.Label687.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.GroupBox17.Controls.Add(Me.Button176)
        Me.GroupBox17.Controls.Add(Me.Button172)
        Me.GroupBox17.Controls.Add(Me.Label628)
        Me.GroupBox17.Controls.Add(Me.Label640)
        Me.GroupBox17.Controls.Add(Me.Label626)
        Me.GroupBox17.Controls.Add(Me.Label627)
        Me.GroupBox17.Controls.Add(Me.Label624)
        Me.GroupBox17.Controls.Add(Me.Label625)
        Me.GroupBox17.Controls.Add(Me.Label616)
        Me.GroupBox17.Controls.Add(Me.Label623)
        Me.GroupBox17.Controls.Add(Me.Label607)
        Me.GroupBox17.Controls.Add(Me.Label614)
        Me.GroupBox17.Controls.Add(Me.Label605)
        Me.GroupBox17.Controls.Add(Me.Label606)
        Me.GroupBox17.Controls.Add(Me.TextBox391)
        Me.GroupBox17.Controls.Add(Me.TextBox390)
        Me.GroupBox17.Controls.Add(Me.TextBox389)
        Me.GroupBox17.Controls.Add(Me.TextBox388)
        Me.GroupBox17.Controls.Add(Me.TextBox387)
        Me.GroupBox17.Controls.Add(Me.TextBox386)
        Me.GroupBox17.Controls.Add(Me.Label496)
        Me.GroupBox17.Controls.Add(Me.Label495)
        Me.GroupBox17.Controls.Add(Me.Label494)
        Me.GroupBox17.Controls.Add(Me.Label493)
        Me.GroupBox17.Controls.Add(Me.Label492)
        Me.GroupBox17.Controls.Add(Me.Label491)
        Me.GroupBox17.Controls.Add(Me.Button178)
        Me.GroupBox17.Location = New System.Drawing.Point(368, 16)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(320, 248)
        Me.GroupBox17.TabIndex = 1
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Trasmittanze termiche"
        Me.Button176.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button176.Location = New System.Drawing.Point(256, 192)
        Me.Button176.Name = "Button176"
        Me.Button176.Size = New System.Drawing.Size(32, 32)
        Me.Button176.TabIndex = 135
        Me.ToolTip1.SetToolTip(Me.Button176, "Sblocca trasmittanze termiche")
        Me.Button172.Cursor = System.Windows.Forms.Cursors.Help
        Me.Button172.Location = New System.Drawing.Point(24, 200)
        Me.Button172.Name = "Button172"
        Me.Button172.Size = New System.Drawing.Size(32, 32)
        Me.Button172.TabIndex = 72
        Me.ToolTip1.SetToolTip(Me.Button172, "Calcola trasmittanze termiche")
        Me.Label628.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label628.ForeColor = System.Drawing.Color.DimGray
        Me.Label628.Location = New System.Drawing.Point(280, 160)
        Me.Label628.Name = "Label628"
        Me.Label628.Size = New System.Drawing.Size(8, 8)
        Me.Label628.TabIndex = 134
        Me.Label628.Text = "2"
        Me.Label640.ForeColor = System.Drawing.Color.DimGray
        Me.Label640.Location = New System.Drawing.Point(256, 160)
        Me.Label640.Name = "Label640"
        Me.Label640.Size = New System.Drawing.Size(48, 24)
        Me.Label640.TabIndex = 133
        Me.Label640.Text = "W/m  K"
        Me.Label640.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label626.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label626.ForeColor = System.Drawing.Color.DimGray
        Me.Label626.Location = New System.Drawing.Point(280, 136)
        Me.Label626.Name = "Label626"
        Me.Label626.Size = New System.Drawing.Size(8, 8)
        Me.Label626.TabIndex = 132
        Me.Label626.Text = "2"
        Me.Label627.ForeColor = System.Drawing.Color.DimGray
        Me.Label627.Location = New System.Drawing.Point(256, 136)
        Me.Label627.Name = "Label627"
        Me.Label627.Size = New System.Drawing.Size(48, 24)
        Me.Label627.TabIndex = 131
        Me.Label627.Text = "W/m  K"
        Me.Label627.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label624.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label624.ForeColor = System.Drawing.Color.DimGray
        Me.Label624.Location = New System.Drawing.Point(280, 112)
        Me.Label624.Name = "Label624"
        Me.Label624.Size = New System.Drawing.Size(8, 8)
        Me.Label624.TabIndex = 130
        Me.Label624.Text = "2"
        Me.Label625.ForeColor = System.Drawing.Color.DimGray
        Me.Label625.Location = New System.Drawing.Point(256, 112)
        Me.Label625.Name = "Label625"
        Me.Label625.Size = New System.Drawing.Size(48, 24)
        Me.Label625.TabIndex = 129
        Me.Label625.Text = "W/m  K"
        Me.Label625.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label616.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label616.ForeColor = System.Drawing.Color.DimGray
        Me.Label616.Location = New System.Drawing.Point(280, 88)
        Me.Label616.Name = "Label616"
        Me.Label616.Size = New System.Drawing.Size(8, 8)
        Me.Label616.TabIndex = 128
        Me.Label616.Text = "2"
        Me.Label623.ForeColor = System.Drawing.Color.DimGray
        Me.Label623.Location = New System.Drawing.Point(256, 88)
        Me.Label623.Name = "Label623"
        Me.Label623.Size = New System.Drawing.Size(48, 24)
        Me.Label623.TabIndex = 127
        Me.Label623.Text = "W/m  K"
        Me.Label623.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label607.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label607.ForeColor = System.Drawing.Color.DimGray
        Me.Label607.Location = New System.Drawing.Point(280, 64)
        Me.Label607.Name = "Label607"
        Me.Label607.Size = New System.Drawing.Size(8, 8)
        Me.Label607.TabIndex = 126
        Me.Label607.Text = "2"
        Me.Label614.ForeColor = System.Drawing.Color.DimGray
        Me.Label614.Location = New System.Drawing.Point(256, 64)
        Me.Label614.Name = "Label614"
        Me.Label614.Size = New System.Drawing.Size(48, 24)
        Me.Label614.TabIndex = 125
        Me.Label614.Text = "W/m  K"
        Me.Label614.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label605.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label605.ForeColor = System.Drawing.Color.DimGray
        Me.Label605.Location = New System.Drawing.Point(280, 40)
        Me.Label605.Name = "Label605"
        Me.Label605.Size = New System.Drawing.Size(8, 8)
        Me.Label605.TabIndex = 124
        Me.Label605.Text = "2"
        Me.Label606.ForeColor = System.Drawing.Color.DimGray
        Me.Label606.Location = New System.Drawing.Point(256, 40)
        Me.Label606.Name = "Label606"
        Me.Label606.Size = New System.Drawing.Size(48, 24)
        Me.Label606.TabIndex = 123
        Me.Label606.Text = "W/m  K"
        Me.Label606.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox391.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox391.Enabled = False
        Me.TextBox391.Location = New System.Drawing.Point(208, 160)
        Me.TextBox391.Name = "TextBox391"
        Me.TextBox391.Size = New System.Drawing.Size(40, 20)
        Me.TextBox391.TabIndex = 75
        Me.TextBox391.TabStop = False
        Me.TextBox391.Text = ""
        Me.TextBox390.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox390.Enabled = False
        Me.TextBox390.Location = New System.Drawing.Point(208, 112)
        Me.TextBox390.Name = "TextBox390"
        Me.TextBox390.Size = New System.Drawing.Size(40, 20)
        Me.TextBox390.TabIndex = 74
        Me.TextBox390.TabStop = False
        Me.TextBox390.Text = ""
        Me.TextBox389.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox389.Enabled = False
        Me.TextBox389.Location = New System.Drawing.Point(208, 88)
        Me.TextBox389.Name = "TextBox389"
        Me.TextBox389.Size = New System.Drawing.Size(40, 20)
        Me.TextBox389.TabIndex = 73
        Me.TextBox389.TabStop = False
        Me.TextBox389.Text = ""
        Me.TextBox388.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox388.Enabled = False
        Me.TextBox388.Location = New System.Drawing.Point(208, 136)
        Me.TextBox388.Name = "TextBox388"
        Me.TextBox388.Size = New System.Drawing.Size(40, 20)
        Me.TextBox388.TabIndex = 72
        Me.TextBox388.TabStop = False
        Me.TextBox388.Text = ""
        Me.TextBox387.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox387.Enabled = False
        Me.TextBox387.Location = New System.Drawing.Point(208, 64)
        Me.TextBox387.Name = "TextBox387"
        Me.TextBox387.Size = New System.Drawing.Size(40, 20)
        Me.TextBox387.TabIndex = 71
        Me.TextBox387.TabStop = False
        Me.TextBox387.Text = ""
        Me.TextBox386.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox386.Enabled = False
        Me.TextBox386.Location = New System.Drawing.Point(208, 40)
        Me.TextBox386.Name = "TextBox386"
        Me.TextBox386.Size = New System.Drawing.Size(40, 20)
        Me.TextBox386.TabIndex = 70
        Me.TextBox386.TabStop = False
        Me.TextBox386.Text = ""
        Me.Label496.BackColor = System.Drawing.SystemColors.Control
        Me.Label496.Location = New System.Drawing.Point(16, 160)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(184, 16)
        Me.Label496.TabIndex = 81
        Me.Label496.Text = "Solaio verso terra o esterno"
        Me.Label496.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label495.BackColor = System.Drawing.SystemColors.Control
        Me.Label495.Location = New System.Drawing.Point(16, 88)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(184, 16)
        Me.Label495.TabIndex = 80
        Me.Label495.Text = "Pareti verso vano scale"
        Me.Label495.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label494.BackColor = System.Drawing.SystemColors.Control
        Me.Label494.Location = New System.Drawing.Point(16, 112)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(184, 16)
        Me.Label494.TabIndex = 79
        Me.Label494.Text = "Solaio verso cantina o verso garage"
        Me.Label494.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label493.BackColor = System.Drawing.SystemColors.Control
        Me.Label493.Location = New System.Drawing.Point(16, 136)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(184, 16)
        Me.Label493.TabIndex = 78
        Me.Label493.Text = "Solaio confinante con sottotetto "
        Me.Label493.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label492.BackColor = System.Drawing.SystemColors.Control
        Me.Label492.Location = New System.Drawing.Point(16, 64)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(184, 16)
        Me.Label492.TabIndex = 77
        Me.Label492.Text = "Copertura"
        Me.Label492.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label491.BackColor = System.Drawing.SystemColors.Control
        Me.Label491.Location = New System.Drawing.Point(16, 40)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(184, 16)
        Me.Label491.TabIndex = 76
        Me.Label491.Text = "Pareti perimetrali"
        Me.Label491.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button178.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button178.Location = New System.Drawing.Point(256, 192)
        Me.Button178.Name = "Button178"
        Me.Button178.Size = New System.Drawing.Size(32, 32)
        Me.Button178.TabIndex = 136
        Me.ToolTip1.SetToolTip(Me.Button178, "Blocca trasmittanze termiche")
        Me.Button178.Visible = False
        Me.Panel64.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel64.Controls.Add(Me.Panel71)
        Me.Panel64.Controls.Add(Me.Panel70)
        Me.Panel64.Controls.Add(Me.Panel69)
        Me.Panel64.Controls.Add(Me.Panel68)
        Me.Panel64.Controls.Add(Me.Panel66)
        Me.Panel64.Controls.Add(Me.Panel65)
        Me.Panel64.Location = New System.Drawing.Point(16, 24)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(344, 240)
        Me.Panel64.TabIndex = 0
        Me.Panel64.TabStop = True
        Me.Panel71.BackColor = System.Drawing.SystemColors.Control
        Me.Panel71.Controls.Add(Me.Label47)
        Me.Panel71.Controls.Add(Me.ComboBox16)
        Me.Panel71.Controls.Add(Me.Label211)
        Me.Panel71.Controls.Add(Me.PictureBox3)
        Me.Panel71.Controls.Add(Me.Button68)
        Me.Panel71.Controls.Add(Me.ComboBox12)
        Me.Panel71.Controls.Add(Me.Button69)
        Me.Panel71.Controls.Add(Me.Label218)
        Me.Panel71.Controls.Add(Me.Label217)
        Me.Panel71.Controls.Add(Me.CheckBox54)
        Me.Panel71.Location = New System.Drawing.Point(8, 88)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(328, 144)
        Me.Panel71.TabIndex = 6
        Me.Panel71.TabStop = True
        Me.Label47.ForeColor = System.Drawing.Color.DimGray
        Me.Label47.Location = New System.Drawing.Point(232, 112)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(24, 24)
        Me.Label47.TabIndex = 118
        Me.Label47.Text = "m"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label47.Visible = False
        Me.ComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox16.Location = New System.Drawing.Point(160, 112)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(72, 21)
        Me.ComboBox16.TabIndex = 71
        Me.ComboBox16.Visible = False
        Me.Label211.Location = New System.Drawing.Point(16, 48)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(112, 16)
        Me.Label211.TabIndex = 62
        Me.Label211.Text = "Tipologia"
        Me.PictureBox3.BackColor = System.Drawing.Color.Silver
        Me.PictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        Me.Button68.BackColor = System.Drawing.Color.Silver
        Me.Button68.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button68.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button68.Location = New System.Drawing.Point(312, 0)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(16, 16)
        Me.Button68.TabIndex = 68
        Me.Button68.Text = ">"
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox12.Location = New System.Drawing.Point(16, 64)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(296, 21)
        Me.ComboBox12.TabIndex = 69
        Me.Button69.BackColor = System.Drawing.Color.Silver
        Me.Button69.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button69.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button69.Location = New System.Drawing.Point(312, 0)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(16, 16)
        Me.Button69.TabIndex = 68
        Me.Button69.Text = "<"
        Me.Label218.BackColor = System.Drawing.Color.Silver
        Me.Label218.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label218.Location = New System.Drawing.Point(24, 0)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(304, 16)
        Me.Label218.TabIndex = 0
        Me.Label218.Text = "Solaio verso terra o esterno"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label217.Location = New System.Drawing.Point(40, 112)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(104, 24)
        Me.Label217.TabIndex = 61
        Me.Label217.Text = "Spessore isolante"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBox54.Location = New System.Drawing.Point(16, 112)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(112, 24)
        Me.CheckBox54.TabIndex = 70
        Me.Panel70.BackColor = System.Drawing.SystemColors.Control
        Me.Panel70.Controls.Add(Me.Label97)
        Me.Panel70.Controls.Add(Me.ComboBox17)
        Me.Panel70.Controls.Add(Me.Label200)
        Me.Panel70.Controls.Add(Me.PictureBox9)
        Me.Panel70.Controls.Add(Me.Button60)
        Me.Panel70.Controls.Add(Me.ComboBox20)
        Me.Panel70.Controls.Add(Me.Button67)
        Me.Panel70.Controls.Add(Me.Label201)
        Me.Panel70.Controls.Add(Me.Label202)
        Me.Panel70.Controls.Add(Me.CheckBox55)
        Me.Panel70.Location = New System.Drawing.Point(8, 72)
    End Sub

#End Region

End Class

Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


    ' NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    ' Può essere modificata utilizzando Progettazione Windows Form.  
    ' Non modificarla presso l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Me.GroupBox73.Controls.Add(Me.TextBox490)
        Me.GroupBox73.Controls.Add(Me.TextBox487)
        Me.GroupBox73.Controls.Add(Me.Label741)
        Me.GroupBox73.Controls.Add(Me.Label740)
        Me.GroupBox73.Controls.Add(Me.Label739)
        Me.GroupBox73.Controls.Add(Me.Label736)
        Me.GroupBox73.Controls.Add(Me.Panel152)
        Me.GroupBox73.Location = New System.Drawing.Point(40, 184)
        Me.GroupBox73.Name = "GroupBox73"
        Me.GroupBox73.Size = New System.Drawing.Size(696, 200)
        Me.GroupBox73.TabIndex = 5
        Me.GroupBox73.TabStop = False
        Me.GroupBox73.Text = "Informazioni amministrative"
        '
        'TextBox179
        '
        Me.TextBox179.Location = New System.Drawing.Point(488, 48)
        Me.TextBox179.MaxLength = 4
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New System.Drawing.Size(64, 20)
        Me.TextBox179.TabIndex = 10
        Me.TextBox179.Text = ""
        '
        'Label789
        '
        Me.Label789.BackColor = System.Drawing.Color.Tan
        Me.Label789.Location = New System.Drawing.Point(368, 48)
        Me.Label789.Name = "Label789"
        Me.Label789.Size = New System.Drawing.Size(128, 24)
        Me.Label789.TabIndex = 43
        Me.Label789.Text = "Anno di costruzione"
        Me.Label789.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox39
        '
        Me.ComboBox39.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox39.Items.AddRange(New Object() {"Intero edificio", "Porzione di edificio per impianto", "Singola unità abitativa"})
        Me.ComboBox39.Location = New System.Drawing.Point(152, 24)
        Me.ComboBox39.Name = "ComboBox39"
        Me.ComboBox39.Size = New System.Drawing.Size(192, 21)
        Me.ComboBox39.TabIndex = 0
        '
        'Label765
        '
        Me.Label765.BackColor = System.Drawing.Color.Tan
        Me.Label765.Location = New System.Drawing.Point(24, 24)
        Me.Label765.Name = "Label765"
        Me.Label765.Size = New System.Drawing.Size(128, 24)
        Me.Label765.TabIndex = 42
        Me.Label765.Text = "Oggetto dell'intervento"
        Me.Label765.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox166
        '
        Me.TextBox166.Location = New System.Drawing.Point(488, 24)
        Me.TextBox166.MaxLength = 27
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New System.Drawing.Size(192, 20)
        Me.TextBox166.TabIndex = 9
        Me.TextBox166.Text = ""
        '
        'Label764
        '
        Me.Label764.BackColor = System.Drawing.Color.Tan
        Me.Label764.Location = New System.Drawing.Point(368, 24)
        Me.Label764.Name = "Label764"
        Me.Label764.Size = New System.Drawing.Size(128, 24)
        Me.Label764.TabIndex = 40
        Me.Label764.Text = "Tipologia di intervento"
        Me.Label764.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox161
        '
        Me.TextBox161.Location = New System.Drawing.Point(488, 120)
        Me.TextBox161.MaxLength = 27
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New System.Drawing.Size(192, 20)
        Me.TextBox161.TabIndex = 13
        Me.TextBox161.Text = ""
        '
        'TextBox162
        '
        Me.TextBox162.Location = New System.Drawing.Point(488, 96)
        Me.TextBox162.MaxLength = 27
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New System.Drawing.Size(192, 20)
        Me.TextBox162.TabIndex = 12
        Me.TextBox162.Text = ""
        '
        'TextBox163
        '
        Me.TextBox163.Location = New System.Drawing.Point(488, 72)
        Me.TextBox163.MaxLength = 27
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New System.Drawing.Size(192, 20)
        Me.TextBox163.TabIndex = 11
        Me.TextBox163.Text = ""
        '
        'Label737
        '
        Me.Label737.BackColor = System.Drawing.Color.Tan
        Me.Label737.Location = New System.Drawing.Point(368, 120)
        Me.Label737.Name = "Label737"
        Me.Label737.Size = New System.Drawing.Size(104, 24)
        Me.Label737.TabIndex = 36
        Me.Label737.Text = "Costruttore"
        Me.Label737.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label742
        '
        Me.Label742.BackColor = System.Drawing.Color.Tan
        Me.Label742.Location = New System.Drawing.Point(368, 96)
        Me.Label742.Name = "Label742"
        Me.Label742.Size = New System.Drawing.Size(112, 24)
        Me.Label742.TabIndex = 35
        Me.Label742.Text = "Direttore Lavori"
        Me.Label742.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label755
        '
        Me.Label755.BackColor = System.Drawing.Color.Tan
        Me.Label755.Location = New System.Drawing.Point(368, 72)
        Me.Label755.Name = "Label755"
        Me.Label755.Size = New System.Drawing.Size(128, 24)
        Me.Label755.TabIndex = 34
        Me.Label755.Text = "Progettista"
        Me.Label755.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox115
        '
        Me.TextBox115.Location = New System.Drawing.Point(152, 168)
        Me.TextBox115.MaxLength = 50
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(192, 20)
        Me.TextBox115.TabIndex = 8
        Me.TextBox115.Text = ""
        '
        'TextBox120
        '
        Me.TextBox120.Location = New System.Drawing.Point(152, 144)
        Me.TextBox120.MaxLength = 50
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(192, 20)
        Me.TextBox120.TabIndex = 7
        Me.TextBox120.Text = ""
        '
        'TextBox134
        '
        Me.TextBox134.Location = New System.Drawing.Point(152, 120)
        Me.TextBox134.MaxLength = 50
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(192, 20)
        Me.TextBox134.TabIndex = 6
        Me.TextBox134.Text = ""
        '
        'Label744
        '
        Me.Label744.BackColor = System.Drawing.Color.Tan
        Me.Label744.Location = New System.Drawing.Point(24, 170)
        Me.Label744.Name = "Label744"
        Me.Label744.Size = New System.Drawing.Size(64, 16)
        Me.Label744.TabIndex = 30
        Me.Label744.Text = "Subalterno"
        Me.Label744.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label745
        '
        Me.Label745.BackColor = System.Drawing.Color.Tan
        Me.Label745.Location = New System.Drawing.Point(24, 144)
        Me.Label745.Name = "Label745"
        Me.Label745.Size = New System.Drawing.Size(64, 24)
        Me.Label745.TabIndex = 29
        Me.Label745.Text = "Particella"
        Me.Label745.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label754
        '
        Me.Label754.BackColor = System.Drawing.Color.Tan
        Me.Label754.Location = New System.Drawing.Point(24, 120)
        Me.Label754.Name = "Label754"
        Me.Label754.Size = New System.Drawing.Size(128, 24)
        Me.Label754.TabIndex = 28
        Me.Label754.Text = "Foglio"
        Me.Label754.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label743
        '
        Me.Label743.BackColor = System.Drawing.Color.Tan
        Me.Label743.Location = New System.Drawing.Point(296, 48)
        Me.Label743.Name = "Label743"
        Me.Label743.Size = New System.Drawing.Size(8, 24)
        Me.Label743.TabIndex = 27
        Me.Label743.Text = "-"
        Me.Label743.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label734
        '
        Me.Label734.BackColor = System.Drawing.Color.Tan
        Me.Label734.Location = New System.Drawing.Point(216, 48)
        Me.Label734.Name = "Label734"
        Me.Label734.Size = New System.Drawing.Size(8, 24)
        Me.Label734.TabIndex = 26
        Me.Label734.Text = "-"
        Me.Label734.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox113
        '
        Me.TextBox113.Location = New System.Drawing.Point(304, 48)
        Me.TextBox113.MaxLength = 2
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(40, 20)
        Me.TextBox113.TabIndex = 3
        Me.TextBox113.Text = ""
        '
        'TextBox98
        '
        Me.TextBox98.Location = New System.Drawing.Point(224, 48)
        Me.TextBox98.MaxLength = 6
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(72, 20)
        Me.TextBox98.TabIndex = 2
        Me.TextBox98.Text = ""
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(152, 48)
        Me.TextBox48.MaxLength = 5
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(64, 20)
        Me.TextBox48.TabIndex = 1
        Me.TextBox48.Text = ""
        '
        'Label245
        '
        Me.Label245.BackColor = System.Drawing.Color.Tan
        Me.Label245.Location = New System.Drawing.Point(24, 48)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(128, 24)
        Me.Label245.TabIndex = 23
        Me.Label245.Text = "Numero di protocollo"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox492
        '
        Me.TextBox492.Location = New System.Drawing.Point(488, 168)
        Me.TextBox492.MaxLength = 10
        Me.TextBox492.Name = "TextBox492"
        Me.TextBox492.Size = New System.Drawing.Size(192, 20)
        Me.TextBox492.TabIndex = 15
        Me.TextBox492.Text = ""
        '
        'TextBox491
        '
        Me.TextBox491.Location = New System.Drawing.Point(488, 144)
        Me.TextBox491.MaxLength = 27
        Me.TextBox491.Name = "TextBox491"
        Me.TextBox491.Size = New System.Drawing.Size(192, 20)
        Me.TextBox491.TabIndex = 14
        Me.TextBox491.Text = ""
        '
        'TextBox490
        '
        Me.TextBox490.Location = New System.Drawing.Point(152, 72)
        Me.TextBox490.MaxLength = 100
        Me.TextBox490.Name = "TextBox490"
        Me.TextBox490.Size = New System.Drawing.Size(192, 20)
        Me.TextBox490.TabIndex = 4
        Me.TextBox490.Text = ""
        '
        'TextBox487
        '
        Me.TextBox487.Location = New System.Drawing.Point(152, 96)
        Me.TextBox487.MaxLength = 27
        Me.TextBox487.Name = "TextBox487"
        Me.TextBox487.Size = New System.Drawing.Size(192, 20)
        Me.TextBox487.TabIndex = 5
        Me.TextBox487.Text = ""
        '
        'Label741
        '
        Me.Label741.BackColor = System.Drawing.Color.Tan
        Me.Label741.Location = New System.Drawing.Point(368, 170)
        Me.Label741.Name = "Label741"
        Me.Label741.Size = New System.Drawing.Size(128, 16)
        Me.Label741.TabIndex = 7
        Me.Label741.Text = "Elenco Certificatori N°"
        Me.Label741.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label740
        '
        Me.Label740.BackColor = System.Drawing.Color.Tan
        Me.Label740.Location = New System.Drawing.Point(368, 144)
        Me.Label740.Name = "Label740"
        Me.Label740.Size = New System.Drawing.Size(128, 24)
        Me.Label740.TabIndex = 6
        Me.Label740.Text = "Soggetto Certificatore"
        Me.Label740.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label739
        '
        Me.Label739.BackColor = System.Drawing.Color.Tan
        Me.Label739.Location = New System.Drawing.Point(24, 72)
        Me.Label739.Name = "Label739"
        Me.Label739.Size = New System.Drawing.Size(128, 24)
        Me.Label739.TabIndex = 5
        Me.Label739.Text = "Nome intestatario"
        Me.Label739.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label736
        '
        Me.Label736.BackColor = System.Drawing.Color.Tan
        Me.Label736.Location = New System.Drawing.Point(24, 96)
        Me.Label736.Name = "Label736"
        Me.Label736.Size = New System.Drawing.Size(128, 24)
        Me.Label736.TabIndex = 2
        Me.Label736.Text = "Indirizzo"
        Me.Label736.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel152
        '
        Me.Panel152.BackColor = System.Drawing.Color.Tan
        Me.Panel152.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel152.Location = New System.Drawing.Point(8, 16)
        Me.Panel152.Name = "Panel152"
        Me.Panel152.Size = New System.Drawing.Size(680, 178)
        Me.Panel152.TabIndex = 44
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Location = New System.Drawing.Point(376, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 24)
        Me.Label6.TabIndex = 95
        Me.Label6.Text = "Regione"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Visible = False
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(456, 56)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(56, 20)
        Me.TextBox9.TabIndex = 29
        Me.TextBox9.TabStop = False
        Me.TextBox9.Text = "1"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(472, 32)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(16, 16)
        Me.Label28.TabIndex = 22
        Me.Label28.Text = "O"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(368, 32)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(16, 16)
        Me.Label27.TabIndex = 20
        Me.Label27.Text = "S"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(344, 56)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(56, 20)
        Me.TextBox8.TabIndex = 27
        Me.TextBox8.TabStop = False
        Me.TextBox8.Text = "1"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(232, 56)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(56, 20)
        Me.TextBox7.TabIndex = 25
        Me.TextBox7.TabStop = False
        Me.TextBox7.Text = "1"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(416, 32)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(32, 16)
        Me.Label31.TabIndex = 28
        Me.Label31.Text = "S/O"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(304, 32)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(24, 16)
        Me.Label30.TabIndex = 26
        Me.Label30.Text = "S/E"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(232, 96)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(56, 20)
        Me.TextBox11.TabIndex = 33
        Me.TextBox11.TabStop = False
        Me.TextBox11.Text = "0"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(120, 96)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(56, 20)
        Me.TextBox10.TabIndex = 31
        Me.TextBox10.TabStop = False
        Me.TextBox10.Text = "0"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(192, 32)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(24, 16)
        Me.Label29.TabIndex = 24
        Me.Label29.Text = "N/E"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(344, 96)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(56, 20)
        Me.TextBox12.TabIndex = 35
        Me.TextBox12.TabStop = False
        Me.TextBox12.Text = "0"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(16, 56)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(80, 16)
        Me.Label24.TabIndex = 15
        Me.Label24.Text = "Distanza (m)"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox22)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(608, 182)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.Visible = False
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label176)
        Me.GroupBox22.Controls.Add(Me.Label177)
        Me.GroupBox22.Controls.Add(Me.Label178)
        Me.GroupBox22.Controls.Add(Me.Label179)
        Me.GroupBox22.Controls.Add(Me.Label180)
        Me.GroupBox22.Controls.Add(Me.Label181)
        Me.GroupBox22.Controls.Add(Me.TextBox79)
        Me.GroupBox22.Controls.Add(Me.TextBox80)
        Me.GroupBox22.Controls.Add(Me.TextBox81)
        Me.GroupBox22.Controls.Add(Me.TextBox82)
        Me.GroupBox22.Controls.Add(Me.TextBox83)
        Me.GroupBox22.Controls.Add(Me.TextBox84)
        Me.GroupBox22.Controls.Add(Me.TextBox85)
        Me.GroupBox22.Controls.Add(Me.TextBox88)
        Me.GroupBox22.Controls.Add(Me.TextBox89)
        Me.GroupBox22.Controls.Add(Me.TextBox90)
        Me.GroupBox22.Controls.Add(Me.Label182)
        Me.GroupBox22.Controls.Add(Me.TextBox91)
        Me.GroupBox22.Controls.Add(Me.TextBox92)
        Me.GroupBox22.Controls.Add(Me.TextBox93)
        Me.GroupBox22.Controls.Add(Me.TextBox94)
        Me.GroupBox22.Controls.Add(Me.TextBox95)
        Me.GroupBox22.Controls.Add(Me.Label183)
        Me.GroupBox22.Controls.Add(Me.TextBox96)
        Me.GroupBox22.Controls.Add(Me.TextBox97)
        Me.GroupBox22.Controls.Add(Me.TextBox99)
        Me.GroupBox22.Controls.Add(Me.TextBox100)
        Me.GroupBox22.Controls.Add(Me.TextBox101)
        Me.GroupBox22.Controls.Add(Me.TextBox102)
        Me.GroupBox22.Controls.Add(Me.TextBox103)
        Me.GroupBox22.Controls.Add(Me.TextBox104)
        Me.GroupBox22.Controls.Add(Me.TextBox105)
        Me.GroupBox22.Controls.Add(Me.Label184)
        Me.GroupBox22.Controls.Add(Me.Label185)
        Me.GroupBox22.Controls.Add(Me.Label186)
        Me.GroupBox22.Controls.Add(Me.TextBox106)
        Me.GroupBox22.Controls.Add(Me.Label175)
        Me.GroupBox22.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(592, 168)
        Me.GroupBox22.TabIndex = 87
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "GroupBox22"
        '
        'Label176
        '
        Me.Label176.Location = New System.Drawing.Point(536, 24)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(24, 16)
        Me.Label176.TabIndex = 65
        Me.Label176.Text = "N/O"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label177
        '
        Me.Label177.Location = New System.Drawing.Point(376, 24)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(16, 16)
        Me.Label177.TabIndex = 62
        Me.Label177.Text = "S"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label178
        '
        Me.Label178.Location = New System.Drawing.Point(424, 24)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(32, 16)
        Me.Label178.TabIndex = 64
        Me.Label178.Text = "S/O"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label179
        '
        Me.Label179.Location = New System.Drawing.Point(152, 24)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(16, 16)
        Me.Label179.TabIndex = 58
        Me.Label179.Text = "N"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label180
        '
        Me.Label180.Location = New System.Drawing.Point(312, 24)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(24, 16)
        Me.Label180.TabIndex = 61
        Me.Label180.Text = "S/E"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label181
        '
        Me.Label181.Location = New System.Drawing.Point(200, 24)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(24, 16)
        Me.Label181.TabIndex = 60
        Me.Label181.Text = "N/E"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox79
        '
        Me.TextBox79.Location = New System.Drawing.Point(528, 40)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(56, 20)
        Me.TextBox79.TabIndex = 56
        Me.TextBox79.TabStop = False
        Me.TextBox79.Text = "0"
        '
        'TextBox80
        '
        Me.TextBox80.Location = New System.Drawing.Point(304, 40)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(56, 20)
        Me.TextBox80.TabIndex = 54
        Me.TextBox80.TabStop = False
        Me.TextBox80.Text = "0"
        '
        'TextBox81
        '
        Me.TextBox81.Location = New System.Drawing.Point(192, 40)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(56, 20)
        Me.TextBox81.TabIndex = 53
        Me.TextBox81.TabStop = False
        Me.TextBox81.Text = "0"
        '
        'TextBox82
        '
        Me.TextBox82.Location = New System.Drawing.Point(416, 40)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(56, 20)
        Me.TextBox82.TabIndex = 55
        Me.TextBox82.TabStop = False
        Me.TextBox82.Text = "0"
        '
        'TextBox83
        '
        Me.TextBox83.Location = New System.Drawing.Point(472, 40)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(56, 20)
        Me.TextBox83.TabIndex = 52
        Me.TextBox83.TabStop = False
        Me.TextBox83.Text = "0"
        '
        'TextBox84
        '
        Me.TextBox84.Location = New System.Drawing.Point(248, 40)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(56, 20)
        Me.TextBox84.TabIndex = 50
        Me.TextBox84.TabStop = False
        Me.TextBox84.Text = "0"
        '
        'TextBox85
        '
        Me.TextBox85.Location = New System.Drawing.Point(136, 72)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(56, 20)
        Me.TextBox85.TabIndex = 69
        Me.TextBox85.TabStop = False
        Me.TextBox85.Text = "0"
        '
        'TextBox88
        '
        Me.TextBox88.Location = New System.Drawing.Point(136, 40)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(56, 20)
        Me.TextBox88.TabIndex = 49
        Me.TextBox88.TabStop = False
        Me.TextBox88.Text = "0"
        '
        'TextBox89
        '
        Me.TextBox89.Location = New System.Drawing.Point(304, 72)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(56, 20)
        Me.TextBox89.TabIndex = 74
        Me.TextBox89.TabStop = False
        Me.TextBox89.Text = "0"
        '
        'TextBox90
        '
        Me.TextBox90.Location = New System.Drawing.Point(360, 40)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(56, 20)
        Me.TextBox90.TabIndex = 51
        Me.TextBox90.TabStop = False
        Me.TextBox90.Text = "0"
        '
        'Label182
        '
        Me.Label182.Location = New System.Drawing.Point(24, 136)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(216, 16)
        Me.Label182.TabIndex = 66
        Me.Label182.Text = "Volume netto dello spazio riscaldato (m3)"
        '
        'TextBox91
        '
        Me.TextBox91.Location = New System.Drawing.Point(528, 72)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(56, 20)
        Me.TextBox91.TabIndex = 76
        Me.TextBox91.TabStop = False
        Me.TextBox91.Text = "0"
        '
        'TextBox92
        '
        Me.TextBox92.Location = New System.Drawing.Point(416, 72)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(56, 20)
        Me.TextBox92.TabIndex = 75
        Me.TextBox92.TabStop = False
        Me.TextBox92.Text = "0"
        '
        'TextBox93
        '
        Me.TextBox93.Location = New System.Drawing.Point(248, 72)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(56, 20)
        Me.TextBox93.TabIndex = 70
        Me.TextBox93.TabStop = False
        Me.TextBox93.Text = "0"
        '
        'TextBox94
        '
        Me.TextBox94.Location = New System.Drawing.Point(360, 72)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(56, 20)
        Me.TextBox94.TabIndex = 71
        Me.TextBox94.TabStop = False
        Me.TextBox94.Text = "0"
        '
        'TextBox95
        '
        Me.TextBox95.Location = New System.Drawing.Point(528, 104)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(56, 20)
        Me.TextBox95.TabIndex = 85
        Me.TextBox95.TabStop = False
        Me.TextBox95.Text = "0"
        '
        'Label183
        '
        Me.Label183.Location = New System.Drawing.Point(24, 72)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(128, 24)
        Me.Label183.TabIndex = 68
        Me.Label183.Text = "Angoli Aggetti orizz"
        '
        'TextBox96
        '
        Me.TextBox96.Location = New System.Drawing.Point(304, 104)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(56, 20)
        Me.TextBox96.TabIndex = 83
        Me.TextBox96.TabStop = False
        Me.TextBox96.Text = "0"
        '
        'TextBox97
        '
        Me.TextBox97.Location = New System.Drawing.Point(472, 72)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(56, 20)
        Me.TextBox97.TabIndex = 72
        Me.TextBox97.TabStop = False
        Me.TextBox97.Text = "0"
        '
        'TextBox99
        '
        Me.TextBox99.Location = New System.Drawing.Point(192, 104)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(56, 20)
        Me.TextBox99.TabIndex = 82
        Me.TextBox99.TabStop = False
        Me.TextBox99.Text = "0"
        '
        'TextBox100
        '
        Me.TextBox100.Location = New System.Drawing.Point(416, 104)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(56, 20)
        Me.TextBox100.TabIndex = 84
        Me.TextBox100.TabStop = False
        Me.TextBox100.Text = "0"
        '
        'TextBox101
        '
        Me.TextBox101.Location = New System.Drawing.Point(472, 104)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(56, 20)
        Me.TextBox101.TabIndex = 81
        Me.TextBox101.TabStop = False
        Me.TextBox101.Text = "0"
        '
        'TextBox102
        '
        Me.TextBox102.Location = New System.Drawing.Point(248, 104)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(56, 20)
        Me.TextBox102.TabIndex = 79
        Me.TextBox102.TabStop = False
        Me.TextBox102.Text = "0"
        '
        'TextBox103
        '
        Me.TextBox103.Location = New System.Drawing.Point(136, 104)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(56, 20)
        Me.TextBox103.TabIndex = 78
        Me.TextBox103.TabStop = False
        Me.TextBox103.Text = "0"
        '
        'TextBox104
        '
        Me.TextBox104.Location = New System.Drawing.Point(360, 104)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(56, 20)
        Me.TextBox104.TabIndex = 80
        Me.TextBox104.TabStop = False
        Me.TextBox104.Text = "0"
        '
        'TextBox105
        '
        Me.TextBox105.Location = New System.Drawing.Point(248, 136)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(56, 20)
        Me.TextBox105.TabIndex = 67
        Me.TextBox105.TabStop = False
        Me.TextBox105.Text = ""
        '
        'Label184
        '
        Me.Label184.Location = New System.Drawing.Point(24, 104)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(128, 24)
        Me.Label184.TabIndex = 77
        Me.Label184.Text = "Angoli Aggetti vert"
        '
        'Label185
        '
        Me.Label185.Location = New System.Drawing.Point(264, 24)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(16, 16)
        Me.Label185.TabIndex = 59
        Me.Label185.Text = "E"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label186
        '
        Me.Label186.Location = New System.Drawing.Point(480, 24)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(16, 16)
        Me.Label186.TabIndex = 63
        Me.Label186.Text = "O"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox106
        '
        Me.TextBox106.Location = New System.Drawing.Point(192, 72)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(56, 20)
        Me.TextBox106.TabIndex = 73
        Me.TextBox106.TabStop = False
        Me.TextBox106.Text = "0"
        '
        'Label175
        '
        Me.Label175.Location = New System.Drawing.Point(24, 40)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(128, 24)
        Me.Label175.TabIndex = 39
        Me.Label175.Text = "Angoli Ostruzioni"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox27)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(608, 182)
        Me.TabPage6.TabIndex = 2
        Me.TabPage6.Text = "TabPage6"
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.Label203)
        Me.GroupBox27.Controls.Add(Me.Label206)
        Me.GroupBox27.Controls.Add(Me.Label207)
        Me.GroupBox27.Controls.Add(Me.Label208)
        Me.GroupBox27.Controls.Add(Me.Label209)
        Me.GroupBox27.Controls.Add(Me.Label210)
        Me.GroupBox27.Controls.Add(Me.TextBox111)
        Me.GroupBox27.Controls.Add(Me.TextBox112)
        Me.GroupBox27.Controls.Add(Me.TextBox114)
        Me.GroupBox27.Controls.Add(Me.TextBox116)
        Me.GroupBox27.Controls.Add(Me.TextBox117)
        Me.GroupBox27.Controls.Add(Me.TextBox118)
        Me.GroupBox27.Controls.Add(Me.TextBox119)
        Me.GroupBox27.Controls.Add(Me.TextBox121)
        Me.GroupBox27.Controls.Add(Me.TextBox122)
        Me.GroupBox27.Controls.Add(Me.TextBox123)
        Me.GroupBox27.Controls.Add(Me.TextBox124)
        Me.GroupBox27.Controls.Add(Me.TextBox125)
        Me.GroupBox27.Controls.Add(Me.TextBox126)
        Me.GroupBox27.Controls.Add(Me.TextBox127)
        Me.GroupBox27.Controls.Add(Me.Label212)
        Me.GroupBox27.Controls.Add(Me.TextBox130)
        Me.GroupBox27.Controls.Add(Me.Label214)
        Me.GroupBox27.Controls.Add(Me.Label215)
        Me.GroupBox27.Controls.Add(Me.TextBox138)
        Me.GroupBox27.Controls.Add(Me.Label216)
        Me.GroupBox27.Location = New System.Drawing.Point(16, 7)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(592, 168)
        Me.GroupBox27.TabIndex = 88
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "GroupBox27"
        '
        'Label203
        '
        Me.Label203.Location = New System.Drawing.Point(536, 24)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(24, 16)
        Me.Label203.TabIndex = 65
        Me.Label203.Text = "N/O"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label206
        '
        Me.Label206.Location = New System.Drawing.Point(376, 24)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(16, 16)
        Me.Label206.TabIndex = 62
        Me.Label206.Text = "S"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label207
        '
        Me.Label207.Location = New System.Drawing.Point(424, 24)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(32, 16)
        Me.Label207.TabIndex = 64
        Me.Label207.Text = "S/O"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label208
        '
        Me.Label208.Location = New System.Drawing.Point(152, 24)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(16, 16)
        Me.Label208.TabIndex = 58
        Me.Label208.Text = "N"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label209
        '
        Me.Label209.Location = New System.Drawing.Point(312, 24)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(24, 16)
        Me.Label209.TabIndex = 61
        Me.Label209.Text = "S/E"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label210
        '
        Me.Label210.Location = New System.Drawing.Point(200, 24)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(24, 16)
    End Sub

#End Region

End Class

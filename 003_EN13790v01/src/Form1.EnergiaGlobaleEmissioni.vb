Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart28()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        '
        'RadioButton49
        '
        Me.RadioButton49.Size = New System.Drawing.Size(48, 16)
        Me.RadioButton49.TabIndex = 210
        Me.RadioButton49.TabStop = True
        Me.RadioButton49.Text = "2010"
        Me.RadioButton49.Visible = False
        '
        'RadioButton50
        '
        Me.RadioButton50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton50.Location = New System.Drawing.Point(160, 24)
        Me.RadioButton50.Name = "RadioButton50"
        Me.RadioButton50.Size = New System.Drawing.Size(48, 16)
        Me.RadioButton50.TabIndex = 209
        Me.RadioButton50.Text = "2008"
        Me.RadioButton50.Visible = False
        '
        'RadioButton51
        '
        Me.RadioButton51.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton51.Location = New System.Drawing.Point(96, 24)
        Me.RadioButton51.Name = "RadioButton51"
        Me.RadioButton51.Size = New System.Drawing.Size(48, 16)
        Me.RadioButton51.TabIndex = 208
        Me.RadioButton51.Text = "2006"
        Me.RadioButton51.Visible = False
        '
        'Panel161
        '
        Me.Panel161.Controls.Add(Me.Label724)
        Me.Panel161.Controls.Add(Me.RadioButton46)
        Me.Panel161.Controls.Add(Me.CheckBox9)
        Me.Panel161.Controls.Add(Me.Panel158)
        Me.Panel161.Controls.Add(Me.RadioButton40)
        Me.Panel161.Controls.Add(Me.RadioButton43)
        Me.Panel161.Location = New System.Drawing.Point(8, 152)
        Me.Panel161.Name = "Panel161"
        Me.Panel161.Size = New System.Drawing.Size(224, 48)
        Me.Panel161.TabIndex = 216
        '
        'Label724
        '
        Me.Label724.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label724.ForeColor = System.Drawing.Color.Black
        Me.Label724.Location = New System.Drawing.Point(24, 16)
        Me.Label724.Name = "Label724"
        Me.Label724.Size = New System.Drawing.Size(200, 24)
        Me.Label724.TabIndex = 220
        Me.Label724.Text = "Trasmittanza termica pavimento"
        Me.Label724.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton46
        '
        Me.RadioButton46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton46.Location = New System.Drawing.Point(96, 24)
        Me.RadioButton46.Name = "RadioButton46"
        Me.RadioButton46.Size = New System.Drawing.Size(48, 16)
        Me.RadioButton46.TabIndex = 205
        Me.RadioButton46.Text = "2006"
        Me.RadioButton46.Visible = False
        '
        'CheckBox9
        '
        Me.CheckBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox9.Location = New System.Drawing.Point(8, 16)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(32, 24)
        Me.CheckBox9.TabIndex = 195
        '
        'Panel158
        '
        Me.Panel158.Controls.Add(Me.GroupBox70)
        Me.Panel158.Location = New System.Drawing.Point(32, 36)
        Me.Panel158.Name = "Panel158"
        Me.Panel158.Size = New System.Drawing.Size(176, 16)
        Me.Panel158.TabIndex = 213
        '
        'GroupBox70
        '
        Me.GroupBox70.Location = New System.Drawing.Point(-8, 2)
        Me.GroupBox70.Name = "GroupBox70"
        Me.GroupBox70.Size = New System.Drawing.Size(232, 30)
        Me.GroupBox70.TabIndex = 0
        Me.GroupBox70.TabStop = False
        '
        'RadioButton40
        '
        Me.RadioButton40.Checked = True
        Me.RadioButton40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton40.Location = New System.Drawing.Point(32, 24)
        Me.RadioButton40.Name = "RadioButton40"
        Me.RadioButton40.Size = New System.Drawing.Size(48, 16)
        Me.RadioButton40.TabIndex = 207
        Me.RadioButton40.TabStop = True
        Me.RadioButton40.Text = "2010"
        Me.RadioButton40.Visible = False
        '
        'RadioButton43
        '
        Me.RadioButton43.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton43.Location = New System.Drawing.Point(160, 24)
        Me.RadioButton43.Name = "RadioButton43"
        Me.RadioButton43.Size = New System.Drawing.Size(48, 16)
        Me.RadioButton43.TabIndex = 206
        Me.RadioButton43.Text = "2008"
        Me.RadioButton43.Visible = False
        '
        'Panel162
        '
        Me.Panel162.Controls.Add(Me.Label723)
        Me.Panel162.Controls.Add(Me.CheckBox5)
        Me.Panel162.Controls.Add(Me.Panel157)
        Me.Panel162.Controls.Add(Me.RadioButton33)
        Me.Panel162.Controls.Add(Me.RadioButton34)
        Me.Panel162.Controls.Add(Me.RadioButton39)
        Me.Panel162.Location = New System.Drawing.Point(8, 104)
        Me.Panel162.Name = "Panel162"
        Me.Panel162.Size = New System.Drawing.Size(224, 48)
        Me.Panel162.TabIndex = 217
        '
        'Label723
        '
        Me.Label723.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label723.ForeColor = System.Drawing.Color.Black
        Me.Label723.Location = New System.Drawing.Point(24, 24)
        Me.Label723.Name = "Label723"
        Me.Label723.Size = New System.Drawing.Size(200, 24)
        Me.Label723.TabIndex = 219
        Me.Label723.Text = "Trasmittanza termica copertura"
        Me.Label723.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox5
        '
        Me.CheckBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.Location = New System.Drawing.Point(8, 24)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(32, 24)
        Me.CheckBox5.TabIndex = 194
        '
        'Panel157
        '
        Me.Panel157.Controls.Add(Me.GroupBox69)
        Me.Panel157.Location = New System.Drawing.Point(32, 36)
        Me.Panel157.Name = "Panel157"
        Me.Panel157.Size = New System.Drawing.Size(176, 16)
        Me.Panel157.TabIndex = 212
        '
        'GroupBox69
        '
        Me.GroupBox69.Location = New System.Drawing.Point(-8, 2)
        Me.GroupBox69.Name = "GroupBox69"
        Me.GroupBox69.Size = New System.Drawing.Size(232, 30)
        Me.GroupBox69.TabIndex = 0
        Me.GroupBox69.TabStop = False
        '
        'RadioButton33
        '
        Me.RadioButton33.Checked = True
        Me.RadioButton33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton33.Location = New System.Drawing.Point(32, 24)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(48, 16)
        Me.RadioButton33.TabIndex = 204
        Me.RadioButton33.TabStop = True
        Me.RadioButton33.Text = "2010"
        Me.RadioButton33.Visible = False
        '
        'RadioButton34
        '
        Me.RadioButton34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton34.Location = New System.Drawing.Point(160, 24)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(48, 16)
        Me.RadioButton34.TabIndex = 203
        Me.RadioButton34.Text = "2008"
        Me.RadioButton34.Visible = False
        '
        'RadioButton39
        '
        Me.RadioButton39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton39.Location = New System.Drawing.Point(96, 24)
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.Size = New System.Drawing.Size(48, 16)
        Me.RadioButton39.TabIndex = 202
        Me.RadioButton39.Text = "2006"
        Me.RadioButton39.Visible = False
        '
        'Panel33
        '
        Me.Panel33.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel33.Controls.Add(Me.Label505)
        Me.Panel33.Controls.Add(Me.Panel131)
        Me.Panel33.Controls.Add(Me.Panel49)
        Me.Panel33.Controls.Add(Me.Panel51)
        Me.Panel33.Controls.Add(Me.PictureBox104)
        Me.Panel33.Controls.Add(Me.PictureBox103)
        Me.Panel33.Controls.Add(Me.Panel20)
        Me.Panel33.Controls.Add(Me.TabControl5)
        Me.Panel33.Controls.Add(Me.Panel74)
        Me.Panel33.Controls.Add(Me.Panel62)
        Me.Panel33.Location = New System.Drawing.Point(0, 64)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(1008, 632)
        Me.Panel33.TabIndex = 3
        Me.Panel33.TabStop = True
        Me.Panel33.Visible = False
        '
        'Label505
        '
        Me.Label505.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label505.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label505.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label505.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label505.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label505.Location = New System.Drawing.Point(80, 576)
        Me.Label505.Name = "Label505"
        Me.Label505.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label505.Size = New System.Drawing.Size(304, 50)
        Me.Label505.TabIndex = 27
        Me.Label505.Text = "             REGIONE LOMBARDIA Certificazione ENergetica  degli EDifi" & _
            "ci"
        Me.Label505.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel131
        '
        Me.Panel131.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel131.BackColor = System.Drawing.SystemColors.Control
        Me.Panel131.Controls.Add(Me.Button12)
        Me.Panel131.Controls.Add(Me.PictureBox99)
        Me.Panel131.Controls.Add(Me.Button28)
        Me.Panel131.Controls.Add(Me.Label509)
        Me.Panel131.Controls.Add(Me.TextBox399)
        Me.Panel131.Controls.Add(Me.TextBox466)
        Me.Panel131.Controls.Add(Me.TextBox467)
        Me.Panel131.Location = New System.Drawing.Point(760, 392)
        Me.Panel131.Name = "Panel131"
        Me.Panel131.Size = New System.Drawing.Size(240, 232)
        Me.Panel131.TabIndex = 26
        '
        'Button12
        '
        Me.Button12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button12.BackColor = System.Drawing.Color.Silver
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button12.Location = New System.Drawing.Point(224, 0)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(16, 16)
        Me.Button12.TabIndex = 68
        Me.Button12.TabStop = False
        Me.Button12.Text = "<"
        '
        'PictureBox99
        '
        Me.PictureBox99.BackColor = System.Drawing.Color.Silver
        Me.PictureBox99.Image = CType(resources.GetObject("PictureBox99.Image"), System.Drawing.Image)
        Me.PictureBox99.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox99.Name = "PictureBox99"
        Me.PictureBox99.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox99.TabIndex = 2
        Me.PictureBox99.TabStop = False
        '
        'Button28
        '
        Me.Button28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button28.BackColor = System.Drawing.Color.Silver
        Me.Button28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button28.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button28.Location = New System.Drawing.Point(224, 0)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(16, 16)
        Me.Button28.TabIndex = 1
        Me.Button28.Text = ">"
        '
        'Label509
        '
        Me.Label509.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label509.BackColor = System.Drawing.Color.Silver
        Me.Label509.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label509.Location = New System.Drawing.Point(0, 0)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(240, 16)
        Me.Label509.TabIndex = 0
        Me.Label509.Text = "          Suggerimenti"
        Me.Label509.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TextBox399
        '
        Me.TextBox399.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox399.BackColor = System.Drawing.Color.FloralWhite
        Me.TextBox399.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox399.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox399.Location = New System.Drawing.Point(8, 24)
        Me.TextBox399.Multiline = True
        Me.TextBox399.Name = "TextBox399"
        Me.TextBox399.ReadOnly = True
        Me.TextBox399.Size = New System.Drawing.Size(224, 200)
        Me.TextBox399.TabIndex = 69
        Me.TextBox399.TabStop = False
        Me.TextBox399.Text = "Definire il tipo di combustibile o approvvigionamento per l'impianto installato. A" & _
            " seconda del tipo di combustibile (fossile o rinnovabile) o del tipo di approvvig" & _
            "ionamento (se elettrico), lo strumento determina i fattori di energia primaria gl" & _
            "obale, non rinnovabile e i fattori di emissione per il calcolo dei tre rispettivi " & _
            "indicatori prestazionali. Il primo fattore è utilizzato per calcolare l'energia p" & _
            "rimaria globale (non rinnovabile e rinnovabile) a monte dell'impianto, cioè il co" & _
            "ntenuto energetico totale per ogni unità di combustibile; il secondo identifica i" & _
            "nvece la sola quota parte non rinnovabile; infine l'ultimo definisce la quantità " & _
            "di CO2 equivalente emessa per ogni kWh di energia consumata."
        '
        'TextBox466
        '
        Me.TextBox466.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox466.BackColor = System.Drawing.Color.FloralWhite
        Me.TextBox466.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox466.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox466.Location = New System.Drawing.Point(8, 24)
        Me.TextBox466.Multiline = True
        Me.TextBox466.Name = "TextBox466"
        Me.TextBox466.ReadOnly = True
        Me.TextBox466.Size = New System.Drawing.Size(224, 200)
        Me.TextBox466.TabIndex = 70
        Me.TextBox466.TabStop = False
        Me.TextBox466.Text = "Definire il tipo di combustibile o approvvigionamento per l'impianto di ACS. A se" & _
            "conda del tipo di combustibile (fossile o rinnovabile) o del tipo di approvvigion" & _
            "amento (se elettrico), lo strumento determina i fattori di energia primaria globa" & _
            "le, non rinnovabile e i fattori di emissione per il calcolo dei tre rispettivi ind" & _
            "icatori prestazionali."
        Me.TextBox466.Visible = False
        '
        'TextBox467
        '
        Me.TextBox467.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox467.BackColor = System.Drawing.Color.FloralWhite
        Me.TextBox467.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox467.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox467.Location = New System.Drawing.Point(8, 24)
        Me.TextBox467.Multiline = True
        Me.TextBox467.Name = "TextBox467"
        Me.TextBox467.ReadOnly = True
        Me.TextBox467.Size = New System.Drawing.Size(224, 200)
        Me.TextBox467.TabIndex = 71
        Me.TextBox467.TabStop = False
        Me.TextBox467.Text = "Definire il tipo di approvvigionamento dell'energia elettrica. A seconda del tipo " & _
            "di approvvigionamento (rete elettrica nazionale o fotovoltaico), lo strumento det" & _
            "ermina i fattori di energia primaria globale, non rinnovabile e i fattori di emis" & _
            "sione per il calcolo dei tre rispettivi indicatori prestazionali."
        Me.TextBox467.Visible = False
        '
        'Panel49
        '
        Me.Panel49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel49.BackColor = System.Drawing.Color.DarkGray
        Me.Panel49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel49.Controls.Add(Me.Button51)
        Me.Panel49.Controls.Add(Me.Button36)
        Me.Panel49.Controls.Add(Me.Button37)
        Me.Panel49.Location = New System.Drawing.Point(752, 0)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(256, 48)
        Me.Panel49.TabIndex = 4
        Me.Panel49.TabStop = True
        '
        'Panel51
        '
        Me.Panel51.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel51.AutoScroll = True
        Me.Panel51.BackColor = System.Drawing.Color.DarkGray
        Me.Panel51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel51.Controls.Add(Me.Panel56)
        Me.Panel51.Controls.Add(Me.Panel61)
        Me.Panel51.Controls.Add(Me.Panel77)
        Me.Panel51.Location = New System.Drawing.Point(752, 56)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(256, 176)
        Me.Panel51.TabIndex = 13
        '
        'Panel56
        '
        Me.Panel56.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel56.AutoScroll = True
        Me.Panel56.BackColor = System.Drawing.SystemColors.Control
        Me.Panel56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel56.Controls.Add(Me.Label769)
        Me.Panel56.Controls.Add(Me.Label675)
        Me.Panel56.Controls.Add(Me.Label676)
        Me.Panel56.Controls.Add(Me.Label673)
        Me.Panel56.Controls.Add(Me.Label674)
        Me.Panel56.Controls.Add(Me.Label671)
        Me.Panel56.Controls.Add(Me.Label672)
        Me.Panel56.Controls.Add(Me.TextBox452)
        Me.Panel56.Controls.Add(Me.TextBox453)
        Me.Panel56.Controls.Add(Me.TextBox454)
        Me.Panel56.Controls.Add(Me.Label517)
        Me.Panel56.Controls.Add(Me.Label669)
        Me.Panel56.Controls.Add(Me.Label670)
        Me.Panel56.Controls.Add(Me.Label603)
        Me.Panel56.Controls.Add(Me.Label104)
        Me.Panel56.Controls.Add(Me.TextBox35)
        Me.Panel56.Controls.Add(Me.Label106)
        Me.Panel56.Controls.Add(Me.Label107)
        Me.Panel56.Controls.Add(Me.Label108)
        Me.Panel56.Location = New System.Drawing.Point(8, 8)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(232, 152)
        Me.Panel56.TabIndex = 5
        Me.Panel56.Visible = False
        '
        'Label769
        '
        Me.Label769.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label769.Location = New System.Drawing.Point(112, 24)
        Me.Label769.Name = "Label769"
        Me.Label769.Size = New System.Drawing.Size(32, 16)
        Me.Label769.TabIndex = 72
        Me.Label769.Text = "eq"
        '
        'Label675
        '
        Me.Label675.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label675.ForeColor = System.Drawing.Color.DimGray
        Me.Label675.Location = New System.Drawing.Point(208, 40)
        Me.Label675.Name = "Label675"
        Me.Label675.Size = New System.Drawing.Size(16, 8)
        Me.Label675.TabIndex = 71
        Me.Label675.Text = "2"
        '
        'Label676
        '
        Me.Label676.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label676.ForeColor = System.Drawing.Color.DimGray
        Me.Label676.Location = New System.Drawing.Point(184, 40)
        Me.Label676.Name = "Label676"
        Me.Label676.Size = New System.Drawing.Size(24, 24)
        Me.Label676.TabIndex = 70
        Me.Label676.Text = "kg/m"
        Me.Label676.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label673
        '
        Me.Label673.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label673.ForeColor = System.Drawing.Color.DimGray
        Me.Label673.Location = New System.Drawing.Point(208, 64)
        Me.Label673.Name = "Label673"
        Me.Label673.Size = New System.Drawing.Size(16, 8)
        Me.Label673.TabIndex = 69
        Me.Label673.Text = "2"
        '
        'Label674
        '
        Me.Label674.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label674.ForeColor = System.Drawing.Color.DimGray
        Me.Label674.Location = New System.Drawing.Point(184, 64)
        Me.Label674.Name = "Label674"
        Me.Label674.Size = New System.Drawing.Size(24, 24)
        Me.Label674.TabIndex = 68
        Me.Label674.Text = "kg/m"
        Me.Label674.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label671
        '
        Me.Label671.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label671.ForeColor = System.Drawing.Color.DimGray
        Me.Label671.Location = New System.Drawing.Point(208, 88)
        Me.Label671.Name = "Label671"
        Me.Label671.Size = New System.Drawing.Size(16, 8)
        Me.Label671.TabIndex = 67
        Me.Label671.Text = "2"
        '
        'Label672
        '
        Me.Label672.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label672.ForeColor = System.Drawing.Color.DimGray
        Me.Label672.Location = New System.Drawing.Point(184, 88)
        Me.Label672.Name = "Label672"
        Me.Label672.Size = New System.Drawing.Size(24, 24)
        Me.Label672.TabIndex = 66
        Me.Label672.Text = "kg/m"
        Me.Label672.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox452
        '
        Me.TextBox452.Enabled = False
        Me.TextBox452.Location = New System.Drawing.Point(104, 40)
        Me.TextBox452.Name = "TextBox452"
        Me.TextBox452.Size = New System.Drawing.Size(72, 20)
        Me.TextBox452.TabIndex = 65
        Me.TextBox452.TabStop = False
        Me.TextBox452.Text = ""
        Me.TextBox452.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox453
        '
        Me.TextBox453.Enabled = False
        Me.TextBox453.Location = New System.Drawing.Point(104, 88)
        Me.TextBox453.Name = "TextBox453"
        Me.TextBox453.Size = New System.Drawing.Size(72, 20)
        Me.TextBox453.TabIndex = 64
        Me.TextBox453.TabStop = False
        Me.TextBox453.Text = ""
        Me.TextBox453.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox454
        '
        Me.TextBox454.Enabled = False
        Me.TextBox454.Location = New System.Drawing.Point(104, 64)
        Me.TextBox454.Name = "TextBox454"
        Me.TextBox454.Size = New System.Drawing.Size(72, 20)
        Me.TextBox454.TabIndex = 63
        Me.TextBox454.TabStop = False
        Me.TextBox454.Text = ""
        Me.TextBox454.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label517
        '
        Me.Label517.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label517.Location = New System.Drawing.Point(8, 88)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(88, 24)
        Me.Label517.TabIndex = 62
        Me.Label517.Text = "Energia Elettrica"
        Me.Label517.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label669
        '
        Me.Label669.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label669.Location = New System.Drawing.Point(8, 64)
        Me.Label669.Name = "Label669"
        Me.Label669.Size = New System.Drawing.Size(88, 24)
        Me.Label669.TabIndex = 61
        Me.Label669.Text = "ACS"
        Me.Label669.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label670
        '
        Me.Label670.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label670.Location = New System.Drawing.Point(8, 40)
        Me.Label670.Name = "Label670"
        Me.Label670.Size = New System.Drawing.Size(88, 24)
        Me.Label670.TabIndex = 60
        Me.Label670.Text = "Riscaldamento"
        Me.Label670.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label603
        '
        Me.Label603.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label603.Location = New System.Drawing.Point(8, 112)
        Me.Label603.Name = "Label603"
        Me.Label603.Size = New System.Drawing.Size(88, 24)
        Me.Label603.TabIndex = 59
        Me.Label603.Text = "Totale"
        Me.Label603.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(104, 24)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(16, 16)
        Me.Label104.TabIndex = 49
        Me.Label104.Text = "2"
        '
        'TextBox35
        '
        Me.TextBox35.Enabled = False
        Me.TextBox35.Location = New System.Drawing.Point(104, 112)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(72, 20)
        Me.TextBox35.TabIndex = 47
        Me.TextBox35.TabStop = False
        Me.TextBox35.Text = ""
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(8, 16)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(104, 24)
        Me.Label106.TabIndex = 46
        Me.Label106.Text = "Emissioni di CO"
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.DimGray
        Me.Label107.Location = New System.Drawing.Point(208, 112)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(16, 8)
        Me.Label107.TabIndex = 52
        Me.Label107.Text = "2"
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.DimGray
        Me.Label108.Location = New System.Drawing.Point(184, 112)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(24, 24)
        Me.Label108.TabIndex = 48
        Me.Label108.Text = "kg/m"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel61
        '
        Me.Panel61.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel61.AutoScroll = True
        Me.Panel61.BackColor = System.Drawing.SystemColors.Control
        Me.Panel61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel61.Controls.Add(Me.Label621)
        Me.Panel61.Controls.Add(Me.Label622)
        Me.Panel61.Controls.Add(Me.Label564)
        Me.Panel61.Controls.Add(Me.Label568)
        Me.Panel61.Controls.Add(Me.Label560)
        Me.Panel61.Controls.Add(Me.Label561)
        Me.Panel61.Controls.Add(Me.Label110)
        Me.Panel61.Controls.Add(Me.Label111)
        Me.Panel61.Controls.Add(Me.Label620)
        Me.Panel61.Controls.Add(Me.TextBox444)
        Me.Panel61.Controls.Add(Me.TextBox443)
        Me.Panel61.Controls.Add(Me.TextBox442)
        Me.Panel61.Controls.Add(Me.Label617)
        Me.Panel61.Controls.Add(Me.Label618)
        Me.Panel61.Controls.Add(Me.Label619)
        Me.Panel61.Controls.Add(Me.Label109)
        Me.Panel61.Controls.Add(Me.TextBox36)
        Me.Panel61.Location = New System.Drawing.Point(8, 8)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(232, 152)
        Me.Panel61.TabIndex = 3
        Me.Panel61.Visible = False
        '
        'Label621
        '
        Me.Label621.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label621.ForeColor = System.Drawing.Color.DimGray
        Me.Label621.Location = New System.Drawing.Point(216, 112)
        Me.Label621.Name = "Label621"
        Me.Label621.Size = New System.Drawing.Size(8, 8)
        Me.Label621.TabIndex = 86
        Me.Label621.Text = "2"
        '
        'Label622
        '
        Me.Label622.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label622.ForeColor = System.Drawing.Color.DimGray
        Me.Label622.Location = New System.Drawing.Point(184, 112)
        Me.Label622.Name = "Label622"
        Me.Label622.Size = New System.Drawing.Size(32, 24)
        Me.Label622.TabIndex = 85
        Me.Label622.Text = "kWh/m"
        Me.Label622.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label564
        '
        Me.Label564.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label564.ForeColor = System.Drawing.Color.DimGray
        Me.Label564.Location = New System.Drawing.Point(216, 88)
        Me.Label564.Name = "Label564"
        Me.Label564.Size = New System.Drawing.Size(8, 8)
        Me.Label564.TabIndex = 84
        Me.Label564.Text = "2"
        '
        'Label568
        '
        Me.Label568.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label568.ForeColor = System.Drawing.Color.DimGray
        Me.Label568.Location = New System.Drawing.Point(184, 88)
        Me.Label568.Name = "Label568"
        Me.Label568.Size = New System.Drawing.Size(32, 24)
        Me.Label568.TabIndex = 83
        Me.Label568.Text = "kWh/m"
        Me.Label568.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label560
        '
        Me.Label560.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label560.ForeColor = System.Drawing.Color.DimGray
        Me.Label560.Location = New System.Drawing.Point(216, 64)
        Me.Label560.Name = "Label560"
        Me.Label560.Size = New System.Drawing.Size(8, 8)
        Me.Label560.TabIndex = 82
        Me.Label560.Text = "2"
        '
        'Label561
        '
        Me.Label561.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label561.ForeColor = System.Drawing.Color.DimGray
        Me.Label561.Location = New System.Drawing.Point(184, 64)
        Me.Label561.Name = "Label561"
        Me.Label561.Size = New System.Drawing.Size(32, 24)
        Me.Label561.TabIndex = 81
        Me.Label561.Text = "kWh/m"
        Me.Label561.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.DimGray
        Me.Label110.Location = New System.Drawing.Point(216, 40)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(8, 8)
        Me.Label110.TabIndex = 80
        Me.Label110.Text = "2"
        '
        'Label111
        '
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.DimGray
        Me.Label111.Location = New System.Drawing.Point(184, 40)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(32, 24)
        Me.Label111.TabIndex = 79
        Me.Label111.Text = "kWh/m"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label620
        '
        Me.Label620.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label620.Location = New System.Drawing.Point(8, 112)
        Me.Label620.Name = "Label620"
        Me.Label620.Size = New System.Drawing.Size(88, 24)
        Me.Label620.TabIndex = 58
        Me.Label620.Text = "Totale"
        Me.Label620.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox444
        '
        Me.TextBox444.Enabled = False
        Me.TextBox444.Location = New System.Drawing.Point(104, 40)
        Me.TextBox444.Name = "TextBox444"
        Me.TextBox444.Size = New System.Drawing.Size(72, 20)
        Me.TextBox444.TabIndex = 57
        Me.TextBox444.TabStop = False
        Me.TextBox444.Text = ""
        Me.TextBox444.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox443
        '
        Me.TextBox443.Enabled = False
        Me.TextBox443.Location = New System.Drawing.Point(104, 88)
        Me.TextBox443.Name = "TextBox443"
        Me.TextBox443.Size = New System.Drawing.Size(72, 20)
        Me.TextBox443.TabIndex = 56
        Me.TextBox443.TabStop = False
        Me.TextBox443.Text = ""
        Me.TextBox443.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox442
        '
        Me.TextBox442.Enabled = False
        Me.TextBox442.Location = New System.Drawing.Point(104, 64)
        Me.TextBox442.Name = "TextBox442"
        Me.TextBox442.Size = New System.Drawing.Size(72, 20)
        Me.TextBox442.TabIndex = 55
        Me.TextBox442.TabStop = False
        Me.TextBox442.Text = ""
        Me.TextBox442.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label617
        '
        Me.Label617.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label617.Location = New System.Drawing.Point(8, 88)
        Me.Label617.Name = "Label617"
        Me.Label617.Size = New System.Drawing.Size(88, 24)
        Me.Label617.TabIndex = 54
        Me.Label617.Text = "Energia Elettrica"
        Me.Label617.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label618
        '
        Me.Label618.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label618.Location = New System.Drawing.Point(8, 64)
        Me.Label618.Name = "Label618"
        Me.Label618.Size = New System.Drawing.Size(88, 24)
        Me.Label618.TabIndex = 53
        Me.Label618.Text = "ACS"
        Me.Label618.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label619
        '
        Me.Label619.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label619.Location = New System.Drawing.Point(8, 40)
        Me.Label619.Name = "Label619"
        Me.Label619.Size = New System.Drawing.Size(88, 24)
        Me.Label619.TabIndex = 52
        Me.Label619.Text = "Riscaldamento"
        Me.Label619.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(8, 16)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(192, 24)
        Me.Label109.TabIndex = 40
        Me.Label109.Text = "Energia Primaria Globale"
        '
        'TextBox36
        '
        Me.TextBox36.Enabled = False
        Me.TextBox36.Location = New System.Drawing.Point(104, 112)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(72, 20)
        Me.TextBox36.TabIndex = 41
        Me.TextBox36.TabStop = False
        Me.TextBox36.Text = ""
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel77
        '
        Me.Panel77.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel77.AutoScroll = True
        Me.Panel77.BackColor = System.Drawing.SystemColors.Control
        Me.Panel77.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub

#End Region

End Class

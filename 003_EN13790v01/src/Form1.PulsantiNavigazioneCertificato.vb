Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region " Codice generato da Progettazione Windows Form "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        '
        'Panel43
        '
        Panel43.Size = New System.Drawing.Size(40, 32)
        Panel43.TabIndex = 46
        ToolTip1.SetToolTip(Panel43, "Riscaldamento")
        '
        'Panel50
        '
        Panel50.Cursor = System.Windows.Forms.Cursors.No
        Panel50.Location = New System.Drawing.Point(48, 8)
        Panel50.Name = "Panel50"
        Panel50.Size = New System.Drawing.Size(40, 32)
        Panel50.TabIndex = 50
        ToolTip1.SetToolTip(Panel50, "Acqua Calda Sanitaria prEN 15316-3-1")
        '
        'Panel132
        '
        Panel132.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Panel132.BackColor = System.Drawing.SystemColors.Control
        Panel132.Controls.Add(Button43)
        Panel132.Controls.Add(PictureBox100)
        Panel132.Controls.Add(Button44)
        Panel132.Controls.Add(Label503)
        Panel132.Controls.Add(TextBox463)
        Panel132.Controls.Add(TextBox464)
        Panel132.Controls.Add(TextBox392)
        Panel132.Location = New System.Drawing.Point(760, 392)
        Panel132.Name = "Panel132"
        Panel132.Size = New System.Drawing.Size(240, 232)
        Panel132.TabIndex = 27
        '
        'Button43
        '
        Button43.Anchor = CType((System.Windows.Forms.AnchorStyles.Top _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Button43.BackColor = System.Drawing.Color.Silver
        Button43.Cursor = System.Windows.Forms.Cursors.Hand
        Button43.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Button43.Location = New System.Drawing.Point(224, 0)
        Button43.Name = "Button43"
        Button43.Size = New System.Drawing.Size(16, 16)
        Button43.TabIndex = 68
        Button43.TabStop = False
        Button43.Text = "<"
        '
        'PictureBox100
        '
        PictureBox100.BackColor = System.Drawing.Color.Silver
        PictureBox100.Image = CType(resources.GetObject("PictureBox100.Image"), System.Drawing.Image)
        PictureBox100.Location = New System.Drawing.Point(8, 0)
        PictureBox100.Name = "PictureBox100"
        PictureBox100.Size = New System.Drawing.Size(16, 16)
        PictureBox100.TabIndex = 2
        PictureBox100.TabStop = False
        '
        'Button44
        '
        Button44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Button44.BackColor = System.Drawing.Color.Silver
        Button44.Cursor = System.Windows.Forms.Cursors.Hand
        Button44.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Button44.Location = New System.Drawing.Point(224, 0)
        Button44.Name = "Button44"
        Button44.Size = New System.Drawing.Size(16, 16)
        Button44.TabIndex = 1
        Button44.Text = ">"
        '
        'Label503
        '
        Label503.Anchor = CType((System.Windows.Forms.AnchorStyles.Top _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label503.BackColor = System.Drawing.Color.Silver
        Label503.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label503.Location = New System.Drawing.Point(0, 0)
        Label503.Name = "Label503"
        Label503.Size = New System.Drawing.Size(240, 16)
        Label503.TabIndex = 0
        Label503.Text = "          Suggerimenti"
        Label503.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TextBox463
        '
        TextBox463.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top _
                    Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TextBox463.BackColor = System.Drawing.Color.FloralWhite
        TextBox463.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox463.ForeColor = System.Drawing.SystemColors.HotTrack
        TextBox463.Location = New System.Drawing.Point(8, 24)
        TextBox463.Multiline = True
        TextBox463.Name = "TextBox463"
        TextBox463.ReadOnly = True
        TextBox463.Size = New System.Drawing.Size(224, 200)
        TextBox463.TabIndex = 70
        TextBox463.TabStop = False
        TextBox463.Text = "Scegliere il tipo di utilizzo dell’impianto e la tipologia del sistema di produzi" & _
            "one di ACS; successivamente definire le caratteristiche dell’impianto di ACS. La" & _
            " maschera relativa al generatore per la produzione di ACS è disattivata nel caso " & _
            "di utilizzo del generatore di calore per la produzione combinata di riscaldamento" & _
            " e ACS. È possibile, inoltre, indicare la presenza di collettori solari indicando" & _
            "ne le caratteristiche fisiche e geometriche. Nella parte destra della schermata è" & _
            " visualizzato il rendimento globale medio stagionale dell’impianto."
        TextBox463.Visible = False
        '
        'TextBox464
        '
        TextBox464.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top _
                    Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TextBox464.BackColor = System.Drawing.Color.FloralWhite
        TextBox464.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox464.ForeColor = System.Drawing.SystemColors.HotTrack
        TextBox464.Location = New System.Drawing.Point(8, 24)
        TextBox464.Multiline = True
        TextBox464.Name = "TextBox464"
        TextBox464.ReadOnly = True
        TextBox464.Size = New System.Drawing.Size(224, 200)
        TextBox464.TabIndex = 71
        TextBox464.TabStop = False
        TextBox464.Text = "È possibile indicare la presenza di celle fotovoltaiche indicandone le caratteris" & _
            "tiche fisiche e geometriche."
        TextBox464.Visible = False
        '
        'TextBox392
        '
        TextBox392.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top _
                    Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TextBox392.BackColor = System.Drawing.Color.FloralWhite
        TextBox392.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox392.ForeColor = System.Drawing.SystemColors.HotTrack
        TextBox392.Location = New System.Drawing.Point(8, 24)
        TextBox392.Multiline = True
        TextBox392.Name = "TextBox392"
        TextBox392.ReadOnly = True
        TextBox392.Size = New System.Drawing.Size(224, 200)
        TextBox392.TabIndex = 69
        TextBox392.TabStop = False
        TextBox392.Text = "Scegliere il tipo di utilizzo dell’impianto e la tipologia del sistema di produzi" & _
            "one di energia termica; successivamente definire le caratteristiche dell’impianto" & _
            " di riscaldamento. Nella parte destra della schermata è visualizzato il rendimen" & _
            "to globale medio stagionale dell’impianto."
        '
        'Panel22
        '
        Panel22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Panel22.BackColor = System.Drawing.Color.DarkGray
        Panel22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel22.Controls.Add(Button45)
        Panel22.Controls.Add(Button163)
        Panel22.Controls.Add(Label113)
        Panel22.Location = New System.Drawing.Point(384, 576)
        Panel22.Name = "Panel22"
        Panel22.Size = New System.Drawing.Size(368, 48)
        Panel22.TabIndex = 3
        Panel22.TabStop = True
        '
        'Button45
        '
        Button45.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Button45.BackColor = System.Drawing.SystemColors.Control
        Button45.Cursor = System.Windows.Forms.Cursors.Hand
        Button45.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Button45.Image = CType(resources.GetObject("Button45.Image"), System.Drawing.Image)
        Button45.Location = New System.Drawing.Point(312, 8)
        Button45.Name = "Button45"
        Button45.Size = New System.Drawing.Size(48, 32)
        Button45.TabIndex = 0
        ToolTip1.SetToolTip(Button45, "Tipo di Approvvigionamento")
        Button45.Visible = False
        '
        'Button163
        '
        Button163.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Button163.BackColor = System.Drawing.SystemColors.Control
        Button163.Cursor = System.Windows.Forms.Cursors.Hand
        Button163.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Button163.Image = CType(resources.GetObject("Button163.Image"), System.Drawing.Image)
        Button163.Location = New System.Drawing.Point(8, 8)
        Button163.Name = "Button163"
        Button163.Size = New System.Drawing.Size(48, 32)
        Button163.TabIndex = 1
        ToolTip1.SetToolTip(Button163, "Fabbisogno Energetico")
        '
        'Label113
        '
        Label113.BackColor = System.Drawing.Color.DarkGray
        Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label113.ForeColor = System.Drawing.SystemColors.HotTrack
        Label113.Location = New System.Drawing.Point(64, 8)
        Label113.Name = "Label113"
        Label113.Size = New System.Drawing.Size(240, 32)
        Label113.TabIndex = 40
        Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button4
        '
        Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Button4.BackColor = System.Drawing.SystemColors.Control
        Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Button4.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Button4.Location = New System.Drawing.Point(312, 8)
        Button4.Name = "Button4"
        Button4.Size = New System.Drawing.Size(48, 32)
        Button4.TabIndex = 0
        ToolTip1.SetToolTip(Button4, "Esporta")
        '
        'Button31
        '
        Button31.BackColor = System.Drawing.SystemColors.Control
        Button31.Cursor = System.Windows.Forms.Cursors.Hand
        Button31.Enabled = False
        Button31.Image = CType(resources.GetObject("Button31.Image"), System.Drawing.Image)
        Button31.Location = New System.Drawing.Point(88, 8)
        Button31.Name = "Button31"
        Button31.Size = New System.Drawing.Size(40, 32)
        Button31.TabIndex = 201
        ToolTip1.SetToolTip(Button31, "Energia Primaria")
        '
        'Button33
        '
        Button33.BackColor = System.Drawing.SystemColors.Control
        Button33.Cursor = System.Windows.Forms.Cursors.Hand
        Button33.Enabled = False
        Button33.Image = CType(resources.GetObject("Button33.Image"), System.Drawing.Image)
        Button33.Location = New System.Drawing.Point(168, 8)
        Button33.Name = "Button33"
        Button33.Size = New System.Drawing.Size(40, 32)
        Button33.TabIndex = 203
        ToolTip1.SetToolTip(Button33, "Emissioni di CO2")
        '
        'Button34
        '
        Button34.BackColor = System.Drawing.SystemColors.Control
        Button34.Cursor = System.Windows.Forms.Cursors.Hand
        Button34.Enabled = False
        Button34.Image = CType(resources.GetObject("Button34.Image"), System.Drawing.Image)
        Button34.Location = New System.Drawing.Point(128, 8)
        Button34.Name = "Button34"
        Button34.Size = New System.Drawing.Size(40, 32)
        Button34.TabIndex = 202
        ToolTip1.SetToolTip(Button34, "Energia Primaria non Rinnovabile")
        '
        'Button52
        '
        Button52.Cursor = System.Windows.Forms.Cursors.Hand
        Button52.Image = CType(resources.GetObject("Button52.Image"), System.Drawing.Image)
        Button52.Location = New System.Drawing.Point(88, 280)
        Button52.Name = "Button52"
        Button52.Size = New System.Drawing.Size(56, 48)
        Button52.TabIndex = 198
        ToolTip1.SetToolTip(Button52, "Diagnosi energetica")
        '
        'Button8
        '
        Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Button8.BackColor = System.Drawing.SystemColors.Control
        Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button8.ForeColor = System.Drawing.SystemColors.ControlText
        Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Button8.Location = New System.Drawing.Point(312, 8)
        Button8.Name = "Button8"
        Button8.Size = New System.Drawing.Size(48, 32)
        Button8.TabIndex = 0
        Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button8, "Certificazione Energetica")
        Button8.Visible = False
        '
        'Button36
        '
        Button36.BackColor = System.Drawing.SystemColors.Control
        Button36.Cursor = System.Windows.Forms.Cursors.Hand
        Button36.Enabled = False
        Button36.Image = CType(resources.GetObject("Button36.Image"), System.Drawing.Image)
        Button36.Location = New System.Drawing.Point(8, 8)
        Button36.Name = "Button36"
        Button36.Size = New System.Drawing.Size(40, 32)
        Button36.TabIndex = 187
        ToolTip1.SetToolTip(Button36, "Energia Primaria Globale")
        '
        'Button37
        '
        Button37.BackColor = System.Drawing.SystemColors.Control
        Button37.Cursor = System.Windows.Forms.Cursors.Hand
        Button37.Enabled = False
        Button37.Image = CType(resources.GetObject("Button37.Image"), System.Drawing.Image)
        Button37.Location = New System.Drawing.Point(48, 8)
        Button37.Name = "Button37"
        Button37.Size = New System.Drawing.Size(40, 32)
        Button37.TabIndex = 188
        ToolTip1.SetToolTip(Button37, "Energia Primaria Globale non Rinnovabile")
        '
        'Button48
        '
        Button48.BackColor = System.Drawing.SystemColors.Control
        Button48.Cursor = System.Windows.Forms.Cursors.No
        Button48.Enabled = False
        Button48.Image = CType(resources.GetObject("Button48.Image"), System.Drawing.Image)
        Button48.Location = New System.Drawing.Point(0, 0)
        Button48.Name = "Button48"
        Button48.Size = New System.Drawing.Size(40, 32)
        Button48.TabIndex = 44
        Button48.TabStop = False
        ToolTip1.SetToolTip(Button48, "Impianto di Acqua Calda Sanitaria")
        '
        'Button50
        '
        Button50.BackColor = System.Drawing.SystemColors.Control
        Button50.Cursor = System.Windows.Forms.Cursors.No
        Button50.Image = CType(resources.GetObject("Button50.Image"), System.Drawing.Image)
        Button50.Location = New System.Drawing.Point(0, 0)
        Button50.Name = "Button50"
        Button50.Size = New System.Drawing.Size(40, 32)
        Button50.TabIndex = 42
        Button50.TabStop = False
        ToolTip1.SetToolTip(Button50, "Impianto di Riscaldamento")
        '
        'Button51
        '
        Button51.BackColor = System.Drawing.SystemColors.Control
        Button51.Cursor = System.Windows.Forms.Cursors.Hand
        Button51.Enabled = False
        Button51.Image = CType(resources.GetObject("Button51.Image"), System.Drawing.Image)
        Button51.Location = New System.Drawing.Point(88, 8)
        Button51.Name = "Button51"
        Button51.Size = New System.Drawing.Size(40, 32)
        Button51.TabIndex = 189
        ToolTip1.SetToolTip(Button51, "Emissioni di CO2")
        '
        'Button70
        '
        Button70.BackColor = System.Drawing.SystemColors.Control
        Button70.Cursor = System.Windows.Forms.Cursors.Hand
        Button70.Enabled = False
        Button70.Image = CType(resources.GetObject("Button70.Image"), System.Drawing.Image)
        Button70.Location = New System.Drawing.Point(8, 8)
        Button70.Name = "Button70"
        Button70.Size = New System.Drawing.Size(40, 32)
        Button70.TabIndex = 199
        ToolTip1.SetToolTip(Button70, "Fabbisogno Energetico")
        '
        'Button71
        '
        Button71.BackColor = System.Drawing.SystemColors.Control
        Button71.Cursor = System.Windows.Forms.Cursors.Hand
        Button71.Enabled = False
        Button71.Image = CType(resources.GetObject("Button71.Image"), System.Drawing.Image)
        Button71.Location = New System.Drawing.Point(48, 8)
        Button71.Name = "Button71"
        Button71.Size = New System.Drawing.Size(40, 32)
        Button71.TabIndex = 200
        ToolTip1.SetToolTip(Button71, "Energia Fornita")
        '
        'Button38
        '
        Button38.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Button38.Cursor = System.Windows.Forms.Cursors.Hand
        Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button38.Image = CType(resources.GetObject("Button38.Image"), System.Drawing.Image)
        Button38.Location = New System.Drawing.Point(640, 448)
        Button38.Name = "Button38"
        Button38.Size = New System.Drawing.Size(72, 32)
        Button38.TabIndex = 179
        ToolTip1.SetToolTip(Button38, "Impianto ACS - Salva")
        '
        'Button41
        '
        Button41.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Button41.Cursor = System.Windows.Forms.Cursors.Hand
        Button41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button41.Image = CType(resources.GetObject("Button41.Image"), System.Drawing.Image)
        Button41.Location = New System.Drawing.Point(640, 448)
        Button41.Name = "Button41"
        Button41.Size = New System.Drawing.Size(72, 32)
        Button41.TabIndex = 184
        ToolTip1.SetToolTip(Button41, "Griglia Energetica - Salva")
        '
        'Button46
        '
        Button46.BackColor = System.Drawing.SystemColors.Control
        Button46.Cursor = System.Windows.Forms.Cursors.No
        Button46.Enabled = False
        Button46.Image = CType(resources.GetObject("Button46.Image"), System.Drawing.Image)
        Button46.Location = New System.Drawing.Point(0, 0)
        Button46.Name = "Button46"
        Button46.Size = New System.Drawing.Size(40, 32)
        Button46.TabIndex = 53
        Button46.TabStop = False
        ToolTip1.SetToolTip(Button46, "Griglia Energetica")
        '
        'Button72
        '
        Button72.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Button72.Cursor = System.Windows.Forms.Cursors.Hand
        Button72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button72.Image = CType(resources.GetObject("Button72.Image"), System.Drawing.Image)
        Button72.Location = New System.Drawing.Point(640, 448)
        Button72.Name = "Button72"
        Button72.Size = New System.Drawing.Size(72, 32)
        Button72.TabIndex = 186
        ToolTip1.SetToolTip(Button72, "Calcola Indicatori di Prestazione Energetica Globale - Salva")
        '
        'Panel80
        '
        Panel80.Controls.Add(Button46)
        Panel80.Cursor = System.Windows.Forms.Cursors.Hand
        Panel80.Location = New System.Drawing.Point(88, 8)
        Panel80.Name = "Panel80"
        Panel80.Size = New System.Drawing.Size(40, 32)
        Panel80.TabIndex = 54
        ToolTip1.SetToolTip(Panel80, "Griglia Energetica")
        '
        'Panel75
        '
        Panel75.Controls.Add(Button50)
        Panel75.Cursor = System.Windows.Forms.Cursors.Hand
        Panel75.Location = New System.Drawing.Point(8, 8)
        Panel75.Name = "Panel75"
        Panel75.Size = New System.Drawing.Size(40, 32)
        Panel75.TabIndex = 46
        ToolTip1.SetToolTip(Panel75, "Impianto di Riscaldamento")
        '
        'Panel76
        '
        Panel76.Controls.Add(Button48)
        Panel76.Cursor = System.Windows.Forms.Cursors.Hand
        Panel76.Location = New System.Drawing.Point(48, 8)
        Panel76.Name = "Panel76"
        Panel76.Size = New System.Drawing.Size(40, 32)
        Panel76.TabIndex = 50
        ToolTip1.SetToolTip(Panel76, "Impianto di Acqua Calda Sanitaria")
        '
        'Button56
        '
        Button56.Cursor = System.Windows.Forms.Cursors.Hand
        Button56.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button56.ForeColor = System.Drawing.Color.DimGray
        Button56.Location = New System.Drawing.Point(576, 216)
        Button56.Name = "Button56"
        Button56.Size = New System.Drawing.Size(128, 40)
        Button56.TabIndex = 0
        Button56.Text = "Entra"
        ToolTip1.SetToolTip(Button56, "Certificazione energetica edificio")
        '
        'Button53
        '
        Button53.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Button53.BackColor = System.Drawing.SystemColors.ControlLight
        Button53.Cursor = System.Windows.Forms.Cursors.Hand
        Button53.Image = CType(resources.GetObject("Button53.Image"), System.Drawing.Image)
        Button53.Location = New System.Drawing.Point(8, 8)
        Button53.Name = "Button53"
        Button53.Size = New System.Drawing.Size(48, 32)
        Button53.TabIndex = 1
        ToolTip1.SetToolTip(Button53, "Tipo di Approvvigionamento")
        '
        'Button162
        '
        Button162.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Button162.BackColor = System.Drawing.SystemColors.Control
        Button162.Cursor = System.Windows.Forms.Cursors.Hand
        Button162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button162.ForeColor = System.Drawing.SystemColors.ControlText
        Button162.Image = CType(resources.GetObject("Button162.Image"), System.Drawing.Image)
        Button162.Location = New System.Drawing.Point(8, 8)
        Button162.Name = "Button162"
        Button162.Size = New System.Drawing.Size(48, 32)
        Button162.TabIndex = 1
        Button162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button162, "Energia Fornita")
        '
        'Button165
        '
        Button165.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Button165.Cursor = System.Windows.Forms.Cursors.Hand
        Button165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button165.Image = CType(resources.GetObject("Button165.Image"), System.Drawing.Image)
        Button165.Location = New System.Drawing.Point(16, 448)
        Button165.Name = "Button165"
        Button165.Size = New System.Drawing.Size(72, 32)
        Button165.TabIndex = 180
        ToolTip1.SetToolTip(Button165, "Impianto Riscaldamento")
        '
        'Button164
        '
        Button164.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Button164.Cursor = System.Windows.Forms.Cursors.Hand
        Button164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button164.Image = CType(resources.GetObject("Button164.Image"), System.Drawing.Image)
        Button164.Location = New System.Drawing.Point(16, 448)
        Button164.Name = "Button164"
        Button164.Size = New System.Drawing.Size(72, 32)
        Button164.TabIndex = 185
        ToolTip1.SetToolTip(Button164, "Impianto ACS")
        '
        'Panel8
        '
        Panel8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Bottom _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Top) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Panel8.Controls.Add(Panel36)
        Panel8.Controls.Add(Panel57)
        Panel8.Controls.Add(Panel60)
        Panel8.Controls.Add(Label4)
        Panel8.Controls.Add(PictureBox101)
        Panel8.Controls.Add(PictureBox102)
        Panel8.Controls.Add(Panel47)
        Panel8.Controls.Add(Panel48)
        Panel8.Controls.Add(GroupBox18)
        Panel8.Location = New System.Drawing.Point(0, 64)
        Panel8.Name = "Panel8"
        Panel8.Size = New System.Drawing.Size(1008, 632)
        Panel8.TabIndex = 5
        Panel8.TabStop = True
        Panel8.Visible = False
        '
        'Panel36
        '
        Panel36.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Panel36.BackColor = System.Drawing.Color.DarkGray
        Panel36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel36.Controls.Add(Button4)
        Panel36.Controls.Add(Button53)
        Panel36.Controls.Add(Label115)
        Panel36.Location = New System.Drawing.Point(384, 576)
        Panel36.Name = "Panel36"
        Panel36.Size = New System.Drawing.Size(368, 48)
        Panel36.TabIndex = 1
        Panel36.TabStop = True
        '
        'Label115
        '
        Label115.Anchor = CType((System.Windows.Forms.AnchorStyles.Left _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label115.BackColor = System.Drawing.Color.DarkGray
        Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label115.ForeColor = System.Drawing.SystemColors.HotTrack
        Label115.Location = New System.Drawing.Point(64, 8)
        Label115.Name = "Label115"
        Label115.Size = New System.Drawing.Size(240, 32)
        Label115.TabIndex = 39
        Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel57
        '
        Panel57.Anchor = CType((((System.Windows.Forms.AnchorStyles.Bottom _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Top) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Panel57.BackColor = System.Drawing.Color.DarkGray
        Panel57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel57.Controls.Add(Panel58)
        Panel57.Controls.Add(Panel59)
        Panel57.Location = New System.Drawing.Point(0, 56)
        Panel57.Name = "Panel57"
        Panel57.Size = New System.Drawing.Size(752, 520)
        Panel57.TabIndex = 10
        '
        'Panel58
        '
        Panel58.Anchor = CType((((System.Windows.Forms.AnchorStyles.Bottom _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Top) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Panel58.AutoScroll = True
        Panel58.BackColor = System.Drawing.SystemColors.Control
        Panel58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel58.Controls.Add(GroupBox28)
        Panel58.Controls.Add(GroupBox20)
        Panel58.Controls.Add(GroupBox21)
        Panel58.Location = New System.Drawing.Point(8, 8)
        Panel58.Name = "Panel58"
        Panel58.Size = New System.Drawing.Size(728, 496)
        Panel58.TabIndex = 0
        '
        'GroupBox28
        '
        GroupBox28.Controls.Add(Label161)
        GroupBox28.Controls.Add(TextBox468)
        GroupBox28.Controls.Add(Label148)
        GroupBox28.Controls.Add(TextBox74)
        GroupBox28.Controls.Add(Label150)
        GroupBox28.Controls.Add(TextBox75)
        GroupBox28.Controls.Add(TextBox23)
        GroupBox28.Controls.Add(Label17)
        GroupBox28.Location = New System.Drawing.Point(8, 8)
        GroupBox28.Name = "GroupBox28"
        GroupBox28.Size = New System.Drawing.Size(424, 72)
        GroupBox28.TabIndex = 1000
        GroupBox28.TabStop = False
        '
        'Label161
        '
        Label161.Location = New System.Drawing.Point(112, 16)
        Label161.Name = "Label161"
        Label161.Size = New System.Drawing.Size(72, 16)
        Label161.TabIndex = 56
        Label161.Text = "Gradi Giorno"
        Label161.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TextBox468
        '
        TextBox468.BackColor = System.Drawing.SystemColors.ControlLightLight
        TextBox468.Enabled = False
        TextBox468.Location = New System.Drawing.Point(112, 40)
        TextBox468.Name = "TextBox468"
        TextBox468.Size = New System.Drawing.Size(72, 20)
        TextBox468.TabIndex = 57
        TextBox468.TabStop = False
        TextBox468.Text = ""
        TextBox468.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label148
        '
        Label148.Location = New System.Drawing.Point(208, 16)
        Label148.Name = "Label148"
        Label148.Size = New System.Drawing.Size(72, 16)
        Label148.TabIndex = 50
        Label148.Text = "S/V"
        Label148.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TextBox74
        '
        TextBox74.BackColor = System.Drawing.SystemColors.ControlLightLight
        TextBox74.Enabled = False
        TextBox74.Location = New System.Drawing.Point(208, 40)
        TextBox74.Name = "TextBox74"
        TextBox74.Size = New System.Drawing.Size(72, 20)
        TextBox74.TabIndex = 52
        TextBox74.TabStop = False
        TextBox74.Text = ""
        TextBox74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label150
        '
        Label150.Location = New System.Drawing.Point(16, 16)
        Label150.Name = "Label150"
        Label150.Size = New System.Drawing.Size(72, 16)
        Label150.TabIndex = 51
        Label150.Text = "Zona Clim."
        Label150.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TextBox75
        '
        TextBox75.BackColor = System.Drawing.SystemColors.ControlLightLight
        TextBox75.Enabled = False
        TextBox75.Location = New System.Drawing.Point(16, 40)
        TextBox75.Name = "TextBox75"
        TextBox75.Size = New System.Drawing.Size(72, 20)
        TextBox75.TabIndex = 53
        TextBox75.TabStop = False
        TextBox75.Text = ""
        TextBox75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox23
        '
        TextBox23.BackColor = System.Drawing.SystemColors.ControlLightLight
        TextBox23.Enabled = False
        TextBox23.Location = New System.Drawing.Point(88, 24)
        TextBox23.Name = "TextBox23"
        TextBox23.Size = New System.Drawing.Size(232, 20)
        TextBox23.TabIndex = 55
        TextBox23.TabStop = False
        TextBox23.Text = ""
        TextBox23.Visible = False
        '
        'Label17
        '
        Label17.Location = New System.Drawing.Point(8, 24)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(232, 16)
        Label17.TabIndex = 54
        Label17.Text = "Nome edificio"
        Label17.Visible = False
        '
        'GroupBox20
        '
        GroupBox20.Controls.Add(PictureBox113)
        GroupBox20.Controls.Add(PictureBox112)
        GroupBox20.Controls.Add(PictureBox111)
        GroupBox20.Controls.Add(PictureBox110)
        GroupBox20.Controls.Add(PictureBox109)
        GroupBox20.Controls.Add(PictureBox108)
        GroupBox20.Controls.Add(PictureBox106)
        GroupBox20.Controls.Add(PictureBox105)
        GroupBox20.Controls.Add(TextBox43)
        GroupBox20.Controls.Add(TextBox44)
        GroupBox20.Controls.Add(TextBox407)
        GroupBox20.Controls.Add(TextBox406)
        GroupBox20.Controls.Add(TextBox405)
        GroupBox20.Controls.Add(TextBox53)
        GroupBox20.Controls.Add(Panel154)
        GroupBox20.Controls.Add(Panel153)
        GroupBox20.Controls.Add(Panel151)
        GroupBox20.Controls.Add(Panel149)
        GroupBox20.Controls.Add(TextBox45)
        GroupBox20.Controls.Add(TextBox71)
        GroupBox20.Controls.Add(Panel148)
        GroupBox20.Controls.Add(TextBox55)
        GroupBox20.Controls.Add(Panel147)
        GroupBox20.Controls.Add(TextBox73)
        GroupBox20.Controls.Add(Panel145)
        GroupBox20.Controls.Add(Label692)
        GroupBox20.Controls.Add(Label147)
        GroupBox20.Controls.Add(PictureBox2)
        GroupBox20.Controls.Add(Label706)
        GroupBox20.Controls.Add(Label705)
        GroupBox20.Controls.Add(Label704)
        GroupBox20.Controls.Add(Label703)
        GroupBox20.Controls.Add(Label702)
        GroupBox20.Controls.Add(Label701)
        GroupBox20.Controls.Add(Label700)
        GroupBox20.Controls.Add(Label699)
        GroupBox20.Controls.Add(Label698)
        GroupBox20.Controls.Add(Label570)
        GroupBox20.Controls.Add(Label545)
        GroupBox20.Controls.Add(Label544)
        GroupBox20.Controls.Add(Label542)
        GroupBox20.Controls.Add(Label540)
        GroupBox20.Controls.Add(Label541)
        GroupBox20.Controls.Add(Label221)
        GroupBox20.Controls.Add(Label220)
        GroupBox20.Controls.Add(Label145)
        GroupBox20.Controls.Add(Label146)
        GroupBox20.Controls.Add(Label144)
        GroupBox20.Controls.Add(Label143)
        GroupBox20.Controls.Add(Label142)
        GroupBox20.Controls.Add(Label141)
        GroupBox20.Controls.Add(Label543)
        GroupBox20.Controls.Add(Label140)
        GroupBox20.Controls.Add(Panel150)
        GroupBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox20.Location = New System.Drawing.Point(8, 80)
        GroupBox20.Name = "GroupBox20"
        GroupBox20.Size = New System.Drawing.Size(424, 408)
        GroupBox20.TabIndex = 1001
        GroupBox20.TabStop = False
        '
        'PictureBox113
        '
        PictureBox113.Image = CType(resources.GetObject("PictureBox113.Image"), System.Drawing.Image)
        PictureBox113.Location = New System.Drawing.Point(360, 346)
        PictureBox113.Name = "PictureBox113"
        PictureBox113.Size = New System.Drawing.Size(56, 32)
        PictureBox113.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox113.TabIndex = 109
        PictureBox113.TabStop = False
        PictureBox113.Visible = False
        '
        'PictureBox112
        '
        PictureBox112.Image = CType(resources.GetObject("PictureBox112.Image"), System.Drawing.Image)
        PictureBox112.Location = New System.Drawing.Point(360, 301)
        PictureBox112.Name = "PictureBox112"
        PictureBox112.Size = New System.Drawing.Size(56, 32)
        PictureBox112.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox112.TabIndex = 108
        PictureBox112.TabStop = False
        PictureBox112.Visible = False
        '
        'PictureBox111
        '
        PictureBox111.Image = CType(resources.GetObject("PictureBox111.Image"), System.Drawing.Image)
        PictureBox111.Location = New System.Drawing.Point(360, 261)
        PictureBox111.Name = "PictureBox111"
        PictureBox111.Size = New System.Drawing.Size(56, 32)
        PictureBox111.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox111.TabIndex = 107
        PictureBox111.TabStop = False
        PictureBox111.Visible = False
        '
        'PictureBox110
        '
        PictureBox110.Image = CType(resources.GetObject("PictureBox110.Image"), System.Drawing.Image)
        PictureBox110.Location = New System.Drawing.Point(360, 219)
        PictureBox110.Name = "PictureBox110"
        PictureBox110.Size = New System.Drawing.Size(56, 32)
        PictureBox110.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox110.TabIndex = 106
        PictureBox110.TabStop = False
        PictureBox110.Visible = False
        '
        'PictureBox109
        '
        PictureBox109.Image = CType(resources.GetObject("PictureBox109.Image"), System.Drawing.Image)
        PictureBox109.Location = New System.Drawing.Point(360, 179)
        PictureBox109.Name = "PictureBox109"
        PictureBox109.Size = New System.Drawing.Size(56, 32)
        PictureBox109.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox109.TabIndex = 105
        PictureBox109.TabStop = False
        PictureBox109.Visible = False
        '
        'PictureBox108
        '
        PictureBox108.Image = CType(resources.GetObject("PictureBox108.Image"), System.Drawing.Image)
        PictureBox108.Location = New System.Drawing.Point(360, 137)
        PictureBox108.Name = "PictureBox108"
        PictureBox108.Size = New System.Drawing.Size(56, 32)
        PictureBox108.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox108.TabIndex = 104
        PictureBox108.TabStop = False
        PictureBox108.Visible = False
        '
        'PictureBox106
        '
        PictureBox106.Image = CType(resources.GetObject("PictureBox106.Image"), System.Drawing.Image)
        PictureBox106.Location = New System.Drawing.Point(360, 99)
        PictureBox106.Name = "PictureBox106"
        PictureBox106.Size = New System.Drawing.Size(56, 32)
        PictureBox106.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    End Sub

#End Region

End Class

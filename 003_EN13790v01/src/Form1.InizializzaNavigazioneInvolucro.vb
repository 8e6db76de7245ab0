Imports System.Data.OleDb
Imports MySql.Data.MySqlClient


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Forms.
    'Può essere modificata mediante Progettazione Windows Forms.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.GroupBox8.Controls.Add(Me.Panel15)
        Me.GroupBox8.Controls.Add(Me.Panel10)
        Me.GroupBox8.Controls.Add(Me.Panel14)
        Me.GroupBox8.Controls.Add(Me.Label697)
        Me.GroupBox8.Controls.Add(Me.Panel165)
        Me.GroupBox8.Controls.Add(Me.Label825)
        Me.GroupBox8.Controls.Add(Me.PictureBox13)
        Me.GroupBox8.Controls.Add(Me.Panel142)
        Me.GroupBox8.Controls.Add(Me.Button11)
        Me.GroupBox8.Controls.Add(Me.Button175)
        Me.GroupBox8.Controls.Add(Me.Label465)
        Me.GroupBox8.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(1008, 59)
        Me.GroupBox8.TabIndex = 5
        Me.GroupBox8.TabStop = False
        Me.Panel63.Controls.Add(Me.Button62)
        Me.Panel63.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel63.Location = New System.Drawing.Point(64, 8)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(56, 48)
        Me.Panel63.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.Panel63, "Energia Fornita")
        Me.Button62.Cursor = System.Windows.Forms.Cursors.No
        Me.Button62.Enabled = False
        Me.Button62.Image = CType(resources.GetObject("Button62.Image"), System.Drawing.Image)
        Me.Button62.Location = New System.Drawing.Point(0, 0)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(56, 48)
        Me.Button62.TabIndex = 0
        Me.Button62.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button62, "Energia Primaria")
        Me.Button16.Cursor = System.Windows.Forms.Cursors.No
        Me.Button16.Enabled = False
        Me.Button16.Image = CType(resources.GetObject("Button16.Image"), System.Drawing.Image)
        Me.Button16.Location = New System.Drawing.Point(8, 8)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(56, 48)
        Me.Button16.TabIndex = 21
        Me.Button16.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button16, "Fabbisogno Energetico prEN 13790")
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(56, 48)
        Me.Panel1.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.Panel1, "Fabbisogno Energetico prEN 13790")
        Me.Label697.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label697.Font = New System.Drawing.Font("Arial", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label697.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label697.Location = New System.Drawing.Point(520, 16)
        Me.Label697.Name = "Label697"
        Me.Label697.Size = New System.Drawing.Size(216, 40)
        Me.Label697.TabIndex = 57
        Me.Label697.Text = "Regione Lombardia"
        Me.Label697.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel165.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel165.Location = New System.Drawing.Point(784, 8)
        Me.Panel165.Name = "Panel165"
        Me.Panel165.Size = New System.Drawing.Size(224, 48)
        Me.Panel165.TabIndex = 0
        Me.Label825.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label825.BackColor = System.Drawing.SystemColors.Control
        Me.Label825.Font = New System.Drawing.Font("ScriptS", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label825.ForeColor = System.Drawing.Color.Brown
        Me.Label825.Location = New System.Drawing.Point(990, 4)
        Me.Label825.Name = "Label825"
        Me.Label825.Size = New System.Drawing.Size(24, 18)
        Me.Label825.TabIndex = 1008
        Me.Label825.Text = "it"
        Me.Label825.Visible = False
        Me.PictureBox13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(744, 12)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(256, 40)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 31
        Me.PictureBox13.TabStop = False
        Me.Panel142.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel142.Location = New System.Drawing.Point(630, 8)
        Me.Panel142.Name = "Panel142"
        Me.Panel142.Size = New System.Drawing.Size(376, 48)
        Me.Panel142.TabIndex = 32
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.Location = New System.Drawing.Point(960, 12)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(40, 40)
        Me.Button11.TabIndex = 29
        Me.Button11.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button11, "Certificazione energetica edificio")
        Me.Button11.Visible = False
        Me.Button175.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button175.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button175.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button175.Image = CType(resources.GetObject("Button175.Image"), System.Drawing.Image)
        Me.Button175.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button175.Location = New System.Drawing.Point(960, 12)
        Me.Button175.Name = "Button175"
        Me.Button175.Size = New System.Drawing.Size(40, 40)
        Me.Button175.TabIndex = 30
        Me.Button175.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button175, "Certificazione energetica appartamento")
        Me.Button175.Visible = False
        Me.Label465.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label465.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label465.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label465.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label465.Location = New System.Drawing.Point(760, 16)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(208, 40)
        Me.Label465.TabIndex = 28
        Me.Label465.Text = "C E N E D"
        Me.Label465.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label465.Visible = False
        Me.TextBox420.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox420.Location = New System.Drawing.Point(272, 32)
        Me.TextBox420.Name = "TextBox420"
        Me.TextBox420.Size = New System.Drawing.Size(32, 20)
        Me.TextBox420.TabIndex = 35
        Me.TextBox420.TabStop = False
        Me.TextBox420.Text = ""
        Me.TextBox419.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox419.Location = New System.Drawing.Point(448, 80)
        Me.TextBox419.Name = "TextBox419"
        Me.TextBox419.Size = New System.Drawing.Size(32, 20)
        Me.TextBox419.TabIndex = 33
        Me.TextBox419.TabStop = False
        Me.TextBox419.Text = ""
        Me.TextBox418.Location = New System.Drawing.Point(96, 80)
        Me.TextBox418.Name = "TextBox418"
        Me.TextBox418.Size = New System.Drawing.Size(32, 20)
        Me.TextBox418.TabIndex = 31
        Me.TextBox418.TabStop = False
        Me.TextBox418.Text = ""
        Me.TextBox417.Location = New System.Drawing.Point(96, 32)
        Me.TextBox417.Name = "TextBox417"
        Me.TextBox417.Size = New System.Drawing.Size(32, 20)
        Me.TextBox417.TabIndex = 29
        Me.TextBox417.TabStop = False
        Me.TextBox417.Text = ""
        Me.Label581.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label581.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label581.Location = New System.Drawing.Point(168, 32)
        Me.Label581.Name = "Label581"
        Me.Label581.Size = New System.Drawing.Size(112, 16)
        Me.Label581.TabIndex = 36
        Me.Label581.Text = "Fattore di ostruzione da tende"
        Me.Label581.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label580.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label580.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label580.Location = New System.Drawing.Point(336, 80)
        Me.Label580.Name = "Label580"
        Me.Label580.Size = New System.Drawing.Size(72, 16)
        Me.Label580.TabIndex = 34
        Me.Label580.Text = "Carichi int."
        Me.Label580.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label579.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label579.Location = New System.Drawing.Point(8, 80)
        Me.Label579.Name = "Label579"
        Me.Label579.Size = New System.Drawing.Size(72, 16)
        Me.Label579.TabIndex = 32
        Me.Label579.Text = "Ricambi"
        Me.Label579.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label578.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label578.Location = New System.Drawing.Point(8, 32)
        Me.Label578.Name = "Label578"
        Me.Label578.Size = New System.Drawing.Size(96, 16)
        Me.Label578.TabIndex = 30
        Me.Label578.Text = "Ponti termici opaco"
        Me.Label578.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.DarkGray
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Panel39)
        Me.Panel2.Controls.Add(Me.Panel27)
        Me.Panel2.Controls.Add(Me.Panel25)
        Me.Panel2.Controls.Add(Me.Panel24)
        Me.Panel2.Controls.Add(Me.Panel23)
        Me.Panel2.Controls.Add(Me.Label96)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(752, 48)
        Me.Panel2.TabIndex = 1000
        Me.Panel39.Controls.Add(Me.Button40)
        Me.Panel39.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel39.Location = New System.Drawing.Point(168, 8)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(40, 32)
        Me.Panel39.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.Panel39, "Descrizione ambienti")
        Me.Button40.BackColor = System.Drawing.SystemColors.Control
        Me.Button40.Cursor = System.Windows.Forms.Cursors.No
        Me.Button40.Image = CType(resources.GetObject("Button40.Image"), System.Drawing.Image)
        Me.Button40.Location = New System.Drawing.Point(0, 0)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(40, 32)
        Me.Button40.TabIndex = 27
        Me.Button40.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button40, "Descrizione ambienti")
        Me.Panel27.Controls.Add(Me.Button22)
        Me.Panel27.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel27.Location = New System.Drawing.Point(128, 8)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(40, 32)
        Me.Panel27.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.Panel27, "Utenza")
        Me.Button22.BackColor = System.Drawing.SystemColors.Control
        Me.Button22.Cursor = System.Windows.Forms.Cursors.No
        Me.Button22.Image = CType(resources.GetObject("Button22.Image"), System.Drawing.Image)
        Me.Button22.Location = New System.Drawing.Point(0, 0)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(40, 32)
        Me.Button22.TabIndex = 12
        Me.Button22.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button22, "Utenza")
        Me.Panel25.Controls.Add(Me.Button25)
        Me.Panel25.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel25.Location = New System.Drawing.Point(88, 8)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(40, 32)
        Me.Panel25.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.Panel25, "Involucro")
        Me.Button25.BackColor = System.Drawing.SystemColors.Control
        Me.Button25.Cursor = System.Windows.Forms.Cursors.No
        Me.Button25.Enabled = False
        Me.Button25.Image = CType(resources.GetObject("Button25.Image"), System.Drawing.Image)
        Me.Button25.Location = New System.Drawing.Point(0, 0)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(40, 32)
        Me.Button25.TabIndex = 5
        Me.Button25.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button25, "Involucro")
        Me.Panel24.Controls.Add(Me.Button24)
        Me.Panel24.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel24.Location = New System.Drawing.Point(48, 8)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(40, 32)
        Me.Panel24.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.Panel24, "Dati Edificio")
        Me.Button24.BackColor = System.Drawing.SystemColors.Control
        Me.Button24.Cursor = System.Windows.Forms.Cursors.No
        Me.Button24.Enabled = False
        Me.Button24.Image = CType(resources.GetObject("Button24.Image"), System.Drawing.Image)
        Me.Button24.Location = New System.Drawing.Point(0, 0)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(40, 32)
        Me.Button24.TabIndex = 6
        Me.Button24.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button24, "Dati Edificio")
        Me.Panel23.Controls.Add(Me.Button21)
        Me.Panel23.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel23.Location = New System.Drawing.Point(8, 8)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(40, 32)
        Me.Panel23.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.Panel23, "Dati Contesto")
        Me.Button21.BackColor = System.Drawing.SystemColors.Control
        Me.Button21.Cursor = System.Windows.Forms.Cursors.No
        Me.Button21.Image = CType(resources.GetObject("Button21.Image"), System.Drawing.Image)
        Me.Button21.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button21.Location = New System.Drawing.Point(0, 0)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(40, 32)
        Me.Button21.TabIndex = 21
        Me.Button21.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button21, "Dati Contesto")
        Me.Label96.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label96.Location = New System.Drawing.Point(16, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(728, 40)
        Me.Label96.TabIndex = 1001
        Me.Label96.Text = "Energia Netta"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Panel7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel7.BackColor = System.Drawing.Color.DarkGray
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.Button7)
        Me.Panel7.Controls.Add(Me.Button2)
        Me.Panel7.Controls.Add(Me.Button17)
        Me.Panel7.Controls.Add(Me.Button18)
        Me.Panel7.Controls.Add(Me.Button19)
        Me.Panel7.Controls.Add(Me.Button20)
        Me.Panel7.Location = New System.Drawing.Point(752, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(488, 48)
        Me.Panel7.TabIndex = 6
        Me.Panel7.TabStop = True
        Me.Button7.BackColor = System.Drawing.SystemColors.Control
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.Enabled = False
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.Location = New System.Drawing.Point(208, 8)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(40, 32)
        Me.Button7.TabIndex = 134
        Me.ToolTip1.SetToolTip(Me.Button7, "Altri Carichi Elettrici")
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Enabled = False
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(168, 8)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 32)
        Me.Button2.TabIndex = 133
        Me.ToolTip1.SetToolTip(Me.Button2, "Acqua Calda Sanitaria prEN 15316-3-1")
        Me.Button17.BackColor = System.Drawing.SystemColors.Control
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.Enabled = False
        Me.Button17.Image = CType(resources.GetObject("Button17.Image"), System.Drawing.Image)
        Me.Button17.Location = New System.Drawing.Point(128, 8)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(40, 32)
        Me.Button17.TabIndex = 132
        Me.ToolTip1.SetToolTip(Me.Button17, "Illuminamento")
        Me.Button18.BackColor = System.Drawing.SystemColors.Control
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.Enabled = False
        Me.Button18.Image = CType(resources.GetObject("Button18.Image"), System.Drawing.Image)
        Me.Button18.Location = New System.Drawing.Point(8, 8)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(40, 32)
        Me.Button18.TabIndex = 129
        Me.ToolTip1.SetToolTip(Me.Button18, "Riscaldamento")
        Me.Button19.BackColor = System.Drawing.SystemColors.Control
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button19.Enabled = False
        Me.Button19.Image = CType(resources.GetObject("Button19.Image"), System.Drawing.Image)
        Me.Button19.Location = New System.Drawing.Point(88, 8)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(40, 32)
        Me.Button19.TabIndex = 131
        Me.ToolTip1.SetToolTip(Me.Button19, "Ventilazione")
        Me.Button20.BackColor = System.Drawing.SystemColors.Control
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.Enabled = False
        Me.Button20.Image = CType(resources.GetObject("Button20.Image"), System.Drawing.Image)
        Me.Button20.Location = New System.Drawing.Point(48, 8)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(40, 32)
        Me.Button20.TabIndex = 130
        Me.ToolTip1.SetToolTip(Me.Button20, "Raffrescamento")
        Me.Panel9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel9.BackColor = System.Drawing.Color.DarkGray
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel9.Controls.Add(Me.Panel16)
        Me.Panel9.Controls.Add(Me.Panel18)
        Me.Panel9.Controls.Add(Me.Panel19)
        Me.Panel9.Controls.Add(Me.Panel38)
        Me.Panel9.Controls.Add(Me.Panel40)
        Me.Panel9.Location = New System.Drawing.Point(0, 56)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(752, 520)
        Me.Panel9.TabIndex = 0
        Me.Panel9.TabStop = True
        Me.Panel38.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel38.AutoScroll = True
        Me.Panel38.BackColor = System.Drawing.SystemColors.Control
        Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel38.Controls.Add(Me.Button170)
        Me.Panel38.Controls.Add(Me.Label575)
        Me.Panel38.Controls.Add(Me.Button169)
        Me.Panel38.Controls.Add(Me.Panel44)
        Me.Panel38.Controls.Add(Me.Panel164)
        Me.Panel38.Location = New System.Drawing.Point(8, 8)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(728, 496)
        Me.Panel38.TabIndex = 3
        Me.Panel38.TabStop = True
        Me.Panel38.Visible = False
        Me.Button170.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button170.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button170.Image = CType(resources.GetObject("Button170.Image"), System.Drawing.Image)
        Me.Button170.Location = New System.Drawing.Point(640, 448)
        Me.Button170.Name = "Button170"
        Me.Button170.Size = New System.Drawing.Size(72, 32)
        Me.Button170.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Button170, "Involucro Trasparente - Salva")
        Me.Label575.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label575.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label575.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label575.Location = New System.Drawing.Point(24, 8)
        Me.Label575.Name = "Label575"
        Me.Label575.Size = New System.Drawing.Size(696, 40)
        Me.Label575.TabIndex = 59
        Me.Label575.Text = "Involucro Opaco"
        Me.Label575.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button169.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button169.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button169.Image = CType(resources.GetObject("Button169.Image"), System.Drawing.Image)
        Me.Button169.Location = New System.Drawing.Point(16, 448)
        Me.Button169.Name = "Button169"
        Me.Button169.Size = New System.Drawing.Size(72, 32)
        Me.Button169.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Button169, "Ambienti Riscaldati")
        Me.Panel44.Location = New System.Drawing.Point(648, 456)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(72, 32)
        Me.Panel44.TabIndex = 60
        Me.Panel164.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel164.Controls.Add(Me.Label248)
        Me.Panel164.Controls.Add(Me.Button182)
        Me.Panel164.Controls.Add(Me.Button181)
        Me.Panel164.Controls.Add(Me.AxMSFlexGrid17)
        Me.Panel164.Location = New System.Drawing.Point(8, 48)
        Me.Panel164.Name = "Panel164"
        Me.Panel164.Size = New System.Drawing.Size(712, 280)
        Me.Panel164.TabIndex = 0
        Me.Label248.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label248.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label248.Location = New System.Drawing.Point(8, 8)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(192, 24)
        Me.Label248.TabIndex = 92
        Me.Label248.Text = "Riepilogo Componenti opachi:"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button182.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button182.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button182.ForeColor = System.Drawing.Color.Black
        Me.Button182.Image = CType(resources.GetObject("Button182.Image"), System.Drawing.Image)
        Me.Button182.Location = New System.Drawing.Point(632, 240)
        Me.Button182.Name = "Button182"
        Me.Button182.Size = New System.Drawing.Size(32, 32)
        Me.Button182.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Button182, "Elimina componente  selezionato")
        Me.Button181.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button181.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button181.ForeColor = System.Drawing.Color.Black
        Me.Button181.Image = CType(resources.GetObject("Button181.Image"), System.Drawing.Image)
        Me.Button181.Location = New System.Drawing.Point(664, 240)
        Me.Button181.Name = "Button181"
        Me.Button181.Size = New System.Drawing.Size(32, 32)
        Me.Button181.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Button181, "Aggiungi/Modifica componente")
        Me.AxMSFlexGrid17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AxMSFlexGrid17.ContainingControl = Me
        Me.AxMSFlexGrid17.ImeMode = System.Windows.Forms.ImeMode.On
        Me.AxMSFlexGrid17.Location = New System.Drawing.Point(8, 32)
        Me.AxMSFlexGrid17.Name = "AxMSFlexGrid17"
        Me.AxMSFlexGrid17.OcxState = CType(resources.GetObject("AxMSFlexGrid17.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMSFlexGrid17.Rows = 100
        Me.AxMSFlexGrid17.Cols = 25
        Me.AxMSFlexGrid17.Size = New System.Drawing.Size(696, 192)
        Me.AxMSFlexGrid17.TabIndex = 89
        Me.AxMSFlexGrid17.TabStop = False
        Me.Panel40.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel40.AutoScroll = True
        Me.Panel40.BackColor = System.Drawing.SystemColors.Control
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel40.Controls.Add(Me.GroupBox81)
        Me.Panel40.Controls.Add(Me.Label249)
        Me.Panel40.Controls.Add(Me.Label36)
        Me.Panel40.Controls.Add(Me.Button29)
        Me.Panel40.Controls.Add(Me.Button23)
        Me.Panel40.Controls.Add(Me.Button26)
        Me.Panel40.Controls.Add(Me.AxMSFlexGrid1)
        Me.Panel40.Controls.Add(Me.Button171)
        Me.Panel40.Controls.Add(Me.Label577)
        Me.Panel40.Controls.Add(Me.Button27)
        Me.Panel40.Controls.Add(Me.Panel45)
        Me.Panel40.Controls.Add(Me.GroupBox24)
        Me.Panel40.Location = New System.Drawing.Point(8, 8)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(728, 496)
        Me.Panel40.TabIndex = 4
        Me.Panel40.TabStop = True
        Me.Panel40.Visible = False
        Me.GroupBox81.Controls.Add(Me.Label848)
        Me.GroupBox81.Controls.Add(Me.Label849)
        Me.GroupBox81.Controls.Add(Me.Label846)
        Me.GroupBox81.Controls.Add(Me.Label847)
        Me.GroupBox81.Controls.Add(Me.Label844)
        Me.GroupBox81.Controls.Add(Me.Label845)
        Me.GroupBox81.Controls.Add(Me.Label842)
        Me.GroupBox81.Controls.Add(Me.Label843)
        Me.GroupBox81.Controls.Add(Me.TextBox192)
        Me.GroupBox81.Controls.Add(Me.TextBox191)
        Me.GroupBox81.Controls.Add(Me.TextBox190)
        Me.GroupBox81.Controls.Add(Me.TextBox189)
        Me.GroupBox81.Controls.Add(Me.Label841)
        Me.GroupBox81.Controls.Add(Me.Label840)
        Me.GroupBox81.Controls.Add(Me.Label839)
        Me.GroupBox81.Controls.Add(Me.Label838)
        Me.GroupBox81.Location = New System.Drawing.Point(312, 304)
        Me.GroupBox81.Name = "GroupBox81"
        Me.GroupBox81.Size = New System.Drawing.Size(240, 128)
        Me.GroupBox81.TabIndex = 134
        Me.GroupBox81.TabStop = False
        Me.GroupBox81.Text = "Trasmittanza termica media"
        Me.Label848.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label848.ForeColor = System.Drawing.Color.DimGray
        Me.Label848.Location = New System.Drawing.Point(202, 96)
        Me.Label848.Name = "Label848"
        Me.Label848.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label848.Size = New System.Drawing.Size(8, 12)
        Me.Label848.TabIndex = 64
        Me.Label848.Text = "2"
        Me.Label848.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label849.ForeColor = System.Drawing.Color.DimGray
        Me.Label849.Location = New System.Drawing.Point(176, 96)
        Me.Label849.Name = "Label849"
        Me.Label849.Size = New System.Drawing.Size(44, 24)
        Me.Label849.TabIndex = 63
        Me.Label849.Text = "W/m   K"
        Me.Label849.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label846.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label846.ForeColor = System.Drawing.Color.DimGray
        Me.Label846.Location = New System.Drawing.Point(202, 72)
        Me.Label846.Name = "Label846"
        Me.Label846.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label846.Size = New System.Drawing.Size(8, 12)
        Me.Label846.TabIndex = 62
        Me.Label846.Text = "2"
        Me.Label846.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label847.ForeColor = System.Drawing.Color.DimGray
        Me.Label847.Location = New System.Drawing.Point(176, 72)
        Me.Label847.Name = "Label847"
        Me.Label847.Size = New System.Drawing.Size(44, 24)
        Me.Label847.TabIndex = 61
        Me.Label847.Text = "W/m   K"
        Me.Label847.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label844.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label844.ForeColor = System.Drawing.Color.DimGray
        Me.Label844.Location = New System.Drawing.Point(202, 48)
        Me.Label844.Name = "Label844"
        Me.Label844.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label844.Size = New System.Drawing.Size(8, 12)
        Me.Label844.TabIndex = 60
        Me.Label844.Text = "2"
        Me.Label844.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label845.ForeColor = System.Drawing.Color.DimGray
        Me.Label845.Location = New System.Drawing.Point(176, 48)
        Me.Label845.Name = "Label845"
        Me.Label845.Size = New System.Drawing.Size(44, 24)
        Me.Label845.TabIndex = 59
        Me.Label845.Text = "W/m   K"
        Me.Label845.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label842.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label842.ForeColor = System.Drawing.Color.DimGray
        Me.Label842.Location = New System.Drawing.Point(202, 24)
        Me.Label842.Name = "Label842"
        Me.Label842.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label842.Size = New System.Drawing.Size(8, 12)
        Me.Label842.TabIndex = 58
        Me.Label842.Text = "2"
        Me.Label842.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label843.ForeColor = System.Drawing.Color.DimGray
        Me.Label843.Location = New System.Drawing.Point(176, 24)
        Me.Label843.Name = "Label843"
        Me.Label843.Size = New System.Drawing.Size(44, 24)
        Me.Label843.TabIndex = 57
        Me.Label843.Text = "W/m   K"
        Me.Label843.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox192.Enabled = False
        Me.TextBox192.Location = New System.Drawing.Point(104, 96)
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New System.Drawing.Size(64, 20)
        Me.TextBox192.TabIndex = 7
        Me.TextBox192.Text = ""
        Me.TextBox192.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox191.Enabled = False
        Me.TextBox191.Location = New System.Drawing.Point(104, 72)
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New System.Drawing.Size(64, 20)
        Me.TextBox191.TabIndex = 6
        Me.TextBox191.Text = ""
        Me.TextBox191.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox190.Enabled = False
        Me.TextBox190.Location = New System.Drawing.Point(104, 48)
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New System.Drawing.Size(64, 20)
        Me.TextBox190.TabIndex = 5
        Me.TextBox190.Text = ""
        Me.TextBox190.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox189.Enabled = False
        Me.TextBox189.Location = New System.Drawing.Point(104, 24)
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New System.Drawing.Size(64, 20)
        Me.TextBox189.TabIndex = 4
        Me.TextBox189.Text = ""
        Me.TextBox189.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label841.Location = New System.Drawing.Point(16, 96)
        Me.Label841.Name = "Label841"
        Me.Label841.TabIndex = 3
        Me.Label841.Text = "Serramenti"
        Me.Label841.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label840.Location = New System.Drawing.Point(16, 72)
        Me.Label840.Name = "Label840"
        Me.Label840.TabIndex = 2
        Me.Label840.Text = "Basamento"
        Me.Label840.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label839.Location = New System.Drawing.Point(16, 48)
        Me.Label839.Name = "Label839"
        Me.Label839.TabIndex = 1
        Me.Label839.Text = "Copertura"
        Me.Label839.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label838.Location = New System.Drawing.Point(16, 24)
        Me.Label838.Name = "Label838"
        Me.Label838.TabIndex = 0
        Me.Label838.Text = "Involucro"
        Me.Label838.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label249.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label249.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label249.Location = New System.Drawing.Point(16, 56)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(192, 24)
        Me.Label249.TabIndex = 133
        Me.Label249.Text = "Riepilogo Componenti trasparenti:"
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label36.Location = New System.Drawing.Point(56, 336)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(120, 24)
        Me.Label36.TabIndex = 132
        Me.Label36.Text = "Aggiungi serra solare"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button29.ForeColor = System.Drawing.Color.Black
        Me.Button29.Image = CType(resources.GetObject("Button29.Image"), System.Drawing.Image)
    End Sub

#End Region

End Class

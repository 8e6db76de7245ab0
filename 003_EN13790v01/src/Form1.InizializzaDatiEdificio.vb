Imports System.Data.OleDb
Imports excel = Microsoft.Office.Interop.Excel
Imports Microsoft.Office.Interop
Imports System.Data.SqlClient



Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.Label793.Name = "Label793"
        Me.Label793.Size = New System.Drawing.Size(8, 8)
        Me.Label793.TabIndex = 92
        Me.Label793.Text = "L"
        Me.Label792.Enabled = False
        Me.Label792.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label792.ForeColor = System.Drawing.Color.Black
        Me.Label792.Location = New System.Drawing.Point(172, 128)
        Me.Label792.Name = "Label792"
        Me.Label792.Size = New System.Drawing.Size(8, 24)
        Me.Label792.TabIndex = 91
        Me.Label792.Text = "2"
        Me.Label798.Enabled = False
        Me.Label798.Location = New System.Drawing.Point(16, 96)
        Me.Label798.Name = "Label798"
        Me.Label798.Size = New System.Drawing.Size(176, 24)
        Me.Label798.TabIndex = 96
        Me.Label798.Text = "N° appartamenti con A  < 200 m"
        Me.Label798.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label790.Enabled = False
        Me.Label790.Location = New System.Drawing.Point(16, 128)
        Me.Label790.Name = "Label790"
        Me.Label790.Size = New System.Drawing.Size(176, 24)
        Me.Label790.TabIndex = 89
        Me.Label790.Text = "N° appartamenti con A  > 200 m"
        Me.Label790.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GroupBox80.Location = New System.Drawing.Point(8, 24)
        Me.GroupBox80.Name = "GroupBox80"
        Me.GroupBox80.Size = New System.Drawing.Size(320, 48)
        Me.GroupBox80.TabIndex = 94
        Me.GroupBox80.TabStop = False
        Me.GroupBox40.Controls.Add(Me.Label795)
        Me.GroupBox40.Controls.Add(Me.Label794)
        Me.GroupBox40.Controls.Add(Me.Label25)
        Me.GroupBox40.Controls.Add(Me.Label26)
        Me.GroupBox40.Controls.Add(Me.Label18)
        Me.GroupBox40.Controls.Add(Me.Label16)
        Me.GroupBox40.Controls.Add(Me.TextBox5)
        Me.GroupBox40.Controls.Add(Me.TextBox4)
        Me.GroupBox40.Controls.Add(Me.Label14)
        Me.GroupBox40.Controls.Add(Me.TextBox3)
        Me.GroupBox40.Controls.Add(Me.TextBox1)
        Me.GroupBox40.Controls.Add(Me.Label15)
        Me.GroupBox40.Controls.Add(Me.Label10)
        Me.GroupBox40.Controls.Add(Me.Label34)
        Me.GroupBox40.Controls.Add(Me.Label35)
        Me.GroupBox40.Controls.Add(Me.Label32)
        Me.GroupBox40.Controls.Add(Me.Label33)
        Me.GroupBox40.Controls.Add(Me.Label791)
        Me.GroupBox40.Controls.Add(Me.Label12)
        Me.GroupBox40.Location = New System.Drawing.Point(16, 112)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(336, 152)
        Me.GroupBox40.TabIndex = 3
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "Spazi riscaldati"
        Me.Label795.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label795.ForeColor = System.Drawing.Color.Black
        Me.Label795.Location = New System.Drawing.Point(110, 78)
        Me.Label795.Name = "Label795"
        Me.Label795.Size = New System.Drawing.Size(8, 8)
        Me.Label795.TabIndex = 94
        Me.Label795.Text = "L"
        Me.Label795.Visible = False
        Me.Label794.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label794.ForeColor = System.Drawing.Color.Black
        Me.Label794.Location = New System.Drawing.Point(155, 67)
        Me.Label794.Name = "Label794"
        Me.Label794.Size = New System.Drawing.Size(8, 8)
        Me.Label794.TabIndex = 93
        Me.Label794.Text = "2"
        Me.Label794.Visible = False
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.Location = New System.Drawing.Point(312, 56)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(8, 24)
        Me.Label25.TabIndex = 83
        Me.Label25.Text = "2"
        Me.Label26.ForeColor = System.Drawing.Color.DimGray
        Me.Label26.Location = New System.Drawing.Point(296, 56)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(16, 24)
        Me.Label26.TabIndex = 82
        Me.Label26.Text = "m"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.Location = New System.Drawing.Point(312, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(8, 24)
        Me.Label18.TabIndex = 81
        Me.Label18.Text = "2"
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.Location = New System.Drawing.Point(296, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(16, 24)
        Me.Label16.TabIndex = 80
        Me.Label16.Text = "m"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TextBox5.Location = New System.Drawing.Point(232, 120)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(64, 20)
        Me.TextBox5.TabIndex = 5
        Me.TextBox5.Text = ""
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox4.Location = New System.Drawing.Point(232, 88)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(64, 20)
        Me.TextBox4.TabIndex = 4
        Me.TextBox4.Text = ""
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label14.Location = New System.Drawing.Point(16, 88)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(152, 24)
        Me.Label14.TabIndex = 74
        Me.Label14.Text = "Volume netto riscaldato"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox3.Location = New System.Drawing.Point(232, 56)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(64, 20)
        Me.TextBox3.TabIndex = 3
        Me.TextBox3.Text = ""
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox1.Location = New System.Drawing.Point(232, 24)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(64, 20)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.Text = ""
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label15.Location = New System.Drawing.Point(16, 120)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(152, 24)
        Me.Label15.TabIndex = 75
        Me.Label15.Text = "Volume lordo riscaldato"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(16, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(152, 24)
        Me.Label10.TabIndex = 72
        Me.Label10.Text = "Superficie utile riscaldata"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.DimGray
        Me.Label34.Location = New System.Drawing.Point(312, 120)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(8, 24)
        Me.Label34.TabIndex = 87
        Me.Label34.Text = "3"
        Me.Label35.ForeColor = System.Drawing.Color.DimGray
        Me.Label35.Location = New System.Drawing.Point(296, 120)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(16, 24)
        Me.Label35.TabIndex = 86
        Me.Label35.Text = "m"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.DimGray
        Me.Label32.Location = New System.Drawing.Point(312, 88)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(8, 24)
        Me.Label32.TabIndex = 85
        Me.Label32.Text = "3"
        Me.Label33.ForeColor = System.Drawing.Color.DimGray
        Me.Label33.Location = New System.Drawing.Point(296, 88)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(16, 24)
        Me.Label33.TabIndex = 84
        Me.Label33.Text = "m"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label791.Location = New System.Drawing.Point(16, 56)
        Me.Label791.Name = "Label791"
        Me.Label791.Size = New System.Drawing.Size(248, 24)
        Me.Label791.TabIndex = 90
        Me.Label791.Text = "Superficie lorda totale di pavimento degli appartamenti con A  < 200 m"
        Me.Label791.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label791.Visible = False
        Me.Label12.Location = New System.Drawing.Point(16, 56)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(152, 24)
        Me.Label12.TabIndex = 73
        Me.Label12.Text = "Superficie lorda di pavimento"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GroupBox35.Controls.Add(Me.PictureBox126)
        Me.GroupBox35.Controls.Add(Me.Label778)
        Me.GroupBox35.Controls.Add(Me.Label777)
        Me.GroupBox35.Controls.Add(Me.Label776)
        Me.GroupBox35.Controls.Add(Me.TextBox170)
        Me.GroupBox35.Controls.Add(Me.CheckBox2)
        Me.GroupBox35.Controls.Add(Me.Button184)
        Me.GroupBox35.Location = New System.Drawing.Point(360, 112)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(352, 88)
        Me.GroupBox35.TabIndex = 4
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Ventilazione"
        Me.PictureBox126.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox126.Image = CType(resources.GetObject("PictureBox126.Image"), System.Drawing.Image)
        Me.PictureBox126.Location = New System.Drawing.Point(320, 56)
        Me.PictureBox126.Name = "PictureBox126"
        Me.PictureBox126.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox126.TabIndex = 95
        Me.PictureBox126.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox126, "Premendo il pulsante verranno calcolati i ricambi orari di default")
        Me.Label778.Location = New System.Drawing.Point(16, 56)
        Me.Label778.Name = "Label778"
        Me.Label778.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label778.Size = New System.Drawing.Size(80, 24)
        Me.Label778.TabIndex = 76
        Me.Label778.Text = "Ricambi orari"
        Me.Label778.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label777.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label777.ForeColor = System.Drawing.Color.DimGray
        Me.Label777.Location = New System.Drawing.Point(208, 56)
        Me.Label777.Name = "Label777"
        Me.Label777.Size = New System.Drawing.Size(16, 24)
        Me.Label777.TabIndex = 94
        Me.Label777.Text = "-1"
        Me.Label776.ForeColor = System.Drawing.Color.DimGray
        Me.Label776.Location = New System.Drawing.Point(192, 56)
        Me.Label776.Name = "Label776"
        Me.Label776.Size = New System.Drawing.Size(16, 24)
        Me.Label776.TabIndex = 93
        Me.Label776.Text = "h"
        Me.Label776.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TextBox170.Location = New System.Drawing.Point(136, 56)
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New System.Drawing.Size(56, 20)
        Me.TextBox170.TabIndex = 1
        Me.TextBox170.Text = ""
        Me.TextBox170.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CheckBox2.Location = New System.Drawing.Point(16, 24)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(152, 24)
        Me.CheckBox2.TabIndex = 0
        Me.CheckBox2.Text = "Ventilazione meccanica"
        Me.Button184.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button184.Image = CType(resources.GetObject("Button184.Image"), System.Drawing.Image)
        Me.Button184.Location = New System.Drawing.Point(272, 56)
        Me.Button184.Name = "Button184"
        Me.Button184.Size = New System.Drawing.Size(32, 20)
        Me.Button184.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Button184, "Calcola ricambi d'aria")
        Me.ComboBox44.Location = New System.Drawing.Point(672, 80)
        Me.ComboBox44.Name = "ComboBox44"
        Me.ComboBox44.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox44.TabIndex = 89
        Me.ComboBox44.TabStop = False
        Me.ComboBox44.Visible = False
        Me.ComboBox26.Location = New System.Drawing.Point(672, 56)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox26.TabIndex = 88
        Me.ComboBox26.TabStop = False
        Me.ComboBox26.Visible = False
        Me.ComboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox14.Location = New System.Drawing.Point(136, 80)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(536, 21)
        Me.ComboBox14.TabIndex = 2
        Me.Label9.Location = New System.Drawing.Point(24, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(152, 24)
        Me.Label9.TabIndex = 70
        Me.Label9.Text = "Tipo di struttura"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.Location = New System.Drawing.Point(136, 56)
        Me.ComboBox11.MaxDropDownItems = 9
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(536, 21)
        Me.ComboBox11.TabIndex = 0
        Me.Label8.Location = New System.Drawing.Point(24, 56)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(152, 24)
        Me.Label8.TabIndex = 69
        Me.Label8.Text = "Destinazione d'uso"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button160.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.Button160.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button160.Image = CType(resources.GetObject("Button160.Image"), System.Drawing.Image)
        Me.Button160.Location = New System.Drawing.Point(16, 448)
        Me.Button160.Name = "Button160"
        Me.Button160.Size = New System.Drawing.Size(72, 32)
        Me.Button160.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.Button160, "Dati Edificio")
        Me.Label95.Anchor = (System.Windows.Forms.AnchorStyles.Top Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right))
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label95.Location = New System.Drawing.Point(128, 8)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(592, 40)
        Me.Label95.TabIndex = 38
        Me.Label95.Text = "Ambienti Riscaldati"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button15.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.Image = CType(resources.GetObject("Button15.Image"), System.Drawing.Image)
        Me.Button15.Location = New System.Drawing.Point(640, 448)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(72, 32)
        Me.Button15.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.Button15, "Involucro Opaco - Salva")
        Me.Panel46.Location = New System.Drawing.Point(648, 456)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(72, 32)
        Me.Panel46.TabIndex = 61
        Me.Panel18.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or (System.Windows.Forms.AnchorStyles.Top Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)))
        Me.Panel18.AutoScroll = True
        Me.Panel18.BackColor = System.Drawing.SystemColors.Control
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel18.Controls.Add(Me.Label44)
        Me.Panel18.Controls.Add(Me.TextBox6)
        Me.Panel18.Controls.Add(Me.Label42)
        Me.Panel18.Controls.Add(Me.Label40)
        Me.Panel18.Controls.Add(Me.NumericUpDown1)
        Me.Panel18.Controls.Add(Me.ComboBox40)
        Me.Panel18.Controls.Add(Me.ComboBox37)
        Me.Panel18.Controls.Add(Me.ComboBox33)
        Me.Panel18.Controls.Add(Me.Button161)
        Me.Panel18.Controls.Add(Me.Label92)
        Me.Panel18.Controls.Add(Me.GroupBox3)
        Me.Panel18.Controls.Add(Me.Button13)
        Me.Panel18.Controls.Add(Me.Panel135)
        Me.Panel18.Controls.Add(Me.GroupBox14)
        Me.Panel18.Location = New System.Drawing.Point(8, 8)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(728, 496)
        Me.Panel18.TabIndex = 1
        Me.Panel18.TabStop = True
        Me.Panel18.Visible = False
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.DimGray
        Me.Label44.Location = New System.Drawing.Point(648, 120)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(16, 24)
        Me.Label44.TabIndex = 1011
        Me.Label44.Text = "m"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TextBox6.Location = New System.Drawing.Point(592, 120)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(48, 20)
        Me.TextBox6.TabIndex = 1
        Me.TextBox6.Text = "0"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label42.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label42.Location = New System.Drawing.Point(416, 120)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(168, 24)
        Me.Label42.TabIndex = 1009
        Me.Label42.Text = "Altezza netta dei locali"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label40.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label40.Location = New System.Drawing.Point(416, 88)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(168, 24)
        Me.Label40.TabIndex = 1008
        Me.Label40.Text = "Numero di piani climatizzati"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NumericUpDown1.Location = New System.Drawing.Point(592, 88)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown1.TabIndex = 0
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ComboBox40.Location = New System.Drawing.Point(360, 312)
        Me.ComboBox40.Name = "ComboBox40"
        Me.ComboBox40.Size = New System.Drawing.Size(48, 21)
        Me.ComboBox40.TabIndex = 1006
        Me.ComboBox40.TabStop = False
        Me.ComboBox40.Visible = False
        Me.ComboBox37.Location = New System.Drawing.Point(360, 152)
        Me.ComboBox37.Name = "ComboBox37"
        Me.ComboBox37.Size = New System.Drawing.Size(48, 21)
        Me.ComboBox37.TabIndex = 1005
        Me.ComboBox37.TabStop = False
        Me.ComboBox37.Visible = False
        Me.ComboBox33.Location = New System.Drawing.Point(360, 88)
        Me.ComboBox33.Name = "ComboBox33"
        Me.ComboBox33.Size = New System.Drawing.Size(48, 21)
        Me.ComboBox33.TabIndex = 1004
        Me.ComboBox33.TabStop = False
        Me.ComboBox33.Visible = False
        Me.Button161.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.Button161.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button161.Image = CType(resources.GetObject("Button161.Image"), System.Drawing.Image)
        Me.Button161.Location = New System.Drawing.Point(16, 448)
        Me.Button161.Name = "Button161"
        Me.Button161.Size = New System.Drawing.Size(72, 32)
        Me.Button161.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Button161, "Dati Contesto")
        Me.Label92.Anchor = (System.Windows.Forms.AnchorStyles.Top Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right))
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label92.Location = New System.Drawing.Point(24, 8)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(696, 40)
        Me.Label92.TabIndex = 1002
        Me.Label92.Text = "Dati Edificio"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button13.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button13.Image = CType(resources.GetObject("Button13.Image"), System.Drawing.Image)
        Me.Button13.Location = New System.Drawing.Point(640, 448)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(72, 32)
        Me.Button13.TabIndex = 2
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button13, "Ambienti Riscaldati - Salva")
        Me.Panel135.Location = New System.Drawing.Point(648, 456)
        Me.Panel135.Name = "Panel135"
        Me.Panel135.Size = New System.Drawing.Size(72, 32)
        Me.Panel135.TabIndex = 91
        Me.GroupBox14.Location = New System.Drawing.Point(360, 48)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(352, 136)
        Me.GroupBox14.TabIndex = 1
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Dati edificio"
        Me.Panel19.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or (System.Windows.Forms.AnchorStyles.Top Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)))
        Me.Panel19.AutoScroll = True
        Me.Panel19.BackColor = System.Drawing.SystemColors.Control
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel19.Controls.Add(Me.Button14)
        Me.Panel19.Controls.Add(Me.Label93)
        Me.Panel19.Controls.Add(Me.Panel42)
        Me.Panel19.Controls.Add(Me.Panel67)
        Me.Panel19.Location = New System.Drawing.Point(8, 8)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(728, 496)
        Me.Panel19.TabIndex = 0
        Me.Panel19.TabStop = True
        Me.Button14.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button14.Image = CType(resources.GetObject("Button14.Image"), System.Drawing.Image)
        Me.Button14.Location = New System.Drawing.Point(640, 448)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(72, 32)
        Me.Button14.TabIndex = 16
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button14, "Dati Edificio - Salva")
        Me.Label93.Anchor = (System.Windows.Forms.AnchorStyles.Top Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right))
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label93.Location = New System.Drawing.Point(24, 8)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(696, 40)
        Me.Label93.TabIndex = 39
        Me.Label93.Text = "Dati Contesto"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Panel42.Location = New System.Drawing.Point(648, 456)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(72, 32)
        Me.Panel42.TabIndex = 47
        Me.Panel67.Controls.Add(Me.ComboBox50)
        Me.Panel67.Controls.Add(Me.ComboBox43)
        Me.Panel67.Controls.Add(Me.ComboBox9)
        Me.Panel67.Controls.Add(Me.Label7)
        Me.Panel67.Controls.Add(Me.ComboBox8)
        Me.Panel67.Controls.Add(Me.ComboBox4)
        Me.Panel67.Controls.Add(Me.ComboBox2)
        Me.Panel67.Controls.Add(Me.ComboBox1)
        Me.Panel67.Controls.Add(Me.ComboBox34)
        Me.Panel67.Controls.Add(Me.ComboBox3)
        Me.Panel67.Controls.Add(Me.TextBox107)
        Me.Panel67.Controls.Add(Me.Label219)
        Me.Panel67.Controls.Add(Me.ComboBox46)
        Me.Panel67.Controls.Add(Me.Label5)
        Me.Panel67.Controls.Add(Me.Label3)
        Me.Panel67.Controls.Add(Me.Panel127)
        Me.Panel67.Controls.Add(Me.Panel126)
        Me.Panel67.Controls.Add(Me.Label281)
        Me.Panel67.Controls.Add(Me.GroupBox73)
        Me.Panel67.Controls.Add(Me.Label6)
        Me.Panel67.Location = New System.Drawing.Point(-24, 48)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(736, 400)
        Me.Panel67.TabIndex = 0
        Me.Panel67.TabStop = True
        Me.ComboBox50.Location = New System.Drawing.Point(152, 8)
        Me.ComboBox50.Name = "ComboBox50"
        Me.ComboBox50.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox50.TabIndex = 99
        Me.ComboBox50.TabStop = False
        Me.ComboBox50.Visible = False
        Me.ComboBox43.Location = New System.Drawing.Point(152, 152)
        Me.ComboBox43.Name = "ComboBox43"
        Me.ComboBox43.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox43.TabIndex = 98
        Me.ComboBox43.TabStop = False
        Me.ComboBox43.Visible = False
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.Location = New System.Drawing.Point(192, 8)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(384, 21)
        Me.ComboBox9.TabIndex = 0
        Me.Label7.Location = New System.Drawing.Point(48, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 24)
        Me.Label7.TabIndex = 97
        Me.Label7.Text = "Carica Edificio"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ComboBox8.Location = New System.Drawing.Point(152, 112)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox8.TabIndex = 94
        Me.ComboBox8.TabStop = False
        Me.ComboBox8.Visible = False
        Me.ComboBox4.Location = New System.Drawing.Point(152, 80)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox4.TabIndex = 93
        Me.ComboBox4.TabStop = False
        Me.ComboBox4.Visible = False
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Location = New System.Drawing.Point(432, 80)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox2.TabIndex = 92
        Me.ComboBox2.TabStop = False
        Me.ComboBox2.Visible = False
        Me.ComboBox1.Location = New System.Drawing.Point(624, 80)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox1.TabIndex = 91
        Me.ComboBox1.TabStop = False
        Me.ComboBox1.Visible = False
        Me.ComboBox34.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox34.Location = New System.Drawing.Point(192, 112)
        Me.ComboBox34.Name = "ComboBox34"
        Me.ComboBox34.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox34.TabIndex = 3
        Me.TextBox107.Location = New System.Drawing.Point(192, 40)
        Me.TextBox107.MaxLength = 50
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(368, 20)
        Me.TextBox107.TabIndex = 1
        Me.TextBox107.Text = ""
        Me.Label219.Location = New System.Drawing.Point(48, 40)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(120, 24)
        Me.Label219.TabIndex = 57
        Me.Label219.Text = "Nome Edificio"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ComboBox46.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox46.Items.AddRange(New Object() {"", "Centro storico", "Centro città", "Periferia", "Campagna"})
        Me.ComboBox46.Location = New System.Drawing.Point(192, 152)
        Me.ComboBox46.Name = "ComboBox46"
        Me.ComboBox46.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox46.TabIndex = 4
        Me.Panel127.Controls.Add(Me.GroupBox52)
        Me.Panel127.Location = New System.Drawing.Point(40, 56)
        Me.Panel127.Name = "Panel127"
        Me.Panel127.Size = New System.Drawing.Size(688, 24)
        Me.Panel127.TabIndex = 85
        Me.GroupBox52.Location = New System.Drawing.Point(-40, -120)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Size = New System.Drawing.Size(744, 136)
        Me.GroupBox52.TabIndex = 82
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = "GroupBox50"
        Me.Panel126.Controls.Add(Me.GroupBox51)
        Me.Panel126.Location = New System.Drawing.Point(40, 128)
        Me.Panel126.Name = "Panel126"
        Me.Panel126.Size = New System.Drawing.Size(688, 24)
        Me.Panel126.TabIndex = 84
        Me.GroupBox51.Location = New System.Drawing.Point(-40, -120)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Size = New System.Drawing.Size(744, 136)
        Me.GroupBox51.TabIndex = 82
        Me.GroupBox51.TabStop = False
        Me.GroupBox51.Text = "GroupBox50"
        Me.Label281.Location = New System.Drawing.Point(48, 152)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(64, 24)
        Me.Label281.TabIndex = 54
        Me.Label281.Text = "Contesto"
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GroupBox73.Controls.Add(Me.TextBox179)
        Me.GroupBox73.Controls.Add(Me.Label789)
        Me.GroupBox73.Controls.Add(Me.ComboBox39)
        Me.GroupBox73.Controls.Add(Me.Label765)
        Me.GroupBox73.Controls.Add(Me.TextBox166)
        Me.GroupBox73.Controls.Add(Me.Label764)
        Me.GroupBox73.Controls.Add(Me.TextBox161)
        Me.GroupBox73.Controls.Add(Me.TextBox162)
        Me.GroupBox73.Controls.Add(Me.TextBox163)
        Me.GroupBox73.Controls.Add(Me.Label737)
        Me.GroupBox73.Controls.Add(Me.Label742)
        Me.GroupBox73.Controls.Add(Me.Label755)
        Me.GroupBox73.Controls.Add(Me.TextBox115)
        Me.GroupBox73.Controls.Add(Me.TextBox120)
        Me.GroupBox73.Controls.Add(Me.TextBox134)
        Me.GroupBox73.Controls.Add(Me.Label744)
        Me.GroupBox73.Controls.Add(Me.Label745)
        Me.GroupBox73.Controls.Add(Me.Label754)
        Me.GroupBox73.Controls.Add(Me.Label743)
        Me.GroupBox73.Controls.Add(Me.Label734)
        Me.GroupBox73.Controls.Add(Me.TextBox113)
        Me.GroupBox73.Controls.Add(Me.TextBox98)
        Me.GroupBox73.Controls.Add(Me.TextBox48)
        Me.GroupBox73.Controls.Add(Me.Label245)
        Me.GroupBox73.Controls.Add(Me.TextBox492)
        Me.GroupBox73.Controls.Add(Me.TextBox491)
    End Sub

#End Region

End Class

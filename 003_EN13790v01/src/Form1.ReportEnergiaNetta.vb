Imports System.Data.SqlClient
Imports System.Data.Odbc
Imports MySql.Data.MySqlClient
Imports System.Math
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports Microsoft.Office.Interop.Excel
Imports Excel = Microsoft.Office.Interop.Excel
Imports Microsoft.Office.Core

Imports Excel2 = Microsoft.Office.Interop.Excel
Imports System.Drawing.Imaging

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()

        Dim ResMan1 As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))

        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.DimGray
        Me.Label59.Location = New System.Drawing.Point(184, 48)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(32, 24)
        Me.Label59.TabIndex = 56
        Me.Label59.Text = "kWh/m"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.ForeColor = System.Drawing.Color.Blue
        Me.Label68.Location = New System.Drawing.Point(16, 8)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(200, 24)
        Me.Label68.TabIndex = 15
        Me.Label68.Text = "Raffrescamento"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox62
        '
        Me.TextBox62.Enabled = False
        Me.TextBox62.Location = New System.Drawing.Point(120, 208)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(64, 20)
        Me.TextBox62.TabIndex = 9
        Me.TextBox62.TabStop = False
        Me.TextBox62.Text = ""
        Me.TextBox62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox63
        '
        Me.TextBox63.Enabled = False
        Me.TextBox63.Location = New System.Drawing.Point(120, 168)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(64, 20)
        Me.TextBox63.TabIndex = 8
        Me.TextBox63.TabStop = False
        Me.TextBox63.Text = ""
        Me.TextBox63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox64
        '
        Me.TextBox64.Enabled = False
        Me.TextBox64.Location = New System.Drawing.Point(120, 128)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(64, 20)
        Me.TextBox64.TabIndex = 7
        Me.TextBox64.TabStop = False
        Me.TextBox64.Text = ""
        Me.TextBox64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox65
        '
        Me.TextBox65.Enabled = False
        Me.TextBox65.Location = New System.Drawing.Point(120, 88)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(64, 20)
        Me.TextBox65.TabIndex = 6
        Me.TextBox65.TabStop = False
        Me.TextBox65.Text = ""
        Me.TextBox65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox66
        '
        Me.TextBox66.Enabled = False
        Me.TextBox66.Location = New System.Drawing.Point(120, 48)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(64, 20)
        Me.TextBox66.TabIndex = 5
        Me.TextBox66.TabStop = False
        Me.TextBox66.Text = ""
        Me.TextBox66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Blue
        Me.Label63.Location = New System.Drawing.Point(8, 192)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(136, 16)
        Me.Label63.TabIndex = 4
        Me.Label63.Text = "Fabbisogno Frigorifero"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(8, 152)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(136, 16)
        Me.Label64.TabIndex = 3
        Me.Label64.Text = "Carichi Solari"
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(8, 112)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(136, 16)
        Me.Label65.TabIndex = 2
        Me.Label65.Text = "Carichi Interni"
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(8, 72)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(152, 16)
        Me.Label66.TabIndex = 1
        Me.Label66.Text = "Carichi per Ventilazione"
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(8, 32)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(152, 16)
        Me.Label67.TabIndex = 0
        Me.Label67.Text = "Carichi per Trasmissione"
        '
        'Panel28
        '
        Me.Panel28.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel28.AutoScroll = True
        Me.Panel28.BackColor = System.Drawing.SystemColors.Control
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel28.Controls.Add(Me.Label84)
        Me.Panel28.Controls.Add(Me.Label485)
        Me.Panel28.Controls.Add(Me.Label83)
        Me.Panel28.Controls.Add(Me.TextBox72)
        Me.Panel28.Controls.Add(Me.Label85)
        Me.Panel28.Location = New System.Drawing.Point(8, 8)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(232, 248)
        Me.Panel28.TabIndex = 5
        Me.Panel28.Visible = False
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.DimGray
        Me.Label84.Location = New System.Drawing.Point(216, 64)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(8, 8)
        Me.Label84.TabIndex = 57
        Me.Label84.Text = "2"
        '
        'Label485
        '
        Me.Label485.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label485.ForeColor = System.Drawing.Color.DimGray
        Me.Label485.Location = New System.Drawing.Point(184, 64)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(32, 24)
        Me.Label485.TabIndex = 56
        Me.Label485.Text = "kWh/m"
        Me.Label485.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83
        '
        Me.Label83.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label83.Location = New System.Drawing.Point(16, 8)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(200, 24)
        Me.Label83.TabIndex = 15
        Me.Label83.Text = "Altri Carichi Elettrici"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox72
        '
        Me.TextBox72.Enabled = False
        Me.TextBox72.Location = New System.Drawing.Point(120, 64)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(64, 20)
        Me.TextBox72.TabIndex = 9
        Me.TextBox72.TabStop = False
        Me.TextBox72.Text = ""
        Me.TextBox72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label85.Location = New System.Drawing.Point(8, 48)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(136, 16)
        Me.Label85.TabIndex = 4
        Me.Label85.Text = "Fabbisogno Elettrico"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.AutoScroll = True
        Me.Panel6.BackColor = System.Drawing.SystemColors.Control
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.Label472)
        Me.Panel6.Controls.Add(Me.Label473)
        Me.Panel6.Controls.Add(Me.TextBox70)
        Me.Panel6.Controls.Add(Me.Label80)
        Me.Panel6.Controls.Add(Me.Label75)
        Me.Panel6.Location = New System.Drawing.Point(8, 8)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(232, 248)
        Me.Panel6.TabIndex = 4
        Me.Panel6.Visible = False
        '
        'Label472
        '
        Me.Label472.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label472.ForeColor = System.Drawing.Color.DimGray
        Me.Label472.Location = New System.Drawing.Point(216, 64)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(8, 8)
        Me.Label472.TabIndex = 55
        Me.Label472.Text = "2"
        '
        'Label473
        '
        Me.Label473.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label473.ForeColor = System.Drawing.Color.DimGray
        Me.Label473.Location = New System.Drawing.Point(184, 64)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(32, 24)
        Me.Label473.TabIndex = 54
        Me.Label473.Text = "kWh/m"
        Me.Label473.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox70
        '
        Me.TextBox70.Enabled = False
        Me.TextBox70.Location = New System.Drawing.Point(120, 64)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(64, 20)
        Me.TextBox70.TabIndex = 17
        Me.TextBox70.TabStop = False
        Me.TextBox70.Text = ""
        Me.TextBox70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label80.Location = New System.Drawing.Point(8, 48)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(136, 16)
        Me.Label80.TabIndex = 16
        Me.Label80.Text = "Fabbisogno Termico"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label75
        '
        Me.Label75.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label75.Location = New System.Drawing.Point(16, 8)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(200, 24)
        Me.Label75.TabIndex = 15
        Me.Label75.Text = "Acqua Calda Sanitaria"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.AutoScroll = True
        Me.Panel5.BackColor = System.Drawing.SystemColors.Control
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.Label73)
        Me.Panel5.Controls.Add(Me.Label79)
        Me.Panel5.Controls.Add(Me.Label72)
        Me.Panel5.Controls.Add(Me.TextBox68)
        Me.Panel5.Controls.Add(Me.Label74)
        Me.Panel5.Location = New System.Drawing.Point(8, 8)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(232, 248)
        Me.Panel5.TabIndex = 3
        Me.Panel5.Visible = False
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.DimGray
        Me.Label73.Location = New System.Drawing.Point(216, 64)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(8, 8)
        Me.Label73.TabIndex = 57
        Me.Label73.Text = "2"
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.DimGray
        Me.Label79.Location = New System.Drawing.Point(184, 64)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(32, 24)
        Me.Label79.TabIndex = 56
        Me.Label79.Text = "kWh/m"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label72.Location = New System.Drawing.Point(16, 8)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(200, 24)
        Me.Label72.TabIndex = 15
        Me.Label72.Text = "Illuminamento"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox68
        '
        Me.TextBox68.Enabled = False
        Me.TextBox68.Location = New System.Drawing.Point(120, 64)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(64, 20)
        Me.TextBox68.TabIndex = 9
        Me.TextBox68.TabStop = False
        Me.TextBox68.Text = ""
        Me.TextBox68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label74.Location = New System.Drawing.Point(8, 48)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(136, 16)
        Me.Label74.TabIndex = 4
        Me.Label74.Text = "Fabbisogno Elettrico"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.AutoScroll = True
        Me.Panel4.BackColor = System.Drawing.SystemColors.Control
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.Label71)
        Me.Panel4.Controls.Add(Me.Label474)
        Me.Panel4.Controls.Add(Me.Label70)
        Me.Panel4.Controls.Add(Me.TextBox67)
        Me.Panel4.Controls.Add(Me.Label76)
        Me.Panel4.Location = New System.Drawing.Point(8, 8)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(232, 248)
        Me.Panel4.TabIndex = 2
        Me.Panel4.Visible = False
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.DimGray
        Me.Label71.Location = New System.Drawing.Point(216, 64)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(8, 8)
        Me.Label71.TabIndex = 57
        Me.Label71.Text = "2"
        '
        'Label474
        '
        Me.Label474.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label474.ForeColor = System.Drawing.Color.DimGray
        Me.Label474.Location = New System.Drawing.Point(184, 64)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(32, 24)
        Me.Label474.TabIndex = 56
        Me.Label474.Text = "kWh/m"
        Me.Label474.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label70.Location = New System.Drawing.Point(16, 8)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(200, 24)
        Me.Label70.TabIndex = 15
        Me.Label70.Text = "Ventilazione"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox67
        '
        Me.TextBox67.Enabled = False
        Me.TextBox67.Location = New System.Drawing.Point(120, 64)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(64, 20)
        Me.TextBox67.TabIndex = 9
        Me.TextBox67.TabStop = False
        Me.TextBox67.Text = ""
        Me.TextBox67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label76.Location = New System.Drawing.Point(8, 48)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(136, 16)
        Me.Label76.TabIndex = 4
        Me.Label76.Text = "Fabbisogno Elettrico"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Panel12
        '
        Me.Panel12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel12.BackColor = System.Drawing.SystemColors.Control
        Me.Panel12.Controls.Add(Me.Label2)
        Me.Panel12.Controls.Add(Me.PictureBox94)
        Me.Panel12.Controls.Add(Me.PictureBox95)
        Me.Panel12.Controls.Add(Me.Panel7)
        Me.Panel12.Controls.Add(Me.Panel2)
        Me.Panel12.Controls.Add(Me.Label599)
        Me.Panel12.Controls.Add(Me.Panel9)
        Me.Panel12.Controls.Add(Me.Panel11)
        Me.Panel12.Controls.Add(Me.Panel34)
        Me.Panel12.Controls.Add(Me.Panel41)
        Me.Panel12.Controls.Add(Me.Panel83)
        Me.Panel12.Location = New System.Drawing.Point(0, 64)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1008, 629)
        Me.Panel12.TabIndex = 1
        Me.Panel12.TabStop = True
        Me.Panel12.Visible = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label2.Location = New System.Drawing.Point(80, 576)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(304, 50)
        Me.Label2.TabIndex = 1003
        Me.Label2.Text = "             REGIONE NORNEZA Certificazione ENergetica  degli EDifici"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox94
        '
        Me.PictureBox94.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox94.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox94.Image = CType(ResMan1.GetObject("PictureBox94.Image"), System.Drawing.Image)
        Me.PictureBox94.Location = New System.Drawing.Point(0, 576)
        Me.PictureBox94.Name = "PictureBox94"
        Me.PictureBox94.Size = New System.Drawing.Size(80, 26)
        Me.PictureBox94.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox94.TabIndex = 1001
        Me.PictureBox94.TabStop = False
        '
        'PictureBox95
        '
        Me.PictureBox95.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox95.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox95.Image = CType(ResMan1.GetObject("PictureBox95.Image"), System.Drawing.Image)
        Me.PictureBox95.Location = New System.Drawing.Point(0, 602)
        Me.PictureBox95.Name = "PictureBox95"
        Me.PictureBox95.Size = New System.Drawing.Size(80, 24)
        Me.PictureBox95.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox95.TabIndex = 1002
        Me.PictureBox95.TabStop = False
        '
        'Label599
        '
        Me.Label599.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label599.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label599.Location = New System.Drawing.Point(768, 344)
        Me.Label599.Name = "Label599"
        Me.Label599.Size = New System.Drawing.Size(144, 40)
        Me.Label599.TabIndex = 1000
        Me.Label599.Text = "Report Fabbisogno di Energia Netta:"
        Me.Label599.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label599.Visible = False
        '
        'Panel34
        '
        Me.Panel34.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel34.BackColor = System.Drawing.Color.DarkGray
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel34.Controls.Add(Me.Button1)
        Me.Panel34.Controls.Add(Me.Label114)
        Me.Panel34.Location = New System.Drawing.Point(384, 576)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(368, 48)
        Me.Panel34.TabIndex = 8
        Me.Panel34.TabStop = True
        '
        'Label114
        '
        Me.Label114.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label114.BackColor = System.Drawing.Color.DarkGray
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label114.Location = New System.Drawing.Point(64, 8)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(240, 32)
        Me.Label114.TabIndex = 31
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel41
        '
        Me.Panel41.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel41.Controls.Add(Me.Button174)
        Me.Panel41.Location = New System.Drawing.Point(760, 336)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(240, 56)
        Me.Panel41.TabIndex = 7
        Me.Panel41.TabStop = True
        '
        'Button174
        '
        Me.Button174.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button174.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button174.Image = CType(ResMan1.GetObject("Button174.Image"), System.Drawing.Image)
        Me.Button174.Location = New System.Drawing.Point(184, 12)
        Me.Button174.Name = "Button174"
        Me.Button174.Size = New System.Drawing.Size(32, 32)
        Me.Button174.TabIndex = 128
        Me.Button174.Visible = False
        '
        'Panel83
        '
        Me.Panel83.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel83.BackColor = System.Drawing.SystemColors.Control
        Me.Panel83.Controls.Add(Me.Button10)
        Me.Panel83.Controls.Add(Me.PictureBox10)
        Me.Panel83.Controls.Add(Me.Button9)
        Me.Panel83.Controls.Add(Me.Label37)
        Me.Panel83.Controls.Add(Me.TextBox50)
        Me.Panel83.Controls.Add(Me.TextBox465)
        Me.Panel83.Controls.Add(Me.TextBox462)
        Me.Panel83.Controls.Add(Me.TextBox49)
        Me.Panel83.Controls.Add(Me.TextBox46)
        Me.Panel83.Controls.Add(Me.TextBox24)
        Me.Panel83.Location = New System.Drawing.Point(760, 392)
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Size = New System.Drawing.Size(240, 232)
        Me.Panel83.TabIndex = 21
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button10.BackColor = System.Drawing.Color.Silver
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button10.Location = New System.Drawing.Point(224, 0)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(16, 16)
        Me.Button10.TabIndex = 68
        Me.Button10.TabStop = False
        Me.Button10.Text = "<"
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Silver
        Me.PictureBox10.Image = CType(ResMan1.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(8, 0)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox10.TabIndex = 2
        Me.PictureBox10.TabStop = False
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.BackColor = System.Drawing.Color.Silver
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button9.Location = New System.Drawing.Point(224, 0)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(16, 16)
        Me.Button9.TabIndex = 1
        Me.Button9.Text = ">"
        '
        'Label37
        '
        Me.Label37.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label37.BackColor = System.Drawing.Color.Silver
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label37.Location = New System.Drawing.Point(0, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(240, 16)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "          Suggerimenti"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TextBox50
        '
        Me.TextBox50.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox50.BackColor = System.Drawing.Color.FloralWhite
        Me.TextBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.ForeColor = System.Drawing.SystemColors.InactiveBorder
        Me.TextBox50.Location = New System.Drawing.Point(8, 24)
        Me.TextBox50.Multiline = True
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.ReadOnly = True
        Me.TextBox50.Size = New System.Drawing.Size(224, 200)
        Me.TextBox50.TabIndex = 84
        Me.TextBox50.TabStop = False
        Me.TextBox50.Text = "In alto a destra viene visualizzato il risultato del calcolo del fabbisogno di ene" & _
            "rgia netta relativo a: Riscaldamento, Raffrescamento e Acqua Calda Sanitaria. Per" & _
            " il Fabbisogno di energia termica e raffrescamento, il risultato è scorporato sec" & _
            "ondo i principali termini determinanti il bilancio energetico dell'edificio. Prem" & _
            "endo il tasto ""Report Fabbisogno termico"" è possibile ottenere il riepilogo dei pa" & _
            "rametri più interessanti utili al calcolo globale ed esportarlo in formato "".csv""."
        Me.TextBox50.Visible = False
        '
        'TextBox465
        '
        Me.TextBox465.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox465.BackColor = System.Drawing.Color.FloralWhite
        Me.TextBox465.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox465.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox465.Location = New System.Drawing.Point(8, 24)
        Me.TextBox465.Multiline = True
        Me.TextBox465.Name = "TextBox465"
        Me.TextBox465.ReadOnly = True
        Me.TextBox465.Size = New System.Drawing.Size(224, 200)
        Me.TextBox465.TabIndex = 86
        Me.TextBox465.TabStop = False
        Me.TextBox465.Text = "È possibile aggiungere/modificare o eliminare i componenti premendo i pulsanti cor" & _
            "rispondenti. In tabella sono riportati i componenti, con le caratteristiche fisic" & _
            "he associate, inseriti per l’involucro trasparente ai fini del calcolo delle disp" & _
            "ersioni per trasmissione e degli apporti solari. Inoltre  è possibile definire la" & _
            " presenza di una serra solare determinando i componenti opachi e trasparenti che " & _
            "definiscono lo spazio soleggiato sia verso l’ambiente riscaldato che verso l’este" & _
            "rno. ATTENZIONE! Tali componenti devono essere inseriti solo nella finestra Serra" & _
            " solare e NON devono essere inseriti nell'involucro opaco e trasparente."
        Me.TextBox465.Visible = False
        '
        'TextBox462
        '
        Me.TextBox462.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox462.BackColor = System.Drawing.Color.FloralWhite
        Me.TextBox462.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox462.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox462.Location = New System.Drawing.Point(8, 24)
        Me.TextBox462.Multiline = True
        Me.TextBox462.Name = "TextBox462"
        Me.TextBox462.ReadOnly = True
        Me.TextBox462.Size = New System.Drawing.Size(224, 200)
        Me.TextBox462.TabIndex = 85
        Me.TextBox462.TabStop = False
        Me.TextBox462.Text = "È possibile aggiungere/modificare o eliminare i componenti premendo i pulsanti cor" & _
            "rispondenti. Aggiungendo o modificando un componente vengono richieste, nell’appo" & _
            "sita finestra, le caratteristiche geometriche e fisiche dell’elemento. Se si trat" & _
            "ta di edificio esistente vengono suggerite le trasmittanze termiche delle stratig" & _
            "rafie selezionate. In tabella sono riportati i componenti, con le caratteristiche" & _
            " fisiche associate, inseriti per l’involucro opaco ai fini del calcolo delle disp" & _
            "ersioni per trasmissione e degli apporti solari."
        Me.TextBox462.Visible = False
        '
        'TextBox49
        '
        Me.TextBox49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox49.BackColor = System.Drawing.Color.FloralWhite
        Me.TextBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox49.Location = New System.Drawing.Point(8, 24)
        Me.TextBox49.Multiline = True
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.ReadOnly = True
        Me.TextBox49.Size = New System.Drawing.Size(224, 200)
        Me.TextBox49.TabIndex = 83
        Me.TextBox49.TabStop = False
        Me.TextBox49.Text = "A seconda del tipo di destinazione d’uso viene definito un valore di default di ri" & _
            "cambi orari (ventilazione naturale o meccanica), un affollamento e un fabbisogno " & _
            "specifico di ACS. È comunque possibile personalizzarne i valori."
        Me.TextBox49.Visible = False
        '
        'TextBox46
        '
        Me.TextBox46.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox46.BackColor = System.Drawing.Color.FloralWhite
        Me.TextBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox46.Location = New System.Drawing.Point(8, 24)
        Me.TextBox46.Multiline = True
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.ReadOnly = True
        Me.TextBox46.Size = New System.Drawing.Size(224, 200)
        Me.TextBox46.TabIndex = 82
        Me.TextBox46.TabStop = False
        Me.TextBox46.Text = "Le classi di età consentono di ottenere, per edifici esistenti antecedenti al 2007" & _
            ", suggerimenti sui pacchetti tecnologici, relativi all’involucro opaco, più diffu" & _
            "si nel periodo storico considerato; selezionando le ristrutturazioni più importan" & _
            "ti, che hanno consentito di migliorare la qualità energetica dell’edificio in que" & _
            "stione, e il tipo di struttura si definiscono soluzioni costruttive più specifich" & _
            "e."
        Me.TextBox46.Visible = False
        '
        'TextBox24
        '
        Me.TextBox24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox24.BackColor = System.Drawing.Color.FloralWhite
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox24.Location = New System.Drawing.Point(8, 24)
        Me.TextBox24.Multiline = True
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(224, 200)
        Me.TextBox24.TabIndex = 69
        Me.TextBox24.TabStop = False
        Me.TextBox24.Text = "Selezionare, dal menù a tendina ""Carica edificio"", ""(Nuovo edificio)"" oppure un edif" & _
            "icio già creato. Ogni qualvolta si premono i pulsanti ""Avanti"" o ""Calcola"", presen" & _
            "ti in ogni finestra, lungo il percorso di certificazione, vengono salvati e modif" & _
            "icati, qualora esistenti, i dati immessi per l’edificio creato o selezionato."
        '
        'TextBox183
        '
        Me.TextBox183.BackColor = System.Drawing.Color.Linen
        Me.TextBox183.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox183.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox183.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBox183.Location = New System.Drawing.Point(800, 48)
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox183.Size = New System.Drawing.Size(88, 13)
        Me.TextBox183.TabIndex = 1004
        Me.TextBox183.TabStop = False
        Me.TextBox183.Text = ""
        '
        'Panel13
        '
        Me.Panel13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel13.Controls.Add(Me.Panel146)
        Me.Panel13.Controls.Add(Me.Label1)
        Me.Panel13.Controls.Add(Me.PictureBox82)
        Me.Panel13.Controls.Add(Me.PictureBox107)
        Me.Panel13.Controls.Add(Me.TabControl4)
        Me.Panel13.Controls.Add(Me.Panel30)
        Me.Panel13.Controls.Add(Me.Panel31)
        Me.Panel13.Controls.Add(Me.Panel26)
        Me.Panel13.Controls.Add(Me.Panel17)
        Me.Panel13.Controls.Add(Me.Panel132)
        Me.Panel13.Controls.Add(Me.Panel22)
        Me.Panel13.Location = New System.Drawing.Point(0, 64)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1008, 632)
        Me.Panel13.TabIndex = 2
        Me.Panel13.TabStop = True
        Me.Panel13.Visible = False
        '
        'Panel146
        '
        Me.Panel146.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel146.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel146.Controls.Add(Me.Label809)
        Me.Panel146.Controls.Add(Me.Button188)
        Me.Panel146.Location = New System.Drawing.Point(760, 328)
        Me.Panel146.Name = "Panel146"
        Me.Panel146.Size = New System.Drawing.Size(240, 56)
        Me.Panel146.TabIndex = 34
        Me.Panel146.TabStop = True
        '
        'Label809
        '
        Me.Label809.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label809.ForeColor = System.Drawing.Color.Brown
        Me.Label809.Location = New System.Drawing.Point(8, 8)
        Me.Label809.Name = "Label809"
        Me.Label809.Size = New System.Drawing.Size(160, 24)
        Me.Label809.TabIndex = 129
        Me.Label809.Text = "Report Energia Primaria:"
        Me.Label809.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button188
        '
        Me.Button188.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button188.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button188.Image = CType(ResMan1.GetObject("Button188.Image"), System.Drawing.Image)
        Me.Button188.Location = New System.Drawing.Point(184, 12)
        Me.Button188.Name = "Button188"
        Me.Button188.Size = New System.Drawing.Size(32, 32)
        Me.Button188.TabIndex = 128
        Me.Button188.Visible = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label1.Location = New System.Drawing.Point(80, 576)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(304, 50)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "             REGIONE NORNEZA Certificazione ENergetica  degli EDifici"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox82
        '
        Me.PictureBox82.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox82.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox82.Image = CType(ResMan1.GetObject("PictureBox82.Image"), System.Drawing.Image)
        Me.PictureBox82.Location = New System.Drawing.Point(0, 576)
        Me.PictureBox82.Name = "PictureBox82"
        Me.PictureBox82.Size = New System.Drawing.Size(80, 26)
        Me.PictureBox82.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox82.TabIndex = 31
        Me.PictureBox82.TabStop = False
        '
        'PictureBox107
        '
        Me.PictureBox107.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox107.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox107.Image = CType(ResMan1.GetObject("PictureBox107.Image"), System.Drawing.Image)
        Me.PictureBox107.Location = New System.Drawing.Point(0, 602)
        Me.PictureBox107.Name = "PictureBox107"
        Me.PictureBox107.Size = New System.Drawing.Size(80, 24)
        Me.PictureBox107.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox107.TabIndex = 32
        Me.PictureBox107.TabStop = False
    End Sub

#End Region


End Class

Imports excel = Microsoft.Office.Interop.Excel           ' add .net (Microsoft Excel 14.0 Object Library) reference
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.String
Imports System.Object
Imports System.Math
Imports System.Double
Imports System.Array
Imports System.Runtime.InteropServices
Imports System.Security.Permissions
Imports stdole
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart20()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.TabControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl4.Controls.Add(Me.TabPage10)
        Me.TabControl4.Controls.Add(Me.TabPage11)
        Me.TabControl4.Location = New System.Drawing.Point(760, 216)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(240, 104)
        Me.TabControl4.TabIndex = 3
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.TextBox394)
        Me.TabPage10.Controls.Add(Me.TextBox32)
        Me.TabPage10.Controls.Add(Me.Label514)
        Me.TabPage10.Controls.Add(Me.TextBox28)
        Me.TabPage10.Controls.Add(Me.TextBox27)
        Me.TabPage10.Controls.Add(Me.TextBox33)
        Me.TabPage10.Controls.Add(Me.Label94)
        Me.TabPage10.Controls.Add(Me.Label43)
        Me.TabPage10.Controls.Add(Me.Label101)
        Me.TabPage10.Controls.Add(Me.Label89)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(232, 78)
        Me.TabPage10.TabIndex = 0
        Me.TabPage10.Text = "Impianto di  Riscaldamento"
        '
        'TextBox394
        '
        Me.TextBox394.Enabled = False
        Me.TextBox394.Location = New System.Drawing.Point(160, 16)
        Me.TextBox394.Name = "TextBox394"
        Me.TextBox394.Size = New System.Drawing.Size(56, 20)
        Me.TextBox394.TabIndex = 7
        Me.TextBox394.TabStop = False
        Me.TextBox394.Text = ""
        Me.TextBox394.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox32
        '
        Me.TextBox32.Enabled = False
        Me.TextBox32.Location = New System.Drawing.Point(160, 112)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(56, 20)
        Me.TextBox32.TabIndex = 5
        Me.TextBox32.TabStop = False
        Me.TextBox32.Text = ""
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox32.Visible = False
        '
        'Label514
        '
        Me.Label514.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label514.Location = New System.Drawing.Point(16, 16)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(160, 24)
        Me.Label514.TabIndex = 6
        Me.Label514.Text = "Rendimento globale"
        Me.Label514.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox28
        '
        Me.TextBox28.Enabled = False
        Me.TextBox28.Location = New System.Drawing.Point(160, 88)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(56, 20)
        Me.TextBox28.TabIndex = 4
        Me.TextBox28.TabStop = False
        Me.TextBox28.Text = ""
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox28.Visible = False
        '
        'TextBox27
        '
        Me.TextBox27.Enabled = False
        Me.TextBox27.Location = New System.Drawing.Point(160, 64)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(56, 20)
        Me.TextBox27.TabIndex = 3
        Me.TextBox27.TabStop = False
        Me.TextBox27.Text = ""
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox27.Visible = False
        '
        'TextBox33
        '
        Me.TextBox33.Enabled = False
        Me.TextBox33.Location = New System.Drawing.Point(160, 40)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(56, 20)
        Me.TextBox33.TabIndex = 5
        Me.TextBox33.TabStop = False
        Me.TextBox33.Text = ""
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox33.Visible = False
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(16, 112)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(160, 24)
        Me.Label94.TabIndex = 2
        Me.Label94.Text = "Rendimento di emissione"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label94.Visible = False
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(16, 64)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(160, 24)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "Rendimento di distribuzione"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label43.Visible = False
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(16, 40)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(160, 24)
        Me.Label101.TabIndex = 4
        Me.Label101.Text = "Rendimento di produzione"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label101.Visible = False
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(16, 88)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(160, 24)
        Me.Label89.TabIndex = 1
        Me.Label89.Text = "Rendimento di regolazione"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label89.Visible = False
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.TextBox435)
        Me.TabPage11.Controls.Add(Me.Label600)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(232, 78)
        Me.TabPage11.TabIndex = 1
        Me.TabPage11.Text = "Impianto di ACS"
        '
        'TextBox435
        '
        Me.TextBox435.Enabled = False
        Me.TextBox435.Location = New System.Drawing.Point(160, 24)
        Me.TextBox435.Name = "TextBox435"
        Me.TextBox435.Size = New System.Drawing.Size(56, 20)
        Me.TextBox435.TabIndex = 7
        Me.TextBox435.TabStop = False
        Me.TextBox435.Text = ""
        Me.TextBox435.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label600
        '
        Me.Label600.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label600.Location = New System.Drawing.Point(16, 16)
        Me.Label600.Name = "Label600"
        Me.Label600.Size = New System.Drawing.Size(160, 24)
        Me.Label600.TabIndex = 6
        Me.Label600.Text = "Rendimento globale"
        Me.Label600.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel30
        '
        Me.Panel30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel30.BackColor = System.Drawing.Color.DarkGray
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel30.Controls.Add(Me.Button157)
        Me.Panel30.Controls.Add(Me.Button39)
        Me.Panel30.Controls.Add(Me.Button42)
        Me.Panel30.Location = New System.Drawing.Point(752, 0)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(256, 48)
        Me.Panel30.TabIndex = 4
        Me.Panel30.TabStop = True
        '
        'Button157
        '
        Me.Button157.BackColor = System.Drawing.SystemColors.Control
        Me.Button157.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button157.Enabled = False
        Me.Button157.Image = CType(resources.GetObject("Button157.Image"), System.Drawing.Image)
        Me.Button157.Location = New System.Drawing.Point(88, 8)
        Me.Button157.Name = "Button157"
        Me.Button157.Size = New System.Drawing.Size(40, 32)
        Me.Button157.TabIndex = 168
        Me.ToolTip1.SetToolTip(Me.Button157, "Griglia Energetica")
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.SystemColors.Control
        Me.Button39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button39.Enabled = False
        Me.Button39.Image = CType(resources.GetObject("Button39.Image"), System.Drawing.Image)
        Me.Button39.Location = New System.Drawing.Point(8, 8)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(40, 32)
        Me.Button39.TabIndex = 166
        Me.ToolTip1.SetToolTip(Me.Button39, "Impianto di Riscaldamento")
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.SystemColors.Control
        Me.Button42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button42.Enabled = False
        Me.Button42.Image = CType(resources.GetObject("Button42.Image"), System.Drawing.Image)
        Me.Button42.Location = New System.Drawing.Point(48, 8)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(40, 32)
        Me.Button42.TabIndex = 167
        Me.ToolTip1.SetToolTip(Me.Button42, "Impianto di Acqua Calda Sanitaria")
        '
        'Panel31
        '
        Me.Panel31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel31.AutoScroll = True
        Me.Panel31.BackColor = System.Drawing.Color.DarkGray
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel31.Controls.Add(Me.Panel130)
        Me.Panel31.Controls.Add(Me.Panel35)
        Me.Panel31.Controls.Add(Me.Panel32)
        Me.Panel31.Location = New System.Drawing.Point(752, 56)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(256, 152)
        Me.Panel31.TabIndex = 13
        '
        'Panel130
        '
        Me.Panel130.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel130.AutoScroll = True
        Me.Panel130.BackColor = System.Drawing.SystemColors.Control
        Me.Panel130.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel130.Controls.Add(Me.Label759)
        Me.Panel130.Controls.Add(Me.Label758)
        Me.Panel130.Controls.Add(Me.Label756)
        Me.Panel130.Controls.Add(Me.Label757)
        Me.Panel130.Controls.Add(Me.TextBox164)
        Me.Panel130.Controls.Add(Me.Label500)
        Me.Panel130.Controls.Add(Me.Label512)
        Me.Panel130.Controls.Add(Me.Label499)
        Me.Panel130.Controls.Add(Me.TextBox393)
        Me.Panel130.Controls.Add(Me.Label501)
        Me.Panel130.Location = New System.Drawing.Point(8, 8)
        Me.Panel130.Name = "Panel130"
        Me.Panel130.Size = New System.Drawing.Size(232, 128)
        Me.Panel130.TabIndex = 5
        Me.Panel130.Visible = False
        '
        'Label759
        '
        Me.Label759.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label759.ForeColor = System.Drawing.Color.DimGray
        Me.Label759.Location = New System.Drawing.Point(48, 88)
        Me.Label759.Name = "Label759"
        Me.Label759.Size = New System.Drawing.Size(56, 24)
        Me.Label759.TabIndex = 67
        Me.Label759.Text = "Rinnovabile"
        Me.Label759.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label758
        '
        Me.Label758.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label758.ForeColor = System.Drawing.Color.DimGray
        Me.Label758.Location = New System.Drawing.Point(48, 64)
        Me.Label758.Name = "Label758"
        Me.Label758.Size = New System.Drawing.Size(56, 24)
        Me.Label758.TabIndex = 66
        Me.Label758.Text = "Tradizionale"
        Me.Label758.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label756
        '
        Me.Label756.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label756.ForeColor = System.Drawing.Color.DimGray
        Me.Label756.Location = New System.Drawing.Point(216, 88)
        Me.Label756.Name = "Label756"
        Me.Label756.Size = New System.Drawing.Size(8, 8)
        Me.Label756.TabIndex = 65
        Me.Label756.Text = "2"
        '
        'Label757
        '
        Me.Label757.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label757.ForeColor = System.Drawing.Color.DimGray
        Me.Label757.Location = New System.Drawing.Point(184, 88)
        Me.Label757.Name = "Label757"
        Me.Label757.Size = New System.Drawing.Size(32, 24)
        Me.Label757.TabIndex = 64
        Me.Label757.Text = "kWh/m"
        Me.Label757.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox164
        '
        Me.TextBox164.Enabled = False
        Me.TextBox164.Location = New System.Drawing.Point(112, 88)
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New System.Drawing.Size(64, 20)
        Me.TextBox164.TabIndex = 63
        Me.TextBox164.TabStop = False
        Me.TextBox164.Text = ""
        Me.TextBox164.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label500
        '
        Me.Label500.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label500.ForeColor = System.Drawing.Color.DimGray
        Me.Label500.Location = New System.Drawing.Point(216, 64)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(8, 8)
        Me.Label500.TabIndex = 62
        Me.Label500.Text = "2"
        '
        'Label512
        '
        Me.Label512.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label512.ForeColor = System.Drawing.Color.DimGray
        Me.Label512.Location = New System.Drawing.Point(184, 64)
        Me.Label512.Name = "Label512"
        Me.Label512.Size = New System.Drawing.Size(32, 24)
        Me.Label512.TabIndex = 61
        Me.Label512.Text = "kWh/m"
        Me.Label512.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label499
        '
        Me.Label499.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label499.Location = New System.Drawing.Point(16, 8)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(200, 24)
        Me.Label499.TabIndex = 15
        Me.Label499.Text = "Energia Elettrica"
        Me.Label499.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox393
        '
        Me.TextBox393.Enabled = False
        Me.TextBox393.Location = New System.Drawing.Point(112, 64)
        Me.TextBox393.Name = "TextBox393"
        Me.TextBox393.Size = New System.Drawing.Size(64, 20)
        Me.TextBox393.TabIndex = 9
        Me.TextBox393.TabStop = False
        Me.TextBox393.Text = ""
        Me.TextBox393.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label501
        '
        Me.Label501.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label501.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label501.Location = New System.Drawing.Point(8, 40)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(160, 16)
        Me.Label501.TabIndex = 4
        Me.Label501.Text = "Energia Elettrica Primaria"
        Me.Label501.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Panel35
        '
        Me.Panel35.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel35.AutoScroll = True
        Me.Panel35.BackColor = System.Drawing.SystemColors.Control
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel35.Controls.Add(Me.Label760)
        Me.Panel35.Controls.Add(Me.Label761)
        Me.Panel35.Controls.Add(Me.Label762)
        Me.Panel35.Controls.Add(Me.Label763)
        Me.Panel35.Controls.Add(Me.TextBox165)
        Me.Panel35.Controls.Add(Me.Label123)
        Me.Panel35.Controls.Add(Me.Label513)
        Me.Panel35.Controls.Add(Me.TextBox47)
        Me.Panel35.Controls.Add(Me.Label124)
        Me.Panel35.Controls.Add(Me.Label125)
        Me.Panel35.Location = New System.Drawing.Point(8, 8)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(232, 128)
        Me.Panel35.TabIndex = 4
        Me.Panel35.Visible = False
        '
        'Label760
        '
        Me.Label760.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label760.ForeColor = System.Drawing.Color.DimGray
        Me.Label760.Location = New System.Drawing.Point(48, 88)
        Me.Label760.Name = "Label760"
        Me.Label760.Size = New System.Drawing.Size(56, 24)
        Me.Label760.TabIndex = 72
        Me.Label760.Text = "Rinnovabile"
        Me.Label760.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label761
        '
        Me.Label761.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label761.ForeColor = System.Drawing.Color.DimGray
        Me.Label761.Location = New System.Drawing.Point(48, 64)
        Me.Label761.Name = "Label761"
        Me.Label761.Size = New System.Drawing.Size(56, 24)
        Me.Label761.TabIndex = 71
        Me.Label761.Text = "Tradizionale"
        Me.Label761.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label762
        '
        Me.Label762.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label762.ForeColor = System.Drawing.Color.DimGray
        Me.Label762.Location = New System.Drawing.Point(216, 88)
        Me.Label762.Name = "Label762"
        Me.Label762.Size = New System.Drawing.Size(8, 8)
        Me.Label762.TabIndex = 70
        Me.Label762.Text = "2"
        '
        'Label763
        '
        Me.Label763.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label763.ForeColor = System.Drawing.Color.DimGray
        Me.Label763.Location = New System.Drawing.Point(184, 88)
        Me.Label763.Name = "Label763"
        Me.Label763.Size = New System.Drawing.Size(32, 24)
        Me.Label763.TabIndex = 69
        Me.Label763.Text = "kWh/m"
        Me.Label763.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox165
        '
        Me.TextBox165.Enabled = False
        Me.TextBox165.Location = New System.Drawing.Point(112, 88)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New System.Drawing.Size(64, 20)
        Me.TextBox165.TabIndex = 68
        Me.TextBox165.TabStop = False
        Me.TextBox165.Text = ""
        Me.TextBox165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label123
        '
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.DimGray
        Me.Label123.Location = New System.Drawing.Point(216, 64)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(8, 8)
        Me.Label123.TabIndex = 62
        Me.Label123.Text = "2"
        '
        'Label513
        '
        Me.Label513.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label513.ForeColor = System.Drawing.Color.DimGray
        Me.Label513.Location = New System.Drawing.Point(184, 64)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(32, 24)
        Me.Label513.TabIndex = 61
        Me.Label513.Text = "kWh/m"
        Me.Label513.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox47
        '
        Me.TextBox47.Enabled = False
        Me.TextBox47.Location = New System.Drawing.Point(112, 64)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(64, 20)
        Me.TextBox47.TabIndex = 17
        Me.TextBox47.TabStop = False
        Me.TextBox47.Text = ""
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label124
        '
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label124.Location = New System.Drawing.Point(8, 40)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(160, 16)
        Me.Label124.TabIndex = 16
        Me.Label124.Text = "Energia Termica Primaria"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label125
        '
        Me.Label125.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label125.Location = New System.Drawing.Point(16, 8)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(200, 24)
        Me.Label125.TabIndex = 15
        Me.Label125.Text = "Impianto di Acqua Calda Sanitaria"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel32
        '
        Me.Panel32.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel32.AutoScroll = True
        Me.Panel32.BackColor = System.Drawing.SystemColors.Control
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel32.Controls.Add(Me.Label88)
        Me.Panel32.Controls.Add(Me.Label511)
        Me.Panel32.Controls.Add(Me.Label46)
        Me.Panel32.Controls.Add(Me.TextBox2)
        Me.Panel32.Controls.Add(Me.Label103)
        Me.Panel32.Location = New System.Drawing.Point(8, 8)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(232, 128)
        Me.Panel32.TabIndex = 0
        Me.Panel32.Visible = False
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.DimGray
        Me.Label88.Location = New System.Drawing.Point(216, 64)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(8, 8)
        Me.Label88.TabIndex = 60
        Me.Label88.Text = "2"
        '
        'Label511
        '
        Me.Label511.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label511.ForeColor = System.Drawing.Color.DimGray
        Me.Label511.Location = New System.Drawing.Point(184, 64)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(32, 24)
        Me.Label511.TabIndex = 59
        Me.Label511.Text = "kWh/m"
        Me.Label511.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.ForeColor = System.Drawing.Color.Red
        Me.Label46.Location = New System.Drawing.Point(16, 8)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(200, 24)
        Me.Label46.TabIndex = 15
        Me.Label46.Text = "Impianto di Riscaldamento"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(112, 64)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(64, 20)
        Me.TextBox2.TabIndex = 9
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = ""
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Red
        Me.Label103.Location = New System.Drawing.Point(8, 40)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(152, 16)
        Me.Label103.TabIndex = 4
        Me.Label103.Text = "Energia Termica Primaria"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Panel26
        '
        Me.Panel26.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel26.BackColor = System.Drawing.Color.DarkGray
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel26.Controls.Add(Me.Panel134)
        Me.Panel26.Controls.Add(Me.Panel55)
        Me.Panel26.Controls.Add(Me.Panel29)
        Me.Panel26.Location = New System.Drawing.Point(0, 56)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(752, 520)
        Me.Panel26.TabIndex = 0
        Me.Panel26.TabStop = True
        '
        'Panel134
        '
        Me.Panel134.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel134.AutoScroll = True
        Me.Panel134.BackColor = System.Drawing.SystemColors.Control
        Me.Panel134.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel134.Controls.Add(Me.GroupBox58)
        Me.Panel134.Controls.Add(Me.GroupBox57)
        Me.Panel134.Controls.Add(Me.Button167)
        Me.Panel134.Controls.Add(Me.Label576)
        Me.Panel134.Controls.Add(Me.Button168)
        Me.Panel134.Controls.Add(Me.Panel140)
        Me.Panel134.Location = New System.Drawing.Point(8, 8)
        Me.Panel134.Name = "Panel134"
        Me.Panel134.Size = New System.Drawing.Size(728, 496)
        Me.Panel134.TabIndex = 2
        Me.Panel134.TabStop = True
        Me.Panel134.Visible = False
        '
        'GroupBox58
        '
        Me.GroupBox58.Controls.Add(Me.RadioButton23)
        Me.GroupBox58.Controls.Add(Me.CheckBox53)
        Me.GroupBox58.Location = New System.Drawing.Point(32, 48)
        Me.GroupBox58.Name = "GroupBox58"
        Me.GroupBox58.Size = New System.Drawing.Size(296, 200)
        Me.GroupBox58.TabIndex = 0
        Me.GroupBox58.TabStop = False
        Me.GroupBox58.Text = "Energia Elettrica"
        '
        'RadioButton23
        '
        Me.RadioButton23.Checked = True
        Me.RadioButton23.Location = New System.Drawing.Point(32, 32)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.TabIndex = 0
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.Text = "Rete elettrica"
        '
        'CheckBox53
        '
        Me.CheckBox53.Location = New System.Drawing.Point(184, 32)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(88, 24)
        Me.CheckBox53.TabIndex = 1
        Me.CheckBox53.Text = "Fotovoltaico"
        '
        'GroupBox57
        '
        Me.GroupBox57.Controls.Add(Me.Label773)
        Me.GroupBox57.Controls.Add(Me.Label774)
        Me.GroupBox57.Controls.Add(Me.Button183)
        Me.GroupBox57.Controls.Add(Me.Label775)
        Me.GroupBox57.Controls.Add(Me.TextBox169)
        Me.GroupBox57.Controls.Add(Me.TextBox56)
        Me.GroupBox57.Controls.Add(Me.Label294)
        Me.GroupBox57.Controls.Add(Me.Label642)
        Me.GroupBox57.Controls.Add(Me.ComboBox36)
        Me.GroupBox57.Controls.Add(Me.Label611)
        Me.GroupBox57.Controls.Add(Me.Label612)
        Me.GroupBox57.Controls.Add(Me.TextBox441)
        Me.GroupBox57.Controls.Add(Me.Label613)
        Me.GroupBox57.Controls.Add(Me.ComboBox35)
        Me.GroupBox57.Controls.Add(Me.Label615)
        Me.GroupBox57.Location = New System.Drawing.Point(336, 48)
        Me.GroupBox57.Name = "GroupBox57"
        Me.GroupBox57.Size = New System.Drawing.Size(376, 200)
        Me.GroupBox57.TabIndex = 1
        Me.GroupBox57.TabStop = False
        Me.GroupBox57.Text = "Fotovoltaico"
        Me.GroupBox57.Visible = False
        '
        'Label773
        '
        Me.Label773.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label773.ForeColor = System.Drawing.Color.DimGray
        Me.Label773.Location = New System.Drawing.Point(272, 160)
        Me.Label773.Name = "Label773"
        Me.Label773.Size = New System.Drawing.Size(8, 8)
        Me.Label773.TabIndex = 170
        Me.Label773.Text = "2"
        Me.Label773.Visible = False
        '
        'Label774
        '
        Me.Label774.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label774.ForeColor = System.Drawing.Color.DimGray
        Me.Label774.Location = New System.Drawing.Point(240, 160)
        Me.Label774.Name = "Label774"
        Me.Label774.Size = New System.Drawing.Size(32, 24)
        Me.Label774.TabIndex = 169
        Me.Label774.Text = "kWh/m"
        Me.Label774.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label774.Visible = False
        '
        'Button183
        '
        Me.Button183.Image = CType(resources.GetObject("Button183.Image"), System.Drawing.Image)
        Me.Button183.Location = New System.Drawing.Point(288, 160)
        Me.Button183.Name = "Button183"
        Me.Button183.Size = New System.Drawing.Size(32, 20)
        Me.Button183.TabIndex = 166
        Me.ToolTip1.SetToolTip(Me.Button183, "Calcola Energia Elettrica prodotta")
        Me.Button183.Visible = False
        '
        'Label775
        '
        Me.Label775.Location = New System.Drawing.Point(16, 160)
        Me.Label775.Name = "Label775"
        Me.Label775.Size = New System.Drawing.Size(144, 24)
        Me.Label775.TabIndex = 168
        Me.Label775.Text = "Energia Elettrica prodotta"
        Me.Label775.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label775.Visible = False
        '
        'TextBox169
        '
        Me.TextBox169.Location = New System.Drawing.Point(160, 160)
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New System.Drawing.Size(72, 20)
        Me.TextBox169.TabIndex = 167
        Me.TextBox169.Text = "0"
        Me.TextBox169.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox169.Visible = False
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(160, 128)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(72, 20)
        Me.TextBox56.TabIndex = 3
        Me.TextBox56.Text = "0"
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label294
        '
        Me.Label294.Location = New System.Drawing.Point(16, 128)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(144, 24)
        Me.Label294.TabIndex = 165
        Me.Label294.Text = "Efficienza"
        Me.Label294.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label642
        '
        Me.Label642.Location = New System.Drawing.Point(16, 32)
        Me.Label642.Name = "Label642"
        Me.Label642.Size = New System.Drawing.Size(144, 24)
        Me.Label642.TabIndex = 71
        Me.Label642.Text = "Tipo di celle"
        Me.Label642.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox36
        '
        Me.ComboBox36.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox36.Items.AddRange(New Object() {"Silicio mono-cristallino", "Silicio poli-cristallino", "Silicio amorfo"})
        Me.ComboBox36.Location = New System.Drawing.Point(160, 32)
        Me.ComboBox36.Name = "ComboBox36"
        Me.ComboBox36.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox36.TabIndex = 0
        '
        'Label611
        '
        Me.Label611.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label611.ForeColor = System.Drawing.Color.DimGray
        Me.Label611.Location = New System.Drawing.Point(248, 96)
        Me.Label611.Name = "Label611"
        Me.Label611.Size = New System.Drawing.Size(8, 8)
        Me.Label611.TabIndex = 65
        Me.Label611.Text = "2"
        '
        'Label612
        '
        Me.Label612.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label612.ForeColor = System.Drawing.Color.DimGray
        Me.Label612.Location = New System.Drawing.Point(240, 96)
        Me.Label612.Name = "Label612"
        Me.Label612.Size = New System.Drawing.Size(8, 24)
        Me.Label612.TabIndex = 64
        Me.Label612.Text = "m"
        Me.Label612.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox441
        '
        Me.TextBox441.Location = New System.Drawing.Point(160, 96)
        Me.TextBox441.Name = "TextBox441"
        Me.TextBox441.Size = New System.Drawing.Size(72, 20)
        Me.TextBox441.TabIndex = 2
        Me.TextBox441.Text = "0"
        Me.TextBox441.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label613
        '
        Me.Label613.Location = New System.Drawing.Point(16, 96)
        Me.Label613.Name = "Label613"
        Me.Label613.Size = New System.Drawing.Size(168, 24)
        Me.Label613.TabIndex = 5
        Me.Label613.Text = "Superficie captante"
        Me.Label613.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox35
        '
        Me.ComboBox35.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox35.Items.AddRange(New Object() {"Orizzontale", "10° Sud", "30° Sud", "60° Sud", "10° SE/SO", "30° SE/SO", "60° SE/SO", "10° E/O", "30° E/O", "60° E/O", "Verticale Sud", "Verticale Sud/Ovest", "Verticale Sud/Est", "Verticale Ovest", "Verticale Est", "Latitudine", "Latitudine SE/SO", "Latitudine E/O"})
        Me.ComboBox35.Location = New System.Drawing.Point(160, 64)
        Me.ComboBox35.Name = "ComboBox35"
        Me.ComboBox35.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox35.TabIndex = 1
        '
        'Label615
        '
        Me.Label615.Location = New System.Drawing.Point(16, 64)
        Me.Label615.Name = "Label615"
        Me.Label615.Size = New System.Drawing.Size(168, 24)
        Me.Label615.TabIndex = 2
        Me.Label615.Text = "Inclinazione / orientamento"
        Me.Label615.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button167
        '
        Me.Button167.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button167.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button167.Image = CType(resources.GetObject("Button167.Image"), System.Drawing.Image)
        Me.Button167.Location = New System.Drawing.Point(16, 448)
        Me.Button167.Name = "Button167"
        Me.Button167.Size = New System.Drawing.Size(72, 32)
        Me.Button167.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Button167, "Acqua Calda Sanitaria")
        '
        'Label576
        '
        Me.Label576.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label576.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label576.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label576.Location = New System.Drawing.Point(16, 8)
        Me.Label576.Name = "Label576"
        Me.Label576.Size = New System.Drawing.Size(704, 40)
        Me.Label576.TabIndex = 37
        Me.Label576.Text = "Energia Elettrica"
        Me.Label576.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button168
        '
        Me.Button168.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button168.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button168.Image = CType(resources.GetObject("Button168.Image"), System.Drawing.Image)
        Me.Button168.Location = New System.Drawing.Point(640, 448)
    End Sub

#End Region

End Class

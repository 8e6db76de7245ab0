Option Strict Off
Option Explicit On
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Xml
Imports excel = Microsoft.Office.Interop.Excel
Imports office = Microsoft.Office.Core
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.Panel16.SuspendLayout()
        Me.GroupBox64.SuspendLayout()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel166.SuspendLayout()
        Me.GroupBox55.SuspendLayout()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox40.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.Panel18.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel19.SuspendLayout()
        Me.Panel67.SuspendLayout()
        Me.Panel127.SuspendLayout()
        Me.Panel126.SuspendLayout()
        Me.GroupBox73.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.Panel125.SuspendLayout()
        CType(Me.AxMSFlexGrid13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.Panel64.SuspendLayout()
        Me.Panel71.SuspendLayout()
        Me.Panel70.SuspendLayout()
        Me.Panel69.SuspendLayout()
        Me.Panel68.SuspendLayout()
        Me.Panel66.SuspendLayout()
        Me.Panel65.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.Panel90.SuspendLayout()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel91.SuspendLayout()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel92.SuspendLayout()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel93.SuspendLayout()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel94.SuspendLayout()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox44.SuspendLayout()
        Me.Panel95.SuspendLayout()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel96.SuspendLayout()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel97.SuspendLayout()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel98.SuspendLayout()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel99.SuspendLayout()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox45.SuspendLayout()
        Me.Panel100.SuspendLayout()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel101.SuspendLayout()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel102.SuspendLayout()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel103.SuspendLayout()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel104.SuspendLayout()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox46.SuspendLayout()
        Me.Panel105.SuspendLayout()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel106.SuspendLayout()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel107.SuspendLayout()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel108.SuspendLayout()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel109.SuspendLayout()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox47.SuspendLayout()
        Me.Panel110.SuspendLayout()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel111.SuspendLayout()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel112.SuspendLayout()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel113.SuspendLayout()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel114.SuspendLayout()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox48.SuspendLayout()
        Me.Panel115.SuspendLayout()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel116.SuspendLayout()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel117.SuspendLayout()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel118.SuspendLayout()
        CType(Me.NumericUpDown37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel119.SuspendLayout()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox49.SuspendLayout()
        Me.Panel120.SuspendLayout()
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel121.SuspendLayout()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel122.SuspendLayout()
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel123.SuspendLayout()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel124.SuspendLayout()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.Panel89.SuspendLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel88.SuspendLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel87.SuspendLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel86.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel82.SuspendLayout()
        Me.Panel85.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.Panel84.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.Panel83.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel146.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel130.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel134.SuspendLayout()
        Me.GroupBox58.SuspendLayout()
        Me.GroupBox57.SuspendLayout()
        Me.Panel55.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.GroupBox77.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.GroupBox76.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox56.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox74.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox75.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox78.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox53.SuspendLayout()
        Me.Panel143.SuspendLayout()
        CType(Me.AxMSFlexGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox54.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel129.SuspendLayout()
        Me.Panel132.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel80.SuspendLayout()
        Me.Panel75.SuspendLayout()
        Me.Panel76.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel57.SuspendLayout()
        Me.Panel58.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.Panel154.SuspendLayout()
        Me.Panel153.SuspendLayout()
        Me.Panel151.SuspendLayout()
        Me.Panel149.SuspendLayout()
        Me.Panel148.SuspendLayout()
        Me.Panel147.SuspendLayout()
        Me.Panel145.SuspendLayout()
        Me.Panel150.SuspendLayout()
        Me.Panel163.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.Panel59.SuspendLayout()
        Me.Panel60.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.Panel48.SuspendLayout()
        Me.Panel79.SuspendLayout()
        Me.Panel155.SuspendLayout()
        Me.Panel78.SuspendLayout()
        Me.Panel53.SuspendLayout()
        Me.Panel54.SuspendLayout()
        Me.Panel52.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.Panel156.SuspendLayout()
        Me.Panel160.SuspendLayout()
        Me.Panel159.SuspendLayout()
        Me.Panel161.SuspendLayout()
        Me.Panel158.SuspendLayout()
        Me.Panel162.SuspendLayout()
        Me.Panel157.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel131.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.Panel51.SuspendLayout()
        Me.Panel56.SuspendLayout()
        Me.Panel61.SuspendLayout()
        Me.Panel77.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.TabControl5.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.Panel74.SuspendLayout()
        Me.Panel62.SuspendLayout()
        Me.Panel81.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.Panel73.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.Panel72.SuspendLayout()
        CType(Me.AxMSFlexGrid15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox34.SuspendLayout()
        Me.Panel128.SuspendLayout()
        Me.Panel133.SuspendLayout()
        Me.Panel144.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Location = New System.Drawing.Point(192, 80)
        Me.ComboBox3.MaxDropDownItems = 12
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox3.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Location = New System.Drawing.Point(48, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 24)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Provincia"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(48, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 24)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Comune"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PictureBox127)
        Me.GroupBox3.Controls.Add(Me.GroupBox13)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.ComboBox53)
        Me.GroupBox3.Controls.Add(Me.GroupBox7)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 48)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(344, 352)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Dati generali"
        '
        'PictureBox127
        '
        Me.PictureBox127.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox127.Image = CType(resources.GetObject("PictureBox127.Image"), System.Drawing.Image)
        Me.PictureBox127.Location = New System.Drawing.Point(312, 42)
        Me.PictureBox127.Name = "PictureBox127"
        Me.PictureBox127.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox127.TabIndex = 74
        Me.PictureBox127.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox127, "Selezionando ""dopo il 2007"" si definisce un edificio nuovo")
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.CheckedListBox1)
        Me.GroupBox13.Location = New System.Drawing.Point(8, 88)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(328, 160)
        Me.GroupBox13.TabIndex = 1
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Ristrutturazioni importanti"
        Me.GroupBox13.Visible = False
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckedListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CheckedListBox1.Items.AddRange(New Object() {"Nessuna ristrutturazione", "Isolamento termico pareti perimetrali", "Isolamento termico copertura", "Isolamento termico pareti vano scale", "Isolamento termico solaio su cantina", "Isolamento termico solaio sottotetto", "Isolamento termico solaio su terra", "Sostituzione infissi"})
        Me.CheckedListBox1.Location = New System.Drawing.Point(32, 24)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(208, 120)
        Me.CheckedListBox1.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(16, 40)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(168, 24)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Anno di costruzione dell'edificio"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox53
        '
        Me.ComboBox53.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox53.Items.AddRange(New Object() {"", "Prima del 1930", "1930 - 1945", "1946 - 1960", "1961 - 1976", "1977 - 1992", "1993 - 2006", "Dopo il 2007"})
        Me.ComboBox53.Location = New System.Drawing.Point(184, 40)
        Me.ComboBox53.Name = "ComboBox53"
        Me.ComboBox53.Size = New System.Drawing.Size(120, 21)
        Me.ComboBox53.TabIndex = 0
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RadioButton5)
        Me.GroupBox7.Controls.Add(Me.RadioButton4)
        Me.GroupBox7.Controls.Add(Me.RadioButton3)
        Me.GroupBox7.Controls.Add(Me.RadioButton2)
        Me.GroupBox7.Controls.Add(Me.RadioButton1)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 256)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(328, 88)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Tipologia di struttura portante"
        Me.GroupBox7.Visible = False
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(16, 48)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(184, 16)
        Me.RadioButton5.TabIndex = 29
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Struttura mista C.A. +  muratura"
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(16, 24)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(128, 16)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Muratura portante"
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(208, 48)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(112, 16)
        Me.RadioButton3.TabIndex = 32
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Legno"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(208, 24)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(112, 16)
        Me.RadioButton2.TabIndex = 31
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Cemento armato"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(16, 72)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(128, 16)
        Me.RadioButton1.TabIndex = 30
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Acciaio"
        '
        'GroupBox72
        '
        Me.GroupBox72.Controls.Add(Me.TextBox485)
        Me.GroupBox72.Controls.Add(Me.Label732)
        Me.GroupBox72.Controls.Add(Me.Label730)
        Me.GroupBox72.Controls.Add(Me.Label731)
        Me.GroupBox72.Controls.Add(Me.TextBox484)
        Me.GroupBox72.Controls.Add(Me.Label729)
        Me.GroupBox72.Controls.Add(Me.Label728)
        Me.GroupBox72.Controls.Add(Me.TextBox136)
        Me.GroupBox72.Location = New System.Drawing.Point(8, 200)
        Me.GroupBox72.Name = "GroupBox72"
        Me.GroupBox72.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox72.Size = New System.Drawing.Size(336, 88)
        Me.GroupBox72.TabIndex = 130
        Me.GroupBox72.TabStop = False
        Me.GroupBox72.Text = "Piani interrati riscaldati"
        Me.GroupBox72.Visible = False
        '
        'TextBox485
        '
        Me.TextBox485.Location = New System.Drawing.Point(120, 56)
        Me.TextBox485.Name = "TextBox485"
        Me.TextBox485.Size = New System.Drawing.Size(56, 20)
        Me.TextBox485.TabIndex = 128
        Me.TextBox485.Text = "0"
        Me.TextBox485.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label732
        '
        Me.Label732.Location = New System.Drawing.Point(8, 24)
        Me.Label732.Name = "Label732"
        Me.Label732.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label732.Size = New System.Drawing.Size(112, 24)
        Me.Label732.TabIndex = 127
        Me.Label732.Text = "Superficie piano tipo"
        Me.Label732.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label730
        '
        Me.Label730.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label730.ForeColor = System.Drawing.Color.DimGray
        Me.Label730.Location = New System.Drawing.Point(200, 24)
        Me.Label730.Name = "Label730"
        Me.Label730.Size = New System.Drawing.Size(8, 8)
        Me.Label730.TabIndex = 126
        Me.Label730.Text = "2"
        '
        'Label731
        '
        Me.Label731.ForeColor = System.Drawing.Color.DimGray
        Me.Label731.Location = New System.Drawing.Point(184, 24)
        Me.Label731.Name = "Label731"
        Me.Label731.Size = New System.Drawing.Size(24, 24)
        Me.Label731.TabIndex = 125
        Me.Label731.Text = "m"
        Me.Label731.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox484
        '
        Me.TextBox484.Location = New System.Drawing.Point(120, 24)
        Me.TextBox484.Name = "TextBox484"
        Me.TextBox484.Size = New System.Drawing.Size(56, 20)
        Me.TextBox484.TabIndex = 124
        Me.TextBox484.Text = "0"
        Me.TextBox484.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label729
        '
        Me.Label729.ForeColor = System.Drawing.Color.DimGray
        Me.Label729.Location = New System.Drawing.Point(184, 56)
        Me.Label729.Name = "Label729"
        Me.Label729.Size = New System.Drawing.Size(24, 24)
        Me.Label729.TabIndex = 123
        Me.Label729.Text = "m"
        Me.Label729.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label728
        '
        Me.Label728.Location = New System.Drawing.Point(8, 56)
        Me.Label728.Name = "Label728"
        Me.Label728.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label728.Size = New System.Drawing.Size(112, 24)
        Me.Label728.TabIndex = 74
        Me.Label728.Text = "Perimetro piano tipo"
        Me.Label728.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox136
        '
        Me.TextBox136.Location = New System.Drawing.Point(240, 56)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox136.Size = New System.Drawing.Size(56, 20)
        Me.TextBox136.TabIndex = 73
        Me.TextBox136.TabStop = False
        Me.TextBox136.Text = ""
        Me.ToolTip1.SetToolTip(Me.TextBox136, "Superficie controterra")
        Me.TextBox136.Visible = False
        '
        'Label714
        '
        Me.Label714.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label714.ForeColor = System.Drawing.Color.DimGray
        Me.Label714.Location = New System.Drawing.Point(312, 168)
        Me.Label714.Name = "Label714"
        Me.Label714.Size = New System.Drawing.Size(8, 8)
        Me.Label714.TabIndex = 129
        Me.Label714.Text = "2"
        Me.Label714.Visible = False
        '
        'Label715
        '
        Me.Label715.ForeColor = System.Drawing.Color.DimGray
        Me.Label715.Location = New System.Drawing.Point(296, 168)
        Me.Label715.Name = "Label715"
        Me.Label715.Size = New System.Drawing.Size(24, 24)
        Me.Label715.TabIndex = 128
        Me.Label715.Text = "m"
        Me.Label715.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label715.Visible = False
        '
        'TextBox481
        '
        Me.TextBox481.Location = New System.Drawing.Point(232, 168)
        Me.TextBox481.Name = "TextBox481"
        Me.TextBox481.Size = New System.Drawing.Size(56, 20)
        Me.TextBox481.TabIndex = 126
        Me.TextBox481.Text = ""
        Me.TextBox481.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox481.Visible = False
        '
        'Label716
        '
        Me.Label716.Location = New System.Drawing.Point(16, 168)
        Me.Label716.Name = "Label716"
        Me.Label716.Size = New System.Drawing.Size(216, 24)
        Me.Label716.TabIndex = 125
        Me.Label716.Text = "Superficie netta totale dell'appartamento"
        Me.Label716.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label716.Visible = False
        '
        'Label595
        '
        Me.Label595.ForeColor = System.Drawing.Color.DimGray
        Me.Label595.Location = New System.Drawing.Point(296, 64)
        Me.Label595.Name = "Label595"
        Me.Label595.Size = New System.Drawing.Size(24, 24)
        Me.Label595.TabIndex = 122
        Me.Label595.Text = "m"
        Me.Label595.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label595.Visible = False
        '
        'TextBox432
        '
        Me.TextBox432.Location = New System.Drawing.Point(232, 64)
        Me.TextBox432.Name = "TextBox432"
        Me.TextBox432.Size = New System.Drawing.Size(56, 20)
        Me.TextBox432.TabIndex = 16
        Me.TextBox432.Text = ""
        Me.TextBox432.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox432.Visible = False
        '
        'Label594
        '
        Me.Label594.Location = New System.Drawing.Point(16, 64)
        Me.Label594.Name = "Label594"
        Me.Label594.Size = New System.Drawing.Size(136, 24)
        Me.Label594.TabIndex = 120
        Me.Label594.Text = "Altezza netta interpiano"
        Me.Label594.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label594, "Altezza utile intradosso-estradosso")
        Me.Label594.Visible = False
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.DimGray
        Me.Label39.Location = New System.Drawing.Point(312, 40)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(8, 8)
        Me.Label39.TabIndex = 119
        Me.Label39.Text = "2"
        '
        'Label261
        '
        Me.Label261.ForeColor = System.Drawing.Color.DimGray
        Me.Label261.Location = New System.Drawing.Point(296, 40)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(24, 24)
        Me.Label261.TabIndex = 118
        Me.Label261.Text = "m"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Location = New System.Drawing.Point(232, 112)
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(72, 20)
        Me.NumericUpDown11.TabIndex = 18
        Me.NumericUpDown11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown11.Visible = False
        '
        'Label253
        '
        Me.Label253.Location = New System.Drawing.Point(16, 112)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(216, 24)
        Me.Label253.TabIndex = 66
        Me.Label253.Text = "Numero di piani interrati riscaldati"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label253.Visible = False
        '
        'TextBox37
        '
        Me.TextBox37.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox37.Location = New System.Drawing.Point(128, 72)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox37.Size = New System.Drawing.Size(40, 20)
        Me.TextBox37.TabIndex = 68
        Me.TextBox37.TabStop = False
        Me.TextBox37.Text = ""
        Me.TextBox37.Visible = False
        '
        'TextBox38
        '
        Me.TextBox38.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox38.Location = New System.Drawing.Point(48, 72)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox38.Size = New System.Drawing.Size(40, 20)
        Me.TextBox38.TabIndex = 66
        Me.TextBox38.TabStop = False
        Me.TextBox38.Text = ""
        Me.TextBox38.Visible = False
        '
        'TextBox39
        '
        Me.TextBox39.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox39.Location = New System.Drawing.Point(8, 72)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox39.Size = New System.Drawing.Size(40, 20)
        Me.TextBox39.TabIndex = 65
        Me.TextBox39.TabStop = False
        Me.TextBox39.Text = ""
        Me.ToolTip1.SetToolTip(Me.TextBox39, "Superficie per esposizione")
        Me.TextBox39.Visible = False
        '
        'TextBox40
        '
        Me.TextBox40.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox40.Location = New System.Drawing.Point(168, 72)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox40.Size = New System.Drawing.Size(40, 20)
        Me.TextBox40.TabIndex = 69
        Me.TextBox40.TabStop = False
        Me.TextBox40.Text = ""
        Me.TextBox40.Visible = False
        '
        'TextBox41
        '
        Me.TextBox41.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox41.Location = New System.Drawing.Point(248, 72)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox41.Size = New System.Drawing.Size(40, 20)
        Me.TextBox41.TabIndex = 71
        Me.TextBox41.TabStop = False
        Me.TextBox41.Text = ""
        Me.TextBox41.Visible = False
        '
        'TextBox131
        '
        Me.TextBox131.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox131.Location = New System.Drawing.Point(288, 72)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox131.Size = New System.Drawing.Size(40, 20)
        Me.TextBox131.TabIndex = 72
        Me.TextBox131.TabStop = False
        Me.TextBox131.Text = ""
        Me.TextBox131.Visible = False
        '
        'TextBox132
        '
        Me.TextBox132.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox132.Location = New System.Drawing.Point(208, 72)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox132.Size = New System.Drawing.Size(40, 20)
        Me.TextBox132.TabIndex = 70
        Me.TextBox132.TabStop = False
        Me.TextBox132.Text = ""
        Me.TextBox132.Visible = False
        '
        'TextBox133
        '
        Me.TextBox133.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox133.Location = New System.Drawing.Point(88, 72)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox133.Size = New System.Drawing.Size(40, 20)
        Me.TextBox133.TabIndex = 67
        Me.TextBox133.TabStop = False
        Me.TextBox133.Text = ""
        Me.TextBox133.Visible = False
        '
        'NumericUpDown44
        '
        Me.NumericUpDown44.Location = New System.Drawing.Point(232, 112)
        Me.NumericUpDown44.Name = "NumericUpDown44"
        Me.NumericUpDown44.Size = New System.Drawing.Size(72, 20)
        Me.NumericUpDown44.TabIndex = 18
        Me.NumericUpDown44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown44.Visible = False
        '
        'Label169
        '
        Me.Label169.Location = New System.Drawing.Point(16, 112)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(216, 24)
        Me.Label169.TabIndex = 124
        Me.Label169.Text = "Piano dell'appartamento"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label169.Visible = False
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem20, Me.MenuItem13, Me.MenuItem24, Me.MenuItem9})
        '
        'MenuItem1
        '
        Me.MenuItem1.Enabled = False
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem23, Me.MenuItem21, Me.MenuItem12, Me.MenuItem5, Me.MenuItem8, Me.MenuItem19, Me.MenuItem22, Me.MenuItem26, Me.MenuItem3, Me.MenuItem6, Me.MenuItem4})
        Me.MenuItem1.ShowShortcut = False
        Me.MenuItem1.Text = "File"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Text = "Nuovo"
        '
        'MenuItem23
        '
        Me.MenuItem23.Index = 1
        Me.MenuItem23.Text = "Copia"
        '
        'MenuItem21
        '
        Me.MenuItem21.Index = 2
        Me.MenuItem21.Text = "Elimina"
        '
        'MenuItem12
        '
        Me.MenuItem12.Index = 3
        Me.MenuItem12.Text = "Apri"
        Me.MenuItem12.Visible = False
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 4
        Me.MenuItem5.Text = "-"
        '
        'MenuItem8
        '
        Me.MenuItem8.Enabled = False
        Me.MenuItem8.Index = 5
        Me.MenuItem8.Text = "Salva"
        Me.MenuItem8.Visible = False
        '
        'MenuItem19
        '
        Me.MenuItem19.Index = 6
        Me.MenuItem19.Text = "-"
        Me.MenuItem19.Visible = False
        '
        'MenuItem22
        '
        Me.MenuItem22.Index = 7
        Me.MenuItem22.Text = "Importa CND"
        '
        'MenuItem26
        '
        Me.MenuItem26.Index = 8
        Me.MenuItem26.Text = "Importa XML"
        '
        'MenuItem3
        '
        Me.MenuItem3.Enabled = False
        Me.MenuItem3.Index = 9
        Me.MenuItem3.Text = "Esporta PDF"
        Me.MenuItem3.Visible = False
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 10
        Me.MenuItem6.Text = "-"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 11
        Me.MenuItem4.Text = "Esci"
        '
        'MenuItem20
        '
        Me.MenuItem20.Enabled = False
        Me.MenuItem20.Index = 1
        Me.MenuItem20.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem18})
        Me.MenuItem20.Text = "Aggiungi"
        Me.MenuItem20.Visible = False
        '
        'MenuItem18
        '
        Me.MenuItem18.Index = 0
        Me.MenuItem18.Text = "Informazioni"
        '
        'MenuItem13
        '
        Me.MenuItem13.Enabled = False
        Me.MenuItem13.Index = 2
        Me.MenuItem13.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem14, Me.MenuItem15, Me.MenuItem16})
        Me.MenuItem13.Text = "Visualizza"
        '
        'MenuItem14
        '
        Me.MenuItem14.Index = 0
        Me.MenuItem14.Text = "Report"
        '
        'MenuItem15
        '
        Me.MenuItem15.Index = 1
        Me.MenuItem15.Text = "-"
        Me.MenuItem15.Visible = False
        '
        'MenuItem16
        '
        Me.MenuItem16.Index = 2
        Me.MenuItem16.Text = "Attestato"
        Me.MenuItem16.Visible = False
        '
        'MenuItem24
        '
        Me.MenuItem24.Enabled = False
        Me.MenuItem24.Index = 3
        Me.MenuItem24.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem27, Me.MenuItem29, Me.MenuItem28, Me.MenuItem25})
        Me.MenuItem24.Text = "Inserisci"
        '
        'MenuItem27
        '
        Me.MenuItem27.Enabled = False
        Me.MenuItem27.Index = 0
        Me.MenuItem27.Text = "Relazione Tecnica"
        '
        'MenuItem29
        '
        Me.MenuItem29.Enabled = False
        Me.MenuItem29.Index = 1
        Me.MenuItem29.Text = "Allegato 'E' DM 7/04/08"
        '
        'MenuItem28
        '
        Me.MenuItem28.Index = 2
        Me.MenuItem28.Text = "-"
        '
        'MenuItem25
        '
        Me.MenuItem25.Index = 3
        Me.MenuItem25.Text = "Note del Certificatore"
        '
        'MenuItem9
        '
        Me.MenuItem9.Enabled = False
        Me.MenuItem9.Index = 4
        Me.MenuItem9.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem10, Me.MenuItem11, Me.MenuItem17, Me.MenuItem7})
        Me.MenuItem9.Text = "Help"
        '
        'MenuItem10
        '
        Me.MenuItem10.Enabled = False
        Me.MenuItem10.Index = 0
        Me.MenuItem10.Text = "Manuale utente"
        Me.MenuItem10.Visible = False
        '
        'MenuItem11
        '
        Me.MenuItem11.Enabled = False
        Me.MenuItem11.Index = 1
        Me.MenuItem11.Text = "Manuale tecnico"
        Me.MenuItem11.Visible = False
        '
        'MenuItem17
        '
        Me.MenuItem17.Index = 2
        Me.MenuItem17.Text = "-"
        Me.MenuItem17.Visible = False
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 3
        Me.MenuItem7.Text = "Informazioni su PRIVETRO"
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.Location = New System.Drawing.Point(248, 8)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(56, 48)
        Me.Button5.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Button5, "Uscita")
        '
        'Button6
        '
        Me.Button6.Cursor = System.Windows.Forms.Cursors.No
        Me.Button6.Enabled = False
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.Location = New System.Drawing.Point(0, 0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(56, 48)
        Me.Button6.TabIndex = 10
        Me.Button6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button6, "Certificazione Energetica prEN 15217")
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.No
        Me.Button3.Enabled = False
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(0, 0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(56, 48)
        Me.Button3.TabIndex = 7
        Me.Button3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button3, "Tipo di Approvvigionamento")
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Button3)
        Me.Panel10.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel10.Location = New System.Drawing.Point(120, 8)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(56, 48)
        Me.Panel10.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.Panel10, "Energia Primaria prEN 15315")
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Button6)
        Me.Panel14.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel14.Location = New System.Drawing.Point(184, 8)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(56, 48)
        Me.Panel14.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.Panel14, "Certificazione Energetica prEN 15217")
        '
        'Panel15
        '
        Me.Panel15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel15.Location = New System.Drawing.Point(248, 8)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(56, 48)
        Me.Panel15.TabIndex = 20
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.Controls.Add(Me.Panel63)
        Me.GroupBox8.Controls.Add(Me.Button16)
        Me.GroupBox8.Controls.Add(Me.Panel1)
        Me.GroupBox8.Controls.Add(Me.Button5)
    End Sub

End Class

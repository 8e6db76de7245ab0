Partial Class Form11
    Inherits System.Windows.Forms.Form
#Region "Código generado por el Diseñador de Windows Forms "
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button

    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.ComboBox13 = New System.Windows.Forms.ComboBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.ComboBox14 = New System.Windows.Forms.ComboBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.ComboBox11 = New System.Windows.Forms.ComboBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.ComboBox12 = New System.Windows.Forms.ComboBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label61)
        Me.GroupBox7.Controls.Add(Me.TextBox4)
        Me.GroupBox7.Controls.Add(Me.TextBox7)
        Me.GroupBox7.Controls.Add(Me.Label62)
        Me.GroupBox7.Controls.Add(Me.ComboBox4)
        Me.GroupBox7.Controls.Add(Me.ComboBox6)
        Me.GroupBox7.Controls.Add(Me.Label63)
        Me.GroupBox7.Controls.Add(Me.TextBox25)
        Me.GroupBox7.Controls.Add(Me.TextBox26)
        Me.GroupBox7.Controls.Add(Me.Label64)
        Me.GroupBox7.Controls.Add(Me.ComboBox13)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(672, 80)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Confine tra ambiente riscaldato e serra"
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(8, 20)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(200, 21)
        Me.Label61.TabIndex = 1
        Me.Label61.Text = "Parete: superficie (m2) / U (W/m2K)"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(216, 20)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(56, 20)
        Me.TextBox4.TabIndex = 2
        Me.TextBox4.Text = "0"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(280, 20)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(56, 20)
        Me.TextBox7.TabIndex = 3
        Me.TextBox7.Text = "0"
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(352, 20)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(112, 21)
        Me.Label62.TabIndex = 4
        Me.Label62.Text = "Esposizione / colore"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox4
        '
        Me.ComboBox4.Items.AddRange(New Object() {"Nord", "Nord/Est", "Est", "Sud/Est", "Sud", "Sud/Ovest", "Ovest", "Nord/Ovest"})
        Me.ComboBox4.Location = New System.Drawing.Point(464, 20)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(96, 21)
        Me.ComboBox4.TabIndex = 5
        '
        'ComboBox6
        '
        Me.ComboBox6.Items.AddRange(New Object() {"Chiara", "Media", "Scura"})
        Me.ComboBox6.Location = New System.Drawing.Point(568, 20)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(96, 21)
        Me.ComboBox6.TabIndex = 6
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(8, 48)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(200, 21)
        Me.Label63.TabIndex = 7
        Me.Label63.Text = "Balcone: superficie (m2) / U (W/m2K)"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(216, 48)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(56, 20)
        Me.TextBox25.TabIndex = 8
        Me.TextBox25.Text = "0"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(280, 48)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(56, 20)
        Me.TextBox26.TabIndex = 9
        Me.TextBox26.Text = "0"
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(352, 48)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(112, 21)
        Me.Label64.TabIndex = 10
        Me.Label64.Text = "Colore"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox13
        '
        Me.ComboBox13.Items.AddRange(New Object() {"Chiara", "Media", "Scura"})
        Me.ComboBox13.Location = New System.Drawing.Point(464, 48)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(96, 21)
        Me.ComboBox13.TabIndex = 11
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label65)
        Me.GroupBox8.Controls.Add(Me.TextBox5)
        Me.GroupBox8.Controls.Add(Me.ComboBox10)
        Me.GroupBox8.Controls.Add(Me.Label72)
        Me.GroupBox8.Controls.Add(Me.TextBox29)
        Me.GroupBox8.Controls.Add(Me.Label67)
        Me.GroupBox8.Controls.Add(Me.TextBox6)
        Me.GroupBox8.Controls.Add(Me.ComboBox7)
        Me.GroupBox8.Controls.Add(Me.Label70)
        Me.GroupBox8.Controls.Add(Me.TextBox28)
        Me.GroupBox8.Controls.Add(Me.TextBox27)
        Me.GroupBox8.Controls.Add(Me.Label68)
        Me.GroupBox8.Controls.Add(Me.TextBox1)
        Me.GroupBox8.Controls.Add(Me.ComboBox8)
        Me.GroupBox8.Controls.Add(Me.Label71)
        Me.GroupBox8.Controls.Add(Me.ComboBox14)
        Me.GroupBox8.Controls.Add(Me.Label69)
        Me.GroupBox8.Controls.Add(Me.TextBox11)
        Me.GroupBox8.Controls.Add(Me.ComboBox9)
        Me.GroupBox8.Location = New System.Drawing.Point(8, 96)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(672, 136)
        Me.GroupBox8.TabIndex = 12
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Involucro esterno della serra"
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(8, 20)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(200, 21)
        Me.Label65.TabIndex = 13
        Me.Label65.Text = "Pareti: U (W/m2K) / colore"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(216, 20)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(56, 20)
        Me.TextBox5.TabIndex = 14
        Me.TextBox5.Text = "0"
        '
        'ComboBox10
        '
        Me.ComboBox10.Items.AddRange(New Object() {"Chiara", "Media", "Scura"})
        Me.ComboBox10.Location = New System.Drawing.Point(280, 20)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(96, 21)
        Me.ComboBox10.TabIndex = 15
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(400, 20)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(152, 21)
        Me.Label72.TabIndex = 16
        Me.Label72.Text = "Volume serra (m3)"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(552, 20)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(56, 20)
        Me.TextBox29.TabIndex = 17
        Me.TextBox29.Text = "0"
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(8, 48)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(200, 21)
        Me.Label67.TabIndex = 18
        Me.Label67.Text = "Parete 1: superficie (m2) / esposizione"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(216, 48)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(56, 20)
        Me.TextBox6.TabIndex = 19
        Me.TextBox6.Text = "0"
        '
        'ComboBox7
        '
        Me.ComboBox7.Items.AddRange(New Object() {"Nord", "Nord/Est", "Est", "Sud/Est", "Sud", "Sud/Ovest", "Ovest", "Nord/Ovest"})
        Me.ComboBox7.Location = New System.Drawing.Point(280, 48)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(96, 21)
        Me.ComboBox7.TabIndex = 20
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(400, 48)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(152, 21)
        Me.Label70.TabIndex = 21
        Me.Label70.Text = "Copertura: superficie (m2) / U"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(552, 48)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(56, 20)
        Me.TextBox28.TabIndex = 22
        Me.TextBox28.Text = "0"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(608, 48)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(56, 20)
        Me.TextBox27.TabIndex = 23
        Me.TextBox27.Text = "0"
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(8, 76)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(200, 21)
        Me.Label68.TabIndex = 24
        Me.Label68.Text = "Parete 2: superficie (m2) / esposizione"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(216, 76)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(56, 20)
        Me.TextBox1.TabIndex = 25
        Me.TextBox1.Text = "0"
        '
        'ComboBox8
        '
        Me.ComboBox8.Items.AddRange(New Object() {"Nord", "Nord/Est", "Est", "Sud/Est", "Sud", "Sud/Ovest", "Ovest", "Nord/Ovest"})
        Me.ComboBox8.Location = New System.Drawing.Point(280, 76)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(96, 21)
        Me.ComboBox8.TabIndex = 26
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(400, 76)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(152, 21)
        Me.Label71.TabIndex = 27
        Me.Label71.Text = "Copertura: colore"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox14
        '
        Me.ComboBox14.Items.AddRange(New Object() {"Chiara", "Media", "Scura"})
        Me.ComboBox14.Location = New System.Drawing.Point(552, 76)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(112, 21)
        Me.ComboBox14.TabIndex = 28
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(8, 104)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(200, 21)
        Me.Label69.TabIndex = 29
        Me.Label69.Text = "Parete 3: superficie (m2) / esposizione"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(216, 104)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(56, 20)
        Me.TextBox11.TabIndex = 30
        Me.TextBox11.Text = "0"
        '
        'ComboBox9
        '
        Me.ComboBox9.Items.AddRange(New Object() {"Nord", "Nord/Est", "Est", "Sud/Est", "Sud", "Sud/Ovest", "Ovest", "Nord/Ovest"})
        Me.ComboBox9.Location = New System.Drawing.Point(280, 104)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(96, 21)
        Me.ComboBox9.TabIndex = 31
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label73)
        Me.GroupBox9.Controls.Add(Me.Label74)
        Me.GroupBox9.Controls.Add(Me.Label75)
        Me.GroupBox9.Controls.Add(Me.TextBox10)
        Me.GroupBox9.Controls.Add(Me.TextBox13)
        Me.GroupBox9.Controls.Add(Me.Label76)
        Me.GroupBox9.Controls.Add(Me.ComboBox2)
        Me.GroupBox9.Controls.Add(Me.TextBox12)
        Me.GroupBox9.Controls.Add(Me.ComboBox1)
        Me.GroupBox9.Controls.Add(Me.TextBox8)
        Me.GroupBox9.Controls.Add(Me.Label77)
        Me.GroupBox9.Controls.Add(Me.ComboBox5)
        Me.GroupBox9.Controls.Add(Me.TextBox3)
        Me.GroupBox9.Controls.Add(Me.ComboBox3)
        Me.GroupBox9.Controls.Add(Me.TextBox2)
        Me.GroupBox9.Controls.Add(Me.Label78)
        Me.GroupBox9.Controls.Add(Me.TextBox17)
        Me.GroupBox9.Controls.Add(Me.TextBox20)
        Me.GroupBox9.Controls.Add(Me.Label79)
        Me.GroupBox9.Controls.Add(Me.ComboBox11)
        Me.GroupBox9.Controls.Add(Me.TextBox14)
        Me.GroupBox9.Controls.Add(Me.ComboBox12)
        Me.GroupBox9.Controls.Add(Me.TextBox9)
        Me.GroupBox9.Controls.Add(Me.Label80)
        Me.GroupBox9.Controls.Add(Me.TextBox18)
        Me.GroupBox9.Controls.Add(Me.TextBox19)
        Me.GroupBox9.Controls.Add(Me.Label81)
        Me.GroupBox9.Controls.Add(Me.TextBox15)
        Me.GroupBox9.Controls.Add(Me.TextBox16)
        Me.GroupBox9.Controls.Add(Me.TextBox22)
        Me.GroupBox9.Controls.Add(Me.TextBox21)
        Me.GroupBox9.Controls.Add(Me.Label66)
        Me.GroupBox9.Controls.Add(Me.TextBox23)
        Me.GroupBox9.Controls.Add(Me.TextBox24)
        Me.GroupBox9.Controls.Add(Me.CheckBox1)
        Me.GroupBox9.Location = New System.Drawing.Point(8, 240)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(672, 292)
        Me.GroupBox9.TabIndex = 32
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Serramenti"
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(216, 16)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(224, 21)
        Me.Label73.TabIndex = 33
        Me.Label73.Text = "verso l'ambiente riscaldato"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(448, 16)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(216, 21)
        Me.Label74.TabIndex = 34
        Me.Label74.Text = "verso l'esterno"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(8, 40)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(200, 21)
        Me.Label75.TabIndex = 35
        Me.Label75.Text = "Superficie totale (m2)"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(216, 40)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(56, 20)
        Me.TextBox10.TabIndex = 36
        Me.TextBox10.Text = "0"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(448, 40)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(56, 20)
        Me.TextBox13.TabIndex = 37
        Me.TextBox13.Text = "0"
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(8, 68)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(200, 21)
        Me.Label76.TabIndex = 38
        Me.Label76.Text = "Telaio / U telaio (W/m2K)"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2
        '
        Me.ComboBox2.Items.AddRange(New Object() {"", "Legno", "Metallo", "PVC", "Alluminio", "Alluminio-Legno", "Alluminio Taglio Termico"})
        Me.ComboBox2.Location = New System.Drawing.Point(216, 68)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(152, 21)
        Me.ComboBox2.TabIndex = 39
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(376, 68)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(56, 20)
        Me.TextBox12.TabIndex = 40
        Me.TextBox12.Text = "0"
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.AddRange(New Object() {"", "Legno", "Metallo", "PVC", "Alluminio", "Alluminio-Legno", "Alluminio Taglio Termico"})
        Me.ComboBox1.Location = New System.Drawing.Point(448, 68)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(152, 21)
        Me.ComboBox1.TabIndex = 41
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(608, 68)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(56, 20)
        Me.TextBox8.TabIndex = 42
        Me.TextBox8.Text = "0"
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(8, 96)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(200, 21)
        Me.Label77.TabIndex = 43
        Me.Label77.Text = "Vetro / U vetro (W/m2K)"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownWidth = 256
        Me.ComboBox5.Items.AddRange(New Object() {"", "Singolo", "Singolo selettivo", "Doppio", "Doppio con rivestimento selettivo pirolitico", "Doppio con rivestimento selettivo catodico", "Triplo", "Triplo con rivestimento selettivo pirolitico", "Triplo con rivestimento selettivo catodico"})
        Me.ComboBox5.Location = New System.Drawing.Point(216, 96)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(152, 21)
        Me.ComboBox5.TabIndex = 44
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(376, 96)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(56, 20)
        Me.TextBox3.TabIndex = 45
        Me.TextBox3.Text = "0"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownWidth = 256
        Me.ComboBox3.Items.AddRange(New Object() {"", "Singolo", "Singolo selettivo", "Doppio", "Doppio con rivestimento selettivo pirolitico", "Doppio con rivestimento selettivo catodico", "Triplo", "Triplo con rivestimento selettivo pirolitico", "Triplo con rivestimento selettivo catodico"})
        Me.ComboBox3.Location = New System.Drawing.Point(448, 96)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(152, 21)
        Me.ComboBox3.TabIndex = 46
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(608, 96)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(56, 20)
        Me.TextBox2.TabIndex = 47
        Me.TextBox2.Text = "0"
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(8, 124)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(200, 21)
        Me.Label78.TabIndex = 48
        Me.Label78.Text = "Fattore solare"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(216, 124)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(56, 20)
        Me.TextBox17.TabIndex = 49
        Me.TextBox17.Text = "0"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(448, 124)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(56, 20)
        Me.TextBox20.TabIndex = 50
        Me.TextBox20.Text = "0"
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(8, 152)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(200, 21)
        Me.Label79.TabIndex = 51
        Me.Label79.Text = "Distanziatore / perimetro vetro (m)"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox11
        '
        Me.ComboBox11.Items.AddRange(New Object() {"Metallico", "Plastico"})
        Me.ComboBox11.Location = New System.Drawing.Point(216, 152)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(152, 21)
        Me.ComboBox11.TabIndex = 52
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(376, 152)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(56, 20)
        Me.TextBox14.TabIndex = 53
        Me.TextBox14.Text = "0"
        '
        'ComboBox12
        '
        Me.ComboBox12.Items.AddRange(New Object() {"Metallico", "Plastico"})
        Me.ComboBox12.Location = New System.Drawing.Point(448, 152)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(152, 21)
        Me.ComboBox12.TabIndex = 54
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(608, 152)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(56, 20)
        Me.TextBox9.TabIndex = 55
        Me.TextBox9.Text = "0"
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(8, 180)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(200, 21)
        Me.Label80.TabIndex = 56
        Me.Label80.Text = "U lineare (W/mK)"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(216, 180)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(56, 20)
        Me.TextBox18.TabIndex = 57
        Me.TextBox18.Text = "0"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(448, 180)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(56, 20)
        Me.TextBox19.TabIndex = 58
        Me.TextBox19.Text = "0"
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(8, 208)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(200, 21)
        Me.Label81.TabIndex = 59
        Me.Label81.Text = "Superficie telaio / vetro (m2)"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(216, 208)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(56, 20)
        Me.TextBox15.TabIndex = 60
        Me.TextBox15.Text = "0"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(280, 208)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(56, 20)
        Me.TextBox16.TabIndex = 61
        Me.TextBox16.Text = "0"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(448, 208)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(56, 20)
        Me.TextBox22.TabIndex = 62
        Me.TextBox22.Text = "0"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(512, 208)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(56, 20)
        Me.TextBox21.TabIndex = 63
        Me.TextBox21.Text = "0"
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(8, 236)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(200, 21)
        Me.Label66.TabIndex = 64
        Me.Label66.Text = "U serramento (W/m2K)"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(216, 236)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(56, 20)
        Me.TextBox23.TabIndex = 65
        Me.TextBox23.Text = "0"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(448, 236)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(56, 20)
        Me.TextBox24.TabIndex = 66
        Me.TextBox24.Text = "0"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(216, 264)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(448, 21)
        Me.CheckBox1.TabIndex = 67
        Me.CheckBox1.Text = "U serramento inserita a mano (non ricalcolata)"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(600, 540)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 24)
        Me.Button1.TabIndex = 68
        Me.Button1.Text = "Salva"
        '
        'Form11
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(688, 572)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.Button1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form11"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Serra solare"
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class

Partial Public Class Form6
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    ''' <summary>
    ''' Builds all controls first, so the labels Form6_Load fills already exist.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Richiesto da Progettazione Windows Form
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form6))
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Panel29 = New System.Windows.Forms.Panel
        Me.GroupBox59 = New System.Windows.Forms.GroupBox
        Me.Panel27 = New System.Windows.Forms.Panel
        Me.GroupBox57 = New System.Windows.Forms.GroupBox
        Me.Panel28 = New System.Windows.Forms.Panel
        Me.GroupBox58 = New System.Windows.Forms.GroupBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Panel24 = New System.Windows.Forms.Panel
        Me.GroupBox54 = New System.Windows.Forms.GroupBox
        Me.Panel25 = New System.Windows.Forms.Panel
        Me.GroupBox55 = New System.Windows.Forms.GroupBox
        Me.Panel26 = New System.Windows.Forms.Panel
        Me.GroupBox56 = New System.Windows.Forms.GroupBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.GroupBox52 = New System.Windows.Forms.GroupBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.GroupBox53 = New System.Windows.Forms.GroupBox
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.GroupBox51 = New System.Windows.Forms.GroupBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.GroupBox50 = New System.Windows.Forms.GroupBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.GroupBox48 = New System.Windows.Forms.GroupBox
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.GroupBox47 = New System.Windows.Forms.GroupBox
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.GroupBox46 = New System.Windows.Forms.GroupBox
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.GroupBox45 = New System.Windows.Forms.GroupBox
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.GroupBox44 = New System.Windows.Forms.GroupBox
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.GroupBox43 = New System.Windows.Forms.GroupBox
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.GroupBox42 = New System.Windows.Forms.GroupBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.GroupBox40 = New System.Windows.Forms.GroupBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.GroupBox29 = New System.Windows.Forms.GroupBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.GroupBox32 = New System.Windows.Forms.GroupBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.GroupBox33 = New System.Windows.Forms.GroupBox
        Me.GroupBox35 = New System.Windows.Forms.GroupBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.GroupBox36 = New System.Windows.Forms.GroupBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.GroupBox37 = New System.Windows.Forms.GroupBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.GroupBox38 = New System.Windows.Forms.GroupBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.GroupBox39 = New System.Windows.Forms.GroupBox
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.GroupBox41 = New System.Windows.Forms.GroupBox
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.GroupBox49 = New System.Windows.Forms.GroupBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.GroupBox34 = New System.Windows.Forms.GroupBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Panel15.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.Label11)
        Me.Panel15.Location = New System.Drawing.Point(72, 2)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(456, 73)
        Me.Panel15.TabIndex = 24
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(440, 56)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Prestazione energetica di un edificio residenziale esistente"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Location = New System.Drawing.Point(127, 74)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(489, 56)
        Me.Panel4.TabIndex = 18
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(464, 40)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "ZENROTIA software di diagnosi e certificazione energetica degli edifici residenziali" & _
            " esistenti basato sulla normativa tecnica CEN in attuazione della direttiva euro" & _
            "pea 2002/91/CE"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label4.Location = New System.Drawing.Point(8, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 16)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Strumento utilizzato:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.PictureBox3)
        Me.Panel3.Location = New System.Drawing.Point(72, 74)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(56, 56)
        Me.Panel3.TabIndex = 17
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(56, 56)
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label10.Location = New System.Drawing.Point(512, 62)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(8, 8)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "2"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label105)
        Me.Panel2.Controls.Add(Me.Label104)
        Me.Panel2.Controls.Add(Me.Label103)
        Me.Panel2.Controls.Add(Me.Label102)
        Me.Panel2.Controls.Add(Me.Label101)
        Me.Panel2.Controls.Add(Me.Label100)
        Me.Panel2.Controls.Add(Me.Label99)
        Me.Panel2.Controls.Add(Me.Label98)
        Me.Panel2.Controls.Add(Me.Label97)
        Me.Panel2.Controls.Add(Me.Label96)
        Me.Panel2.Controls.Add(Me.Label95)
        Me.Panel2.Controls.Add(Me.Label94)
        Me.Panel2.Controls.Add(Me.Label93)
        Me.Panel2.Controls.Add(Me.Label92)
        Me.Panel2.Controls.Add(Me.Label91)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.CheckBox3)
        Me.Panel2.Controls.Add(Me.CheckBox2)
        Me.Panel2.Controls.Add(Me.CheckBox1)
        Me.Panel2.Controls.Add(Me.Label58)
        Me.Panel2.Controls.Add(Me.Label59)
        Me.Panel2.Controls.Add(Me.Label60)
        Me.Panel2.Controls.Add(Me.Label57)
        Me.Panel2.Controls.Add(Me.Panel29)
        Me.Panel2.Controls.Add(Me.Panel27)
        Me.Panel2.Controls.Add(Me.Panel28)
        Me.Panel2.Controls.Add(Me.Label56)
        Me.Panel2.Controls.Add(Me.Panel24)
        Me.Panel2.Controls.Add(Me.Panel25)
        Me.Panel2.Controls.Add(Me.Panel26)
        Me.Panel2.Controls.Add(Me.Label53)
        Me.Panel2.Controls.Add(Me.Label54)
        Me.Panel2.Controls.Add(Me.Label55)
        Me.Panel2.Controls.Add(Me.Label51)
        Me.Panel2.Controls.Add(Me.Label49)
        Me.Panel2.Controls.Add(Me.Panel22)
        Me.Panel2.Controls.Add(Me.Label50)
        Me.Panel2.Controls.Add(Me.Panel23)
        Me.Panel2.Controls.Add(Me.Panel21)
        Me.Panel2.Controls.Add(Me.Label48)
        Me.Panel2.Controls.Add(Me.Panel20)
        Me.Panel2.Controls.Add(Me.Label46)
        Me.Panel2.Controls.Add(Me.Label47)
        Me.Panel2.Controls.Add(Me.Panel18)
        Me.Panel2.Controls.Add(Me.Panel17)
        Me.Panel2.Controls.Add(Me.Panel16)
        Me.Panel2.Controls.Add(Me.Panel14)
        Me.Panel2.Controls.Add(Me.Panel13)
        Me.Panel2.Controls.Add(Me.Panel12)
        Me.Panel2.Controls.Add(Me.Panel11)
        Me.Panel2.Controls.Add(Me.Label44)
        Me.Panel2.Controls.Add(Me.Label45)
        Me.Panel2.Controls.Add(Me.Panel9)
        Me.Panel2.Controls.Add(Me.Label43)
        Me.Panel2.Controls.Add(Me.Label42)
        Me.Panel2.Controls.Add(Me.Label41)
        Me.Panel2.Controls.Add(Me.Label40)
        Me.Panel2.Controls.Add(Me.Label39)
        Me.Panel2.Controls.Add(Me.Label38)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.Label36)
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Controls.Add(Me.Label32)
        Me.Panel2.Controls.Add(Me.Label29)
        Me.Panel2.Controls.Add(Me.Label30)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Panel7)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.GroupBox6)
        Me.Panel2.Controls.Add(Me.GroupBox4)
        Me.Panel2.Controls.Add(Me.GroupBox9)
        Me.Panel2.Controls.Add(Me.GroupBox8)
        Me.Panel2.Controls.Add(Me.GroupBox7)
        Me.Panel2.Controls.Add(Me.GroupBox5)
        Me.Panel2.Controls.Add(Me.GroupBox11)
        Me.Panel2.Controls.Add(Me.GroupBox12)
        Me.Panel2.Controls.Add(Me.GroupBox13)
        Me.Panel2.Controls.Add(Me.GroupBox14)
        Me.Panel2.Controls.Add(Me.GroupBox15)
        Me.Panel2.Controls.Add(Me.GroupBox17)
        Me.Panel2.Controls.Add(Me.GroupBox18)
        Me.Panel2.Controls.Add(Me.GroupBox19)
        Me.Panel2.Controls.Add(Me.GroupBox20)
        Me.Panel2.Controls.Add(Me.GroupBox21)
        Me.Panel2.Controls.Add(Me.GroupBox23)
        Me.Panel2.Controls.Add(Me.GroupBox24)
        Me.Panel2.Controls.Add(Me.GroupBox25)
        Me.Panel2.Controls.Add(Me.GroupBox26)
        Me.Panel2.Controls.Add(Me.GroupBox27)
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Controls.Add(Me.GroupBox29)
        Me.Panel2.Controls.Add(Me.GroupBox30)
        Me.Panel2.Controls.Add(Me.GroupBox31)
        Me.Panel2.Controls.Add(Me.GroupBox32)
        Me.Panel2.Controls.Add(Me.GroupBox33)
        Me.Panel2.Controls.Add(Me.GroupBox35)
        Me.Panel2.Controls.Add(Me.GroupBox36)
        Me.Panel2.Controls.Add(Me.GroupBox37)
        Me.Panel2.Controls.Add(Me.GroupBox38)
        Me.Panel2.Controls.Add(Me.GroupBox39)
        Me.Panel2.Controls.Add(Me.Panel10)
        Me.Panel2.Controls.Add(Me.Panel19)
        Me.Panel2.Controls.Add(Me.Label52)
        Me.Panel2.Controls.Add(Me.Panel8)
        Me.Panel2.Controls.Add(Me.GroupBox10)
        Me.Panel2.Controls.Add(Me.GroupBox16)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.GroupBox22)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.GroupBox28)
        Me.Panel2.Controls.Add(Me.GroupBox34)
        Me.Panel2.Controls.Add(Me.Panel6)
        Me.Panel2.Location = New System.Drawing.Point(72, 129)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(544, 585)
        Me.Panel2.TabIndex = 15
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label105.Location = New System.Drawing.Point(448, 458)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(80, 12)
        Me.Label105.TabIndex = 148
        Me.Label105.Text = "Label105"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label104.Location = New System.Drawing.Point(448, 442)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(80, 12)
        Me.Label104.TabIndex = 147
        Me.Label104.Text = "Label104"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label103.Location = New System.Drawing.Point(176, 474)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(80, 12)
        Me.Label103.TabIndex = 146
        Me.Label103.Text = "Label103"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label102.Location = New System.Drawing.Point(176, 458)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(80, 12)
        Me.Label102.TabIndex = 145
        Me.Label102.Text = "Label102"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label101.Location = New System.Drawing.Point(176, 442)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(80, 12)
        Me.Label101.TabIndex = 144
        Me.Label101.Text = "Label101"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label100.Location = New System.Drawing.Point(456, 370)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(72, 12)
        Me.Label100.TabIndex = 143
        Me.Label100.Text = "Label100"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label99.Location = New System.Drawing.Point(456, 354)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(72, 12)
        Me.Label99.TabIndex = 142
        Me.Label99.Text = "Label99"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label98.Location = New System.Drawing.Point(456, 322)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(72, 12)
        Me.Label98.TabIndex = 141
        Me.Label98.Text = "Label98"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label97.Location = New System.Drawing.Point(456, 306)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(72, 12)
        Me.Label97.TabIndex = 140
        Me.Label97.Text = "Label97"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label96.Location = New System.Drawing.Point(176, 386)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(80, 12)
        Me.Label96.TabIndex = 139
        Me.Label96.Text = "Label96"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label95.Location = New System.Drawing.Point(176, 370)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(80, 12)
        Me.Label95.TabIndex = 138
        Me.Label95.Text = "Label95"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label94.Location = New System.Drawing.Point(176, 354)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(80, 12)
        Me.Label94.TabIndex = 137
        Me.Label94.Text = "Label94"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label93.Location = New System.Drawing.Point(176, 338)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(80, 12)
        Me.Label93.TabIndex = 136
        Me.Label93.Text = "Label93"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label92.Location = New System.Drawing.Point(176, 322)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(80, 12)
        Me.Label92.TabIndex = 135
        Me.Label92.Text = "Label92"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label91.Location = New System.Drawing.Point(176, 306)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(80, 12)
        Me.Label91.TabIndex = 134
        Me.Label91.Text = "Label91"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label35.Location = New System.Drawing.Point(176, 290)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(80, 12)
        Me.Label35.TabIndex = 133
        Me.Label35.Text = "Label35"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox3
        '
        Me.CheckBox3.Enabled = False
        Me.CheckBox3.Location = New System.Drawing.Point(8, 560)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox3.TabIndex = 132
        Me.CheckBox3.Text = "CheckBox3"
        '
        'CheckBox2
        '
        Me.CheckBox2.Enabled = False
        Me.CheckBox2.Location = New System.Drawing.Point(8, 544)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox2.TabIndex = 131
        Me.CheckBox2.Text = "CheckBox2"
        '
        'CheckBox1
        '
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.Location = New System.Drawing.Point(8, 528)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox1.TabIndex = 130
        Me.CheckBox1.Text = "CheckBox1"
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label58.Location = New System.Drawing.Point(32, 559)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(120, 16)
        Me.Label58.TabIndex = 129
        Me.Label58.Text = "Fotovoltaico"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label59.Location = New System.Drawing.Point(32, 543)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(128, 16)
        Me.Label59.TabIndex = 128
        Me.Label59.Text = "Solare termico"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label60.Location = New System.Drawing.Point(32, 527)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(120, 16)
        Me.Label60.TabIndex = 127
        Me.Label60.Text = "Biomasse"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label57.Location = New System.Drawing.Point(280, 456)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(160, 16)
        Me.Label57.TabIndex = 126
        Me.Label57.Text = "Tipo di combustibile/vettore"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.GroupBox59)
        Me.Panel29.Location = New System.Drawing.Point(256, 424)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(21, 64)
        Me.Panel29.TabIndex = 125
        '
        'GroupBox59
        '
        Me.GroupBox59.Location = New System.Drawing.Point(16, -8)
        Me.GroupBox59.Name = "GroupBox59"
        Me.GroupBox59.Size = New System.Drawing.Size(104, 168)
        Me.GroupBox59.TabIndex = 0
        Me.GroupBox59.TabStop = False
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.GroupBox57)
        Me.Panel27.Location = New System.Drawing.Point(448, 456)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(80, 16)
        Me.Panel27.TabIndex = 124
        '
        'GroupBox57
        '
        Me.GroupBox57.Location = New System.Drawing.Point(-72, 8)
        Me.GroupBox57.Name = "GroupBox57"
        Me.GroupBox57.Size = New System.Drawing.Size(600, 24)
        Me.GroupBox57.TabIndex = 0
        Me.GroupBox57.TabStop = False
        Me.GroupBox57.Text = "GroupBox1"
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.GroupBox58)
        Me.Panel28.Location = New System.Drawing.Point(448, 440)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(80, 16)
        Me.Panel28.TabIndex = 123
        '
        'GroupBox58
        '
        Me.GroupBox58.Location = New System.Drawing.Point(-72, 8)
        Me.GroupBox58.Name = "GroupBox58"
        Me.GroupBox58.Size = New System.Drawing.Size(600, 24)
        Me.GroupBox58.TabIndex = 0
        Me.GroupBox58.TabStop = False
        Me.GroupBox58.Text = "GroupBox1"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label56.Location = New System.Drawing.Point(280, 440)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(120, 16)
        Me.Label56.TabIndex = 122
        Me.Label56.Text = "Tipo di generatore"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.GroupBox54)
        Me.Panel24.Location = New System.Drawing.Point(176, 472)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(80, 16)
        Me.Panel24.TabIndex = 121
        '
        'GroupBox54
        '
        Me.GroupBox54.Location = New System.Drawing.Point(-72, 8)
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.Size = New System.Drawing.Size(600, 24)
        Me.GroupBox54.TabIndex = 0
        Me.GroupBox54.TabStop = False
        Me.GroupBox54.Text = "GroupBox1"
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.GroupBox55)
        Me.Panel25.Location = New System.Drawing.Point(176, 456)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(80, 16)
        Me.Panel25.TabIndex = 120
        '
        'GroupBox55
        '
        Me.GroupBox55.Location = New System.Drawing.Point(-72, 8)
        Me.GroupBox55.Name = "GroupBox55"
        Me.GroupBox55.Size = New System.Drawing.Size(600, 24)
        Me.GroupBox55.TabIndex = 0
        Me.GroupBox55.TabStop = False
        Me.GroupBox55.Text = "GroupBox1"
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.GroupBox56)
        Me.Panel26.Location = New System.Drawing.Point(176, 440)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(80, 16)
        Me.Panel26.TabIndex = 119
        '
        'GroupBox56
        '
        Me.GroupBox56.Location = New System.Drawing.Point(-72, 8)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Size = New System.Drawing.Size(600, 24)
        Me.GroupBox56.TabIndex = 0
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Text = "GroupBox1"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label53.Location = New System.Drawing.Point(8, 472)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(160, 16)
        Me.Label53.TabIndex = 118
        Me.Label53.Text = "Tipo di combustibile/vettore"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label54.Location = New System.Drawing.Point(8, 456)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(128, 16)
        Me.Label54.TabIndex = 117
        Me.Label54.Text = "Rendimento globale"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label55.Location = New System.Drawing.Point(8, 440)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(120, 16)
        Me.Label55.TabIndex = 116
        Me.Label55.Text = "Tipo di generatore"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label51.Location = New System.Drawing.Point(280, 288)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(96, 16)
        Me.Label51.TabIndex = 114
        Me.Label51.Text = "Perdite di calore"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label49.Location = New System.Drawing.Point(376, 368)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(80, 11)
        Me.Label49.TabIndex = 112
        Me.Label49.Text = "Apporti solari"
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.GroupBox52)
        Me.Panel22.Location = New System.Drawing.Point(376, 368)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(152, 16)
        Me.Panel22.TabIndex = 113
        '
        'GroupBox52
        '
        Me.GroupBox52.Location = New System.Drawing.Point(-72, 8)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Size = New System.Drawing.Size(600, 24)
        Me.GroupBox52.TabIndex = 0
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = "GroupBox1"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label50.Location = New System.Drawing.Point(376, 352)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(80, 11)
        Me.Label50.TabIndex = 110
        Me.Label50.Text = "Apporti interni"
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.GroupBox53)
        Me.Panel23.Location = New System.Drawing.Point(376, 352)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(152, 16)
        Me.Panel23.TabIndex = 111
        '
        'GroupBox53
        '
        Me.GroupBox53.Location = New System.Drawing.Point(-72, 8)
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.Size = New System.Drawing.Size(600, 24)
        Me.GroupBox53.TabIndex = 0
        Me.GroupBox53.TabStop = False
        Me.GroupBox53.Text = "GroupBox1"
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.GroupBox51)
        Me.Panel21.Location = New System.Drawing.Point(376, 336)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(152, 16)
        Me.Panel21.TabIndex = 109
        '
        'GroupBox51
        '
        Me.GroupBox51.Location = New System.Drawing.Point(-72, 8)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Size = New System.Drawing.Size(600, 24)
        Me.GroupBox51.TabIndex = 0
        Me.GroupBox51.TabStop = False
        Me.GroupBox51.Text = "GroupBox1"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label48.Location = New System.Drawing.Point(376, 320)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(80, 11)
        Me.Label48.TabIndex = 107
        Me.Label48.Text = "Ventilazione"
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.GroupBox50)
        Me.Panel20.Location = New System.Drawing.Point(376, 320)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(152, 16)
        Me.Panel20.TabIndex = 108
        '
        'GroupBox50
        '
        Me.GroupBox50.Location = New System.Drawing.Point(-72, 8)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Size = New System.Drawing.Size(600, 24)
        Me.GroupBox50.TabIndex = 0
        Me.GroupBox50.TabStop = False
        Me.GroupBox50.Text = "GroupBox1"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label46.Location = New System.Drawing.Point(504, 288)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(8, 8)
        Me.Label46.TabIndex = 105
        Me.Label46.Text = "2"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label47.Location = New System.Drawing.Point(472, 294)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(48, 8)
        Me.Label47.TabIndex = 104
        Me.Label47.Text = "kWh/m  "
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.GroupBox48)
        Me.Panel18.Location = New System.Drawing.Point(256, 264)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(24, 136)
        Me.Panel18.TabIndex = 103
        '
        'GroupBox48
        '
        Me.GroupBox48.Location = New System.Drawing.Point(16, -8)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(104, 168)
        Me.GroupBox48.TabIndex = 0
        Me.GroupBox48.TabStop = False
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.GroupBox47)
        Me.Panel17.Location = New System.Drawing.Point(176, 384)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(80, 16)
        Me.Panel17.TabIndex = 102
        '
        'GroupBox47
        '
        Me.GroupBox47.Location = New System.Drawing.Point(-72, 8)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(600, 24)
        Me.GroupBox47.TabIndex = 0
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "GroupBox1"
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.GroupBox46)
        Me.Panel16.Location = New System.Drawing.Point(176, 368)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(80, 16)
        Me.Panel16.TabIndex = 101
        '
        'GroupBox46
        '
        Me.GroupBox46.Location = New System.Drawing.Point(-72, 8)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(600, 24)
        Me.GroupBox46.TabIndex = 0
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "GroupBox1"
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.GroupBox45)
        Me.Panel14.Location = New System.Drawing.Point(176, 352)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(80, 16)
        Me.Panel14.TabIndex = 100
        '
        'GroupBox45
        '
        Me.GroupBox45.Location = New System.Drawing.Point(-72, 8)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(600, 24)
        Me.GroupBox45.TabIndex = 0
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "GroupBox1"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.GroupBox44)
        Me.Panel13.Location = New System.Drawing.Point(176, 336)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(80, 16)
        Me.Panel13.TabIndex = 99
        '
        'GroupBox44
        '
        Me.GroupBox44.Location = New System.Drawing.Point(-72, 8)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(600, 24)
        Me.GroupBox44.TabIndex = 0
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "GroupBox1"
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.GroupBox43)
        Me.Panel12.Location = New System.Drawing.Point(176, 320)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(80, 16)
        Me.Panel12.TabIndex = 98
        '
        'GroupBox43
        '
        Me.GroupBox43.Location = New System.Drawing.Point(-72, 8)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(600, 24)
        Me.GroupBox43.TabIndex = 0
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "GroupBox1"
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.GroupBox42)
        Me.Panel11.Location = New System.Drawing.Point(176, 304)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(80, 16)
        Me.Panel11.TabIndex = 97
        '
        'GroupBox42
        '
        Me.GroupBox42.Location = New System.Drawing.Point(-72, 8)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(600, 24)
        Me.GroupBox42.TabIndex = 0
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "GroupBox1"
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label44.Location = New System.Drawing.Point(221, 270)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(8, 8)
        Me.Label44.TabIndex = 95
        Me.Label44.Text = "2"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label45.Location = New System.Drawing.Point(200, 276)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(48, 8)
        Me.Label45.TabIndex = 94
        Me.Label45.Text = "W/m  K"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.GroupBox40)
        Me.Panel9.Location = New System.Drawing.Point(176, 288)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(80, 16)
        Me.Panel9.TabIndex = 93
        '
        'GroupBox40
        '
        Me.GroupBox40.Location = New System.Drawing.Point(-72, 8)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(600, 24)
        Me.GroupBox40.TabIndex = 0
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "GroupBox1"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label43.Location = New System.Drawing.Point(8, 384)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(96, 16)
        Me.Label43.TabIndex = 92
        Me.Label43.Text = "Serramenti"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label42.Location = New System.Drawing.Point(8, 368)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(120, 16)
        Me.Label42.TabIndex = 91
        Me.Label42.Text = "Solaio verso terra"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label41.Location = New System.Drawing.Point(8, 352)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(96, 16)
        Me.Label41.TabIndex = 90
        Me.Label41.Text = "Solaio cantina"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label40.Location = New System.Drawing.Point(8, 336)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(96, 16)
        Me.Label40.TabIndex = 89
        Me.Label40.Text = "Solaio sottotetto"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label39.Location = New System.Drawing.Point(8, 320)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(96, 16)
        Me.Label39.TabIndex = 88
        Me.Label39.Text = "Vano scale"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label38.Location = New System.Drawing.Point(8, 304)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(96, 16)
        Me.Label38.TabIndex = 87
        Me.Label38.Text = "Copertura"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label37.Location = New System.Drawing.Point(8, 288)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(96, 16)
        Me.Label37.TabIndex = 86
        Me.Label37.Text = "Pareti verticali"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label36.Location = New System.Drawing.Point(480, 224)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(40, 16)
        Me.Label36.TabIndex = 78
        Me.Label36.Text = "-"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label31.Location = New System.Drawing.Point(512, 160)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(8, 8)
        Me.Label31.TabIndex = 63
        Me.Label31.Text = "2"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label32.Location = New System.Drawing.Point(480, 160)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(40, 16)
        Me.Label32.TabIndex = 62
        Me.Label32.Text = "kWh/m  "
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label29.Location = New System.Drawing.Point(512, 128)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(8, 8)
        Me.Label29.TabIndex = 55
        Me.Label29.Text = "2"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label30.Location = New System.Drawing.Point(480, 128)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(40, 16)
        Me.Label30.TabIndex = 54
        Me.Label30.Text = "kWh/m  "
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label27.Location = New System.Drawing.Point(512, 96)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(8, 8)
        Me.Label27.TabIndex = 47
        Me.Label27.Text = "2"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label28.Location = New System.Drawing.Point(480, 96)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(40, 16)
        Me.Label28.TabIndex = 46
        Me.Label28.Text = "kWh/m  "
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label26.Location = New System.Drawing.Point(488, 32)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(24, 16)
        Me.Label26.TabIndex = 44
        Me.Label26.Text = "U.M."
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label25.Location = New System.Drawing.Point(400, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(56, 16)
        Me.Label25.TabIndex = 43
        Me.Label25.Text = "Totale"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label24.Location = New System.Drawing.Point(312, 32)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(88, 16)
        Me.Label24.TabIndex = 42
        Me.Label24.Text = "Energia Elettrica"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label23.Location = New System.Drawing.Point(256, 32)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 16)
        Me.Label23.TabIndex = 41
        Me.Label23.Text = "ACS"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label22.Location = New System.Drawing.Point(176, 32)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 16)
        Me.Label22.TabIndex = 40
        Me.Label22.Text = "Raffrescamento"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label21.Location = New System.Drawing.Point(104, 32)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 16)
        Me.Label21.TabIndex = 39
        Me.Label21.Text = "Riscaldamento"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label20.Location = New System.Drawing.Point(96, 196)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(8, 16)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "2"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label19.Location = New System.Drawing.Point(8, 216)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(96, 24)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "Combustibile"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label18.Location = New System.Drawing.Point(8, 184)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(96, 24)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "Emissioni di CO"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label15.Location = New System.Drawing.Point(8, 90)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(96, 22)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "Energia Fornita"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label3.Location = New System.Drawing.Point(8, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 24)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "Energia Netta"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.GroupBox2)
        Me.Panel7.Location = New System.Drawing.Point(16, 480)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(512, 24)
        Me.Panel7.TabIndex = 30
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(-72, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(600, 24)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox1"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Green
        Me.Label14.Location = New System.Drawing.Point(8, 504)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(184, 16)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "Utilizzo di Fonti Rinnovabili"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Green
        Me.Label13.Location = New System.Drawing.Point(280, 416)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(216, 16)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "Impianto di Acqua Calda Sanitaria"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Green
        Me.Label12.Location = New System.Drawing.Point(8, 416)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(184, 16)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "Impianto di Riscaldamento"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Green
        Me.Label8.Location = New System.Drawing.Point(280, 264)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(232, 16)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Bilancio termico per riscaldamento"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Green
        Me.Label7.Location = New System.Drawing.Point(8, 264)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(144, 16)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Trasmittanze termiche"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label2.Location = New System.Drawing.Point(376, 304)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 11)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Trasmissione"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Indicatori Prestazionali"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label9.Location = New System.Drawing.Point(480, 62)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 16)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "kWh/m  "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label61)
        Me.GroupBox6.Location = New System.Drawing.Point(104, 48)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox6.TabIndex = 31
        Me.GroupBox6.TabStop = False
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label61.Location = New System.Drawing.Point(8, 14)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(56, 16)
        Me.Label61.TabIndex = 0
        Me.Label61.Text = "Label61"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label63)
        Me.GroupBox4.Location = New System.Drawing.Point(248, 48)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox4.TabIndex = 33
        Me.GroupBox4.TabStop = False
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label63.Location = New System.Drawing.Point(8, 14)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(56, 16)
        Me.Label63.TabIndex = 1
        Me.Label63.Text = "Label63"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label65)
        Me.GroupBox9.Location = New System.Drawing.Point(392, 48)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox9.TabIndex = 35
        Me.GroupBox9.TabStop = False
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label65.Location = New System.Drawing.Point(8, 14)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(56, 16)
        Me.Label65.TabIndex = 1
        Me.Label65.Text = "-"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label64)
        Me.GroupBox8.Location = New System.Drawing.Point(320, 48)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox8.TabIndex = 34
        Me.GroupBox8.TabStop = False
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label64.Location = New System.Drawing.Point(8, 14)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(56, 16)
        Me.Label64.TabIndex = 1
        Me.Label64.Text = "Label64"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label62)
        Me.GroupBox7.Location = New System.Drawing.Point(176, 48)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox7.TabIndex = 32
        Me.GroupBox7.TabStop = False
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label62.Location = New System.Drawing.Point(8, 14)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(56, 16)
        Me.Label62.TabIndex = 1
        Me.Label62.Text = "Label62"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(464, 48)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox5.TabIndex = 45
        Me.GroupBox5.TabStop = False
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label68)
        Me.GroupBox11.Location = New System.Drawing.Point(248, 80)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox11.TabIndex = 50
        Me.GroupBox11.TabStop = False
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label68.Location = New System.Drawing.Point(8, 14)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(56, 16)
        Me.Label68.TabIndex = 1
        Me.Label68.Text = "Label68"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label70)
        Me.GroupBox12.Location = New System.Drawing.Point(392, 80)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox12.TabIndex = 52
        Me.GroupBox12.TabStop = False
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label70.Location = New System.Drawing.Point(8, 14)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(56, 16)
        Me.Label70.TabIndex = 1
        Me.Label70.Text = "-"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label69)
        Me.GroupBox13.Location = New System.Drawing.Point(320, 80)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox13.TabIndex = 51
        Me.GroupBox13.TabStop = False
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label69.Location = New System.Drawing.Point(8, 14)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(56, 16)
        Me.Label69.TabIndex = 1
        Me.Label69.Text = "Label69"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label67)
        Me.GroupBox14.Location = New System.Drawing.Point(176, 80)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox14.TabIndex = 49
        Me.GroupBox14.TabStop = False
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label67.Location = New System.Drawing.Point(8, 14)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(56, 16)
        Me.Label67.TabIndex = 1
        Me.Label67.Text = "-"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox15
        '
        Me.GroupBox15.Location = New System.Drawing.Point(464, 80)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox15.TabIndex = 53
        Me.GroupBox15.TabStop = False
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label73)
        Me.GroupBox17.Location = New System.Drawing.Point(248, 112)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox17.TabIndex = 58
        Me.GroupBox17.TabStop = False
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label73.Location = New System.Drawing.Point(8, 14)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(56, 16)
        Me.Label73.TabIndex = 1
        Me.Label73.Text = "Label73"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label75)
        Me.GroupBox18.Location = New System.Drawing.Point(392, 112)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox18.TabIndex = 60
        Me.GroupBox18.TabStop = False
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label75.Location = New System.Drawing.Point(8, 14)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(56, 16)
        Me.Label75.TabIndex = 1
        Me.Label75.Text = "Label75"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label74)
        Me.GroupBox19.Location = New System.Drawing.Point(320, 112)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox19.TabIndex = 59
        Me.GroupBox19.TabStop = False
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label74.Location = New System.Drawing.Point(8, 14)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(56, 16)
        Me.Label74.TabIndex = 1
        Me.Label74.Text = "Label74"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label72)
        Me.GroupBox20.Location = New System.Drawing.Point(176, 112)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox20.TabIndex = 57
        Me.GroupBox20.TabStop = False
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label72.Location = New System.Drawing.Point(8, 14)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(56, 16)
        Me.Label72.TabIndex = 1
        Me.Label72.Text = "-"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox21
        '
        Me.GroupBox21.Location = New System.Drawing.Point(464, 112)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox21.TabIndex = 61
        Me.GroupBox21.TabStop = False
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.Label78)
        Me.GroupBox23.Location = New System.Drawing.Point(248, 144)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox23.TabIndex = 66
        Me.GroupBox23.TabStop = False
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label78.Location = New System.Drawing.Point(8, 14)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(56, 16)
        Me.Label78.TabIndex = 1
        Me.Label78.Text = "Label78"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Label80)
        Me.GroupBox24.Location = New System.Drawing.Point(392, 144)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox24.TabIndex = 68
        Me.GroupBox24.TabStop = False
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label80.Location = New System.Drawing.Point(8, 14)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(56, 16)
        Me.Label80.TabIndex = 1
        Me.Label80.Text = "Label80"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.Label79)
        Me.GroupBox25.Location = New System.Drawing.Point(320, 144)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox25.TabIndex = 67
        Me.GroupBox25.TabStop = False
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label79.Location = New System.Drawing.Point(8, 14)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(56, 16)
        Me.Label79.TabIndex = 1
        Me.Label79.Text = "Label79"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.Label77)
        Me.GroupBox26.Location = New System.Drawing.Point(176, 144)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox26.TabIndex = 65
        Me.GroupBox26.TabStop = False
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label77.Location = New System.Drawing.Point(8, 14)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(56, 16)
        Me.Label77.TabIndex = 1
        Me.Label77.Text = "-"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox27
        '
        Me.GroupBox27.Location = New System.Drawing.Point(464, 144)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox27.TabIndex = 69
        Me.GroupBox27.TabStop = False
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label33.Location = New System.Drawing.Point(512, 192)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(8, 8)
        Me.Label33.TabIndex = 71
        Me.Label33.Text = "2"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label34.Location = New System.Drawing.Point(488, 192)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(24, 16)
        Me.Label34.TabIndex = 70
        Me.Label34.Text = "kg/m  "
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.Label83)
        Me.GroupBox29.Location = New System.Drawing.Point(248, 176)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox29.TabIndex = 74
        Me.GroupBox29.TabStop = False
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label83.Location = New System.Drawing.Point(8, 14)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(56, 16)
        Me.Label83.TabIndex = 1
        Me.Label83.Text = "Label83"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.Label85)
        Me.GroupBox30.Location = New System.Drawing.Point(392, 176)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox30.TabIndex = 76
        Me.GroupBox30.TabStop = False
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label85.Location = New System.Drawing.Point(8, 14)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(56, 16)
        Me.Label85.TabIndex = 1
        Me.Label85.Text = "Label85"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.Label84)
        Me.GroupBox31.Location = New System.Drawing.Point(320, 176)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox31.TabIndex = 75
        Me.GroupBox31.TabStop = False
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label84.Location = New System.Drawing.Point(8, 14)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(56, 16)
        Me.Label84.TabIndex = 1
        Me.Label84.Text = "Label84"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.Label82)
        Me.GroupBox32.Location = New System.Drawing.Point(176, 176)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox32.TabIndex = 73
        Me.GroupBox32.TabStop = False
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label82.Location = New System.Drawing.Point(8, 14)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(56, 16)
        Me.Label82.TabIndex = 1
        Me.Label82.Text = "-"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox33
        '
        Me.GroupBox33.Location = New System.Drawing.Point(464, 176)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox33.TabIndex = 77
        Me.GroupBox33.TabStop = False
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.Label88)
        Me.GroupBox35.Location = New System.Drawing.Point(248, 208)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox35.TabIndex = 82
        Me.GroupBox35.TabStop = False
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label88.Location = New System.Drawing.Point(8, 14)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(56, 16)
        Me.Label88.TabIndex = 1
        Me.Label88.Text = "-"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.Label90)
        Me.GroupBox36.Location = New System.Drawing.Point(392, 208)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox36.TabIndex = 84
        Me.GroupBox36.TabStop = False
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label90.Location = New System.Drawing.Point(8, 14)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(56, 16)
        Me.Label90.TabIndex = 1
        Me.Label90.Text = "-"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.Label89)
        Me.GroupBox37.Location = New System.Drawing.Point(320, 208)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox37.TabIndex = 83
        Me.GroupBox37.TabStop = False
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label89.Location = New System.Drawing.Point(8, 14)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(56, 16)
        Me.Label89.TabIndex = 1
        Me.Label89.Text = "-"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.Label87)
        Me.GroupBox38.Location = New System.Drawing.Point(176, 208)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox38.TabIndex = 81
        Me.GroupBox38.TabStop = False
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label87.Location = New System.Drawing.Point(8, 14)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(56, 16)
        Me.Label87.TabIndex = 1
        Me.Label87.Text = "-"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox39
        '
        Me.GroupBox39.Location = New System.Drawing.Point(464, 208)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox39.TabIndex = 85
        Me.GroupBox39.TabStop = False
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.GroupBox41)
        Me.Panel10.Location = New System.Drawing.Point(176, 272)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(80, 16)
        Me.Panel10.TabIndex = 96
        '
        'GroupBox41
        '
        Me.GroupBox41.Location = New System.Drawing.Point(-72, 8)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(600, 24)
        Me.GroupBox41.TabIndex = 0
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "GroupBox1"
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.GroupBox49)
        Me.Panel19.Location = New System.Drawing.Point(376, 304)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(152, 16)
        Me.Panel19.TabIndex = 106
        '
        'GroupBox49
        '
        Me.GroupBox49.Location = New System.Drawing.Point(-72, 8)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(600, 24)
        Me.GroupBox49.TabIndex = 0
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "GroupBox1"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label52.Location = New System.Drawing.Point(280, 336)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(104, 16)
        Me.Label52.TabIndex = 115
        Me.Label52.Text = "Guadagni termici"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.GroupBox3)
        Me.Panel8.Location = New System.Drawing.Point(16, 392)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(512, 16)
        Me.Panel8.TabIndex = 11
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(-72, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(600, 24)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox1"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label66)
        Me.GroupBox10.Location = New System.Drawing.Point(104, 80)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox10.TabIndex = 48
        Me.GroupBox10.TabStop = False
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label66.Location = New System.Drawing.Point(8, 14)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(56, 16)
        Me.Label66.TabIndex = 1
        Me.Label66.Text = "Label66"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label71)
        Me.GroupBox16.Location = New System.Drawing.Point(104, 112)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox16.TabIndex = 56
        Me.GroupBox16.TabStop = False
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label71.Location = New System.Drawing.Point(8, 14)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(56, 16)
        Me.Label71.TabIndex = 1
        Me.Label71.Text = "Label71"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label16.Location = New System.Drawing.Point(8, 120)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 24)
        Me.Label16.TabIndex = 34
        Me.Label16.Text = "Energia Primaria Totale"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label76)
        Me.GroupBox22.Location = New System.Drawing.Point(104, 144)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox22.TabIndex = 64
        Me.GroupBox22.TabStop = False
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label76.Location = New System.Drawing.Point(8, 14)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(56, 16)
        Me.Label76.TabIndex = 1
        Me.Label76.Text = "Label76"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label17.Location = New System.Drawing.Point(8, 152)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(112, 24)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "Energia Primaria non Rinnovabile"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Label81)
        Me.GroupBox28.Location = New System.Drawing.Point(104, 176)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox28.TabIndex = 72
        Me.GroupBox28.TabStop = False
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label81.Location = New System.Drawing.Point(8, 14)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(56, 16)
        Me.Label81.TabIndex = 1
        Me.Label81.Text = "Label81"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.Label86)
        Me.GroupBox34.Location = New System.Drawing.Point(104, 208)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(72, 36)
        Me.GroupBox34.TabIndex = 80
        Me.GroupBox34.TabStop = False
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label86.Location = New System.Drawing.Point(8, 14)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(56, 16)
        Me.Label86.TabIndex = 1
        Me.Label86.Text = "-"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.GroupBox1)
        Me.Panel6.Location = New System.Drawing.Point(16, 240)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(512, 16)
        Me.Panel6.TabIndex = 29
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(-72, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(600, 24)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Controls.Add(Me.PictureBox4)
        Me.Panel5.Controls.Add(Me.PictureBox1)
        Me.Panel5.Location = New System.Drawing.Point(527, 2)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(89, 73)
        Me.Panel5.TabIndex = 16
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(0, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 16)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Edificio"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(20, 4)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(16, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(56, 56)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Location = New System.Drawing.Point(0, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(64, 712)
        Me.Panel1.TabIndex = 14
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Beige
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(0, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(32, 32)
        Me.Button2.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Beige
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(32, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(32, 32)
        Me.Button1.TabIndex = 3
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(8, 152)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(56, 400)
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'Form6
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(616, 717)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Certificato energetico 2/3"
        Me.Panel15.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox38.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox34.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region


End Class

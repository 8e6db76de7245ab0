Partial Public Class Form16
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    ''' <summary>
    ''' Control fields stay Nothing until InitializeComponent assigns them, so it must run first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form16))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.RadioButton32 = New System.Windows.Forms.RadioButton()
        Me.RadioButton33 = New System.Windows.Forms.RadioButton()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.RadioButton30 = New System.Windows.Forms.RadioButton()
        Me.RadioButton31 = New System.Windows.Forms.RadioButton()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.RadioButton29 = New System.Windows.Forms.RadioButton()
        Me.RadioButton27 = New System.Windows.Forms.RadioButton()
        Me.RadioButton28 = New System.Windows.Forms.RadioButton()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(680, 24)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(32, 32)
        Me.Button1.TabIndex = 95
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(200, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(416, 23)
        Me.Label22.TabIndex = 192
        Me.Label22.Text = "1. DATI IDENTIFICATIVI DEL SOGGETTO CHE HA SOSTENUTO LE SPESE"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 312)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(168, 24)
        Me.Label8.TabIndex = 186
        Me.Label8.Text = "Denominazione"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 192)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(168, 23)
        Me.Label7.TabIndex = 185
        Me.Label7.Text = "Titolo a cui sono stati fatti i lavori"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(192, 360)
        Me.TextBox7.MaxLength = 254
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(448, 20)
        Me.TextBox7.TabIndex = 184
        Me.TextBox7.Text = ""
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(192, 336)
        Me.TextBox8.MaxLength = 254
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(448, 20)
        Me.TextBox8.TabIndex = 183
        Me.TextBox8.Text = ""
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(192, 312)
        Me.TextBox9.MaxLength = 254
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(448, 20)
        Me.TextBox9.TabIndex = 182
        Me.TextBox9.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(32, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 24)
        Me.Label4.TabIndex = 178
        Me.Label4.Text = "Sesso"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(192, 144)
        Me.TextBox5.MaxLength = 254
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(96, 20)
        Me.TextBox5.TabIndex = 177
        Me.TextBox5.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(64, 144)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 23)
        Me.Label5.TabIndex = 176
        Me.Label5.Text = "Data di nascita"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(192, 120)
        Me.TextBox6.MaxLength = 254
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(448, 20)
        Me.TextBox6.TabIndex = 175
        Me.TextBox6.Text = ""
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(168, 24)
        Me.Label6.TabIndex = 174
        Me.Label6.Text = "Comune di nascita"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(192, 96)
        Me.TextBox3.MaxLength = 254
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(448, 20)
        Me.TextBox3.TabIndex = 173
        Me.TextBox3.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(168, 23)
        Me.Label3.TabIndex = 172
        Me.Label3.Text = "Nome"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(192, 72)
        Me.TextBox2.MaxLength = 254
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(448, 20)
        Me.TextBox2.TabIndex = 171
        Me.TextBox2.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(168, 24)
        Me.Label2.TabIndex = 170
        Me.Label2.Text = "Cognome"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(192, 48)
        Me.TextBox1.MaxLength = 254
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(448, 20)
        Me.TextBox1.TabIndex = 169
        Me.TextBox1.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 23)
        Me.Label1.TabIndex = 168
        Me.Label1.Text = "Codice fiscale"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(184, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(8, 248)
        Me.Panel1.TabIndex = 189
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(80, 336)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 24)
        Me.Label9.TabIndex = 187
        Me.Label9.Text = "Partita IVA"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(56, 360)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 24)
        Me.Label10.TabIndex = 188
        Me.Label10.Text = "Sede sociale"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox10)
        Me.GroupBox2.Controls.Add(Me.Panel5)
        Me.GroupBox2.Controls.Add(Me.Panel4)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Panel3)
        Me.GroupBox2.Controls.Add(Me.Panel2)
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.GroupBox2.Controls.Add(Me.TextBox4)
        Me.GroupBox2.Controls.Add(Me.TextBox7)
        Me.GroupBox2.Controls.Add(Me.TextBox8)
        Me.GroupBox2.Controls.Add(Me.TextBox9)
        Me.GroupBox2.Controls.Add(Me.TextBox5)
        Me.GroupBox2.Controls.Add(Me.TextBox6)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Panel1)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 24)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(656, 512)
        Me.GroupBox2.TabIndex = 193
        Me.GroupBox2.TabStop = False
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(192, 424)
        Me.TextBox10.MaxLength = 254
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(448, 20)
        Me.TextBox10.TabIndex = 198
        Me.TextBox10.Text = ""
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.GroupBox5)
        Me.Panel5.Location = New System.Drawing.Point(184, 424)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(8, 72)
        Me.Panel5.TabIndex = 197
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel4.Controls.Add(Me.RadioButton7)
        Me.Panel4.Controls.Add(Me.RadioButton8)
        Me.Panel4.Location = New System.Drawing.Point(192, 448)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(448, 56)
        Me.Panel4.TabIndex = 196
        '
        'RadioButton7
        '
        Me.RadioButton7.Location = New System.Drawing.Point(8, 32)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(104, 16)
        Me.RadioButton7.TabIndex = 191
        Me.RadioButton7.Text = "condominio"
        '
        'RadioButton8
        '
        Me.RadioButton8.Location = New System.Drawing.Point(8, 8)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(104, 16)
        Me.RadioButton8.TabIndex = 190
        Me.RadioButton8.Text = "amministratore"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 448)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(168, 32)
        Me.Label13.TabIndex = 195
        Me.Label13.Text = "Soggetto che trasmette la scheda informativa"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 424)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(168, 24)
        Me.Label12.TabIndex = 194
        Me.Label12.Text = "Codice fiscale del condominio"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(16, 400)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(392, 16)
        Me.Label11.TabIndex = 193
        Me.Label11.Text = "Se gli interventi riguardano parti comuni condominiali, occorre indicare:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.GroupBox3)
        Me.Panel3.Location = New System.Drawing.Point(184, 288)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(8, 96)
        Me.Panel3.TabIndex = 192
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel2.Controls.Add(Me.RadioButton5)
        Me.Panel2.Controls.Add(Me.RadioButton4)
        Me.Panel2.Controls.Add(Me.RadioButton3)
        Me.Panel2.Location = New System.Drawing.Point(192, 192)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(448, 80)
        Me.Panel2.TabIndex = 191
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(8, 56)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(104, 16)
        Me.RadioButton5.TabIndex = 192
        Me.RadioButton5.Text = "contitolare"
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(8, 32)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(104, 16)
        Me.RadioButton4.TabIndex = 191
        Me.RadioButton4.Text = "detentore"
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(8, 8)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(104, 16)
        Me.RadioButton3.TabIndex = 190
        Me.RadioButton3.Text = "possessore"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(16, 280)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(136, 24)
        Me.RadioButton2.TabIndex = 190
        Me.RadioButton2.Text = "Persona giuridica"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(16, 16)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabIndex = 189
        Me.RadioButton1.Text = "Persona fisica"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(192, 168)
        Me.TextBox4.MaxLength = 254
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(96, 20)
        Me.TextBox4.TabIndex = 185
        Me.TextBox4.Text = ""
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(216, 552)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(424, 23)
        Me.Label14.TabIndex = 195
        Me.Label14.Text = "2. DATI IDENTIFICATIVI DELLA STRUTTURA OGGETTO DELL'INTERVENTO"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Controls.Add(Me.TextBox15)
        Me.GroupBox6.Controls.Add(Me.TextBox16)
        Me.GroupBox6.Controls.Add(Me.TextBox17)
        Me.GroupBox6.Controls.Add(Me.TextBox11)
        Me.GroupBox6.Controls.Add(Me.TextBox12)
        Me.GroupBox6.Controls.Add(Me.TextBox13)
        Me.GroupBox6.Controls.Add(Me.TextBox14)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.Panel6)
        Me.GroupBox6.Location = New System.Drawing.Point(16, 552)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(656, 240)
        Me.GroupBox6.TabIndex = 196
        Me.GroupBox6.TabStop = False
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(8, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(168, 23)
        Me.Label24.TabIndex = 206
        Me.Label24.Text = "Ubicazione dell'edificio"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(8, 109)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(168, 23)
        Me.Label23.TabIndex = 205
        Me.Label23.Text = "Dati catastali"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(8, 184)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(168, 24)
        Me.Label19.TabIndex = 203
        Me.Label19.Text = "Particella"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(8, 160)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(168, 23)
        Me.Label20.TabIndex = 202
        Me.Label20.Text = "Foglio"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(8, 208)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(168, 23)
        Me.Label21.TabIndex = 204
        Me.Label21.Text = "Subalterno"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(192, 208)
        Me.TextBox15.MaxLength = 254
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(448, 20)
        Me.TextBox15.TabIndex = 201
        Me.TextBox15.Text = ""
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(192, 184)
        Me.TextBox16.MaxLength = 254
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(448, 20)
        Me.TextBox16.TabIndex = 200
        Me.TextBox16.Text = ""
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(192, 160)
        Me.TextBox17.MaxLength = 254
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(448, 20)
        Me.TextBox17.TabIndex = 199
        Me.TextBox17.Text = ""
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(192, 136)
        Me.TextBox11.MaxLength = 254
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(448, 20)
        Me.TextBox11.TabIndex = 197
        Me.TextBox11.Text = ""
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(192, 88)
        Me.TextBox12.MaxLength = 254
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(448, 20)
        Me.TextBox12.TabIndex = 195
        Me.TextBox12.Text = ""
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(192, 64)
        Me.TextBox13.MaxLength = 254
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(448, 20)
        Me.TextBox13.TabIndex = 193
        Me.TextBox13.Text = ""
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(192, 40)
        Me.TextBox14.MaxLength = 254
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(448, 20)
        Me.TextBox14.TabIndex = 191
        Me.TextBox14.Text = ""
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(8, 64)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(168, 24)
        Me.Label15.TabIndex = 192
        Me.Label15.Text = "Via"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 136)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(168, 24)
        Me.Label16.TabIndex = 196
        Me.Label16.Text = "Codice ISTAT comune"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 40)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(168, 23)
        Me.Label17.TabIndex = 190
        Me.Label17.Text = "Comune  e provincia"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(8, 88)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(168, 23)
        Me.Label18.TabIndex = 194
        Me.Label18.Text = "CAP"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.GroupBox7)
        Me.Panel6.Location = New System.Drawing.Point(184, 24)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(8, 208)
        Me.Panel6.TabIndex = 198
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(216, 808)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(392, 23)
        Me.Label25.TabIndex = 197
        Me.Label25.Text = "3. IDENTIFICAZIONE DELLA TIPOLOGIA DI INTERVENTO ESEGUITO"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label104)
        Me.GroupBox8.Controls.Add(Me.TextBox48)
        Me.GroupBox8.Controls.Add(Me.Label105)
        Me.GroupBox8.Controls.Add(Me.Label103)
        Me.GroupBox8.Controls.Add(Me.Panel27)
        Me.GroupBox8.Controls.Add(Me.Label62)
        Me.GroupBox8.Controls.Add(Me.Label61)
        Me.GroupBox8.Controls.Add(Me.Label59)
        Me.GroupBox8.Controls.Add(Me.Label63)
        Me.GroupBox8.Controls.Add(Me.Panel24)
        Me.GroupBox8.Controls.Add(Me.TextBox40)
        Me.GroupBox8.Controls.Add(Me.TextBox41)
        Me.GroupBox8.Controls.Add(Me.Label65)
        Me.GroupBox8.Controls.Add(Me.Panel25)
        Me.GroupBox8.Controls.Add(Me.Label66)
        Me.GroupBox8.Controls.Add(Me.Panel26)
        Me.GroupBox8.Controls.Add(Me.Label67)
        Me.GroupBox8.Controls.Add(Me.Label52)
        Me.GroupBox8.Controls.Add(Me.Label29)
        Me.GroupBox8.Controls.Add(Me.TextBox36)
        Me.GroupBox8.Controls.Add(Me.Label50)
        Me.GroupBox8.Controls.Add(Me.Label51)
        Me.GroupBox8.Controls.Add(Me.Label53)
        Me.GroupBox8.Controls.Add(Me.Panel19)
        Me.GroupBox8.Controls.Add(Me.TextBox32)
        Me.GroupBox8.Controls.Add(Me.TextBox33)
        Me.GroupBox8.Controls.Add(Me.TextBox34)
        Me.GroupBox8.Controls.Add(Me.Label54)
        Me.GroupBox8.Controls.Add(Me.Label55)
        Me.GroupBox8.Controls.Add(Me.Panel20)
        Me.GroupBox8.Controls.Add(Me.Label56)
        Me.GroupBox8.Controls.Add(Me.Panel17)
        Me.GroupBox8.Controls.Add(Me.Label43)
        Me.GroupBox8.Controls.Add(Me.Label42)
        Me.GroupBox8.Controls.Add(Me.Panel16)
        Me.GroupBox8.Controls.Add(Me.Panel15)
        Me.GroupBox8.Controls.Add(Me.Label40)
        Me.GroupBox8.Controls.Add(Me.Label41)
        Me.GroupBox8.Controls.Add(Me.Panel14)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.Panel13)
        Me.GroupBox8.Controls.Add(Me.Label30)
        Me.GroupBox8.Controls.Add(Me.Panel11)
        Me.GroupBox8.Controls.Add(Me.TextBox18)
        Me.GroupBox8.Controls.Add(Me.TextBox19)
        Me.GroupBox8.Controls.Add(Me.TextBox20)
        Me.GroupBox8.Controls.Add(Me.Label36)
        Me.GroupBox8.Controls.Add(Me.Panel12)
        Me.GroupBox8.Controls.Add(Me.Label34)
        Me.GroupBox8.Controls.Add(Me.Label35)
        Me.GroupBox8.Controls.Add(Me.Panel10)
        Me.GroupBox8.Controls.Add(Me.Panel9)
        Me.GroupBox8.Controls.Add(Me.Panel8)
        Me.GroupBox8.Controls.Add(Me.Label26)
        Me.GroupBox8.Controls.Add(Me.TextBox22)
        Me.GroupBox8.Controls.Add(Me.TextBox23)
        Me.GroupBox8.Controls.Add(Me.TextBox24)
        Me.GroupBox8.Controls.Add(Me.Label32)
        Me.GroupBox8.Controls.Add(Me.Label33)
        Me.GroupBox8.Controls.Add(Me.Panel7)
        Me.GroupBox8.Controls.Add(Me.Label31)
        Me.GroupBox8.Controls.Add(Me.TextBox29)
        Me.GroupBox8.Controls.Add(Me.Label49)
        Me.GroupBox8.Controls.Add(Me.TextBox30)
        Me.GroupBox8.Controls.Add(Me.Label48)
        Me.GroupBox8.Controls.Add(Me.Label47)
        Me.GroupBox8.Controls.Add(Me.TextBox31)
        Me.GroupBox8.Controls.Add(Me.Panel18)
        Me.GroupBox8.Controls.Add(Me.Label37)
        Me.GroupBox8.Controls.Add(Me.Label38)
        Me.GroupBox8.Controls.Add(Me.Label28)
        Me.GroupBox8.Controls.Add(Me.TextBox37)
        Me.GroupBox8.Controls.Add(Me.Panel21)
        Me.GroupBox8.Controls.Add(Me.Label57)
        Me.GroupBox8.Controls.Add(Me.Panel22)
        Me.GroupBox8.Controls.Add(Me.Label58)
        Me.GroupBox8.Controls.Add(Me.Label170)
        Me.GroupBox8.Controls.Add(Me.Label171)
        Me.GroupBox8.Controls.Add(Me.Label77)
        Me.GroupBox8.Controls.Add(Me.Label78)
        Me.GroupBox8.Controls.Add(Me.Label79)
        Me.GroupBox8.Controls.Add(Me.Label80)
        Me.GroupBox8.Controls.Add(Me.Label82)
        Me.GroupBox8.Controls.Add(Me.Label83)
        Me.GroupBox8.Controls.Add(Me.Label84)
        Me.GroupBox8.Controls.Add(Me.Label27)
        Me.GroupBox8.Controls.Add(Me.Label85)
        Me.GroupBox8.Controls.Add(Me.Label81)
        Me.GroupBox8.Controls.Add(Me.Label90)
        Me.GroupBox8.Controls.Add(Me.Label86)
        Me.GroupBox8.Controls.Add(Me.Label88)
        Me.GroupBox8.Controls.Add(Me.Label91)
        Me.GroupBox8.Controls.Add(Me.Label89)
        Me.GroupBox8.Controls.Add(Me.Label87)
        Me.GroupBox8.Controls.Add(Me.Label92)
        Me.GroupBox8.Controls.Add(Me.Label93)
        Me.GroupBox8.Controls.Add(Me.Label94)
        Me.GroupBox8.Controls.Add(Me.Label95)
        Me.GroupBox8.Controls.Add(Me.Label96)
        Me.GroupBox8.Controls.Add(Me.Label97)
        Me.GroupBox8.Controls.Add(Me.Label98)
        Me.GroupBox8.Controls.Add(Me.Label106)
        Me.GroupBox8.Controls.Add(Me.Label108)
        Me.GroupBox8.Controls.Add(Me.TextBox49)
        Me.GroupBox8.Controls.Add(Me.Label107)
        Me.GroupBox8.Location = New System.Drawing.Point(16, 808)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(656, 1992)
        Me.GroupBox8.TabIndex = 198
        Me.GroupBox8.TabStop = False
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(312, 1776)
        Me.Label104.Name = "Label104"
        Me.Label104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label104.Size = New System.Drawing.Size(168, 24)
        Me.Label104.TabIndex = 284
        Me.Label104.Text = "(nuovo generatore)"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(192, 1776)
        Me.TextBox48.MaxLength = 254
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(64, 20)
        Me.TextBox48.TabIndex = 283
        Me.TextBox48.Text = ""
        '
        'Label105
        '
        Me.Label105.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label105.Location = New System.Drawing.Point(264, 1776)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(40, 24)
        Me.Label105.TabIndex = 282
        Me.Label105.Text = "kW"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(8, 1776)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(168, 16)
        Me.Label103.TabIndex = 281
        Me.Label103.Text = "Potenza elettrica"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel27.Controls.Add(Me.TextBox42)
        Me.Panel27.Controls.Add(Me.Label64)
        Me.Panel27.Controls.Add(Me.RadioButton32)
        Me.Panel27.Controls.Add(Me.RadioButton33)
        Me.Panel27.Location = New System.Drawing.Point(192, 1912)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(448, 72)
        Me.Panel27.TabIndex = 280
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(160, 26)
        Me.TextBox42.MaxLength = 254
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(288, 20)
        Me.TextBox42.TabIndex = 262
        Me.TextBox42.Text = ""
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(16, 25)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(136, 23)
        Me.Label64.TabIndex = 261
        Me.Label64.Text = "Tipo contabilizzazione"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadioButton32
        '
        Me.RadioButton32.Location = New System.Drawing.Point(8, 48)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(160, 16)
        Me.RadioButton32.TabIndex = 191
        Me.RadioButton32.Text = "no"
        '
        'RadioButton33
        '
        Me.RadioButton33.Location = New System.Drawing.Point(8, 8)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(216, 16)
        Me.RadioButton33.TabIndex = 190
        Me.RadioButton33.Text = "si"
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(312, 1752)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(168, 24)
        Me.Label62.TabIndex = 279
        Me.Label62.Text = "(generatore sostituito)"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(312, 1728)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(168, 24)
        Me.Label61.TabIndex = 278
        Me.Label61.Text = "(nuovo generatore)"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(8, 1840)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(168, 32)
        Me.Label59.TabIndex = 275
        Me.Label59.Text = "Integrazione con accumulo di calore"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(8, 1584)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(168, 23)
        Me.Label63.TabIndex = 269
        Me.Label63.Text = "Climatizzazione invernale"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel24.Controls.Add(Me.TextBox39)
        Me.Panel24.Controls.Add(Me.Label60)
        Me.Panel24.Controls.Add(Me.RadioButton30)
        Me.Panel24.Controls.Add(Me.RadioButton31)
        Me.Panel24.Location = New System.Drawing.Point(192, 1832)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(448, 72)
        Me.Panel24.TabIndex = 268
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(160, 26)
        Me.TextBox39.MaxLength = 254
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(288, 20)
        Me.TextBox39.TabIndex = 262
        Me.TextBox39.Text = ""
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(16, 25)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(136, 23)
        Me.Label60.TabIndex = 261
        Me.Label60.Text = "Tipo accumulo"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadioButton30
        '
        Me.RadioButton30.Location = New System.Drawing.Point(8, 48)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(160, 16)
        Me.RadioButton30.TabIndex = 191
        Me.RadioButton30.Text = "no"
        '
        'RadioButton31
        '
        Me.RadioButton31.Location = New System.Drawing.Point(8, 8)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(216, 16)
        Me.RadioButton31.TabIndex = 190
        Me.RadioButton31.Text = "si"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(192, 1752)
        Me.TextBox40.MaxLength = 254
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(64, 20)
        Me.TextBox40.TabIndex = 264
        Me.TextBox40.Text = ""
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(192, 1728)
        Me.TextBox41.MaxLength = 254
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(64, 20)
        Me.TextBox41.TabIndex = 263
        Me.TextBox41.Text = ""
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(8, 1616)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(168, 23)
        Me.Label65.TabIndex = 260
        Me.Label65.Text = "Tipologia generatore di calore"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.GroupBox4)
        Me.Panel25.Location = New System.Drawing.Point(184, 1592)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(8, 392)
        Me.Panel25.TabIndex = 267
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(8, 1728)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(168, 24)
        Me.Label66.TabIndex = 262
        Me.Label66.Text = "Potenza nominale al focolare"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel26.Controls.Add(Me.CheckBox14)
        Me.Panel26.Controls.Add(Me.CheckBox11)
        Me.Panel26.Controls.Add(Me.CheckBox12)
        Me.Panel26.Controls.Add(Me.CheckBox13)
        Me.Panel26.Location = New System.Drawing.Point(192, 1608)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(448, 112)
        Me.Panel26.TabIndex = 271
        '
        'CheckBox14
        '
        Me.CheckBox14.Location = New System.Drawing.Point(8, 80)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(152, 24)
        Me.CheckBox14.TabIndex = 3
        Me.CheckBox14.Text = "impianto geotermico"
        '
        'CheckBox11
        '
        Me.CheckBox11.Location = New System.Drawing.Point(8, 56)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.TabIndex = 2
        Me.CheckBox11.Text = "pompa di calore"
        '
        'CheckBox12
        '
        Me.CheckBox12.Location = New System.Drawing.Point(8, 32)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.TabIndex = 1
        Me.CheckBox12.Text = "tradizionale"
        '
        'CheckBox13
        '
        Me.CheckBox13.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(304, 24)
        Me.CheckBox13.TabIndex = 0
        Me.CheckBox13.Text = "condensazione / distribuzione a bassa temperatura"
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(8, 1912)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(168, 48)
        Me.Label67.TabIndex = 277
        Me.Label67.Text = "Trasformazione impianto centralizzato per applicare la contabilizzazione del calor" & _
        "e"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(8, 1368)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(168, 24)
        Me.Label52.TabIndex = 257
        Me.Label52.Text = "Integrazione con riscaldamento"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(16, 1336)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(160, 24)
        Me.Label29.TabIndex = 256
        Me.Label29.Text = "Accumulo sanitario"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(192, 1312)
        Me.TextBox36.MaxLength = 254
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(64, 20)
        Me.TextBox36.TabIndex = 255
        Me.TextBox36.Text = ""
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(8, 1184)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(168, 24)
        Me.Label50.TabIndex = 254
        Me.Label50.Text = "Tipo di installazione"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(8, 1288)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(168, 24)
        Me.Label51.TabIndex = 252
        Me.Label51.Text = "Orientamento"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(8, 1120)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(168, 23)
        Me.Label53.TabIndex = 250
        Me.Label53.Text = "Solare termico"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel19.Controls.Add(Me.RadioButton22)
        Me.Panel19.Controls.Add(Me.RadioButton23)
        Me.Panel19.Location = New System.Drawing.Point(192, 1368)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(448, 56)
        Me.Panel19.TabIndex = 249
        '
        'RadioButton22
        '
        Me.RadioButton22.Location = New System.Drawing.Point(8, 32)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(160, 16)
        Me.RadioButton22.TabIndex = 191
        Me.RadioButton22.Text = "no"
        '
        'RadioButton23
        '
        Me.RadioButton23.Location = New System.Drawing.Point(8, 8)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(216, 16)
        Me.RadioButton23.TabIndex = 190
        Me.RadioButton23.Text = "si"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(192, 1288)
        Me.TextBox32.MaxLength = 254
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(64, 20)
        Me.TextBox32.TabIndex = 246
        Me.TextBox32.Text = ""
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(192, 1264)
        Me.TextBox33.MaxLength = 254
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(64, 20)
        Me.TextBox33.TabIndex = 245
        Me.TextBox33.Text = ""
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(192, 1152)
        Me.TextBox34.MaxLength = 254
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(64, 20)
        Me.TextBox34.TabIndex = 243
        Me.TextBox34.Text = ""
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(8, 1312)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(168, 24)
        Me.Label54.TabIndex = 247
        Me.Label54.Text = "Accumulo"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(8, 1152)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(168, 23)
        Me.Label55.TabIndex = 242
        Me.Label55.Text = "Superficie netta captante"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.GroupBox13)
        Me.Panel20.Location = New System.Drawing.Point(184, 1128)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(8, 440)
        Me.Panel20.TabIndex = 248
        '
        'GroupBox13
        '
        Me.GroupBox13.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox13.TabIndex = 0
        Me.GroupBox13.TabStop = False
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(8, 1264)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(168, 24)
        Me.Label56.TabIndex = 244
        Me.Label56.Text = "Inclinazione"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel17.Controls.Add(Me.CheckBox29)
        Me.Panel17.Controls.Add(Me.CheckBox28)
        Me.Panel17.Controls.Add(Me.Label46)
        Me.Panel17.Controls.Add(Me.Label45)
        Me.Panel17.Controls.Add(Me.Label44)
        Me.Panel17.Controls.Add(Me.TextBox28)
        Me.Panel17.Controls.Add(Me.TextBox27)
        Me.Panel17.Controls.Add(Me.TextBox26)
        Me.Panel17.Controls.Add(Me.RadioButton18)
        Me.Panel17.Controls.Add(Me.RadioButton24)
        Me.Panel17.Location = New System.Drawing.Point(192, 888)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(448, 120)
        Me.Panel17.TabIndex = 233
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(40, 96)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(112, 24)
        Me.Label46.TabIndex = 235
        Me.Label46.Text = "Tipo vetro"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(40, 56)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(112, 24)
        Me.Label45.TabIndex = 234
        Me.Label45.Text = "Tipo vetro"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(40, 32)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(112, 24)
        Me.Label44.TabIndex = 233
        Me.Label44.Text = "Tipo telaio"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(160, 96)
        Me.TextBox28.MaxLength = 254
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(288, 20)
        Me.TextBox28.TabIndex = 220
        Me.TextBox28.Text = ""
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(160, 56)
        Me.TextBox27.MaxLength = 254
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(288, 20)
        Me.TextBox27.TabIndex = 219
        Me.TextBox27.Text = ""
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(160, 32)
        Me.TextBox26.MaxLength = 254
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(288, 20)
        Me.TextBox26.TabIndex = 218
        Me.TextBox26.Text = ""
        '
        'RadioButton18
        '
        Me.RadioButton18.Location = New System.Drawing.Point(8, 80)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(160, 16)
        Me.RadioButton18.TabIndex = 194
        Me.RadioButton18.Text = "sostituzione vetro"
        '
        'RadioButton24
        '
        Me.RadioButton24.Location = New System.Drawing.Point(8, 8)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(216, 16)
        Me.RadioButton24.TabIndex = 190
        Me.RadioButton24.Text = "sostituzione infisso"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(8, 888)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(168, 24)
        Me.Label43.TabIndex = 232
        Me.Label43.Text = "Tipologia intervento"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(8, 776)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(168, 24)
        Me.Label42.TabIndex = 231
        Me.Label42.Text = "Tipologia vetro esistente"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel16.Controls.Add(Me.CheckBox24)
        Me.Panel16.Controls.Add(Me.CheckBox25)
        Me.Panel16.Controls.Add(Me.CheckBox26)
        Me.Panel16.Controls.Add(Me.CheckBox27)
        Me.Panel16.Controls.Add(Me.TextBox25)
        Me.Panel16.Controls.Add(Me.RadioButton17)
        Me.Panel16.Controls.Add(Me.RadioButton19)
        Me.Panel16.Controls.Add(Me.RadioButton20)
        Me.Panel16.Controls.Add(Me.RadioButton21)
        Me.Panel16.Location = New System.Drawing.Point(192, 776)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(448, 104)
        Me.Panel16.TabIndex = 230
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(160, 80)
        Me.TextBox25.MaxLength = 254
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(288, 20)
        Me.TextBox25.TabIndex = 218
        Me.TextBox25.Text = ""
        '
        'RadioButton17
        '
        Me.RadioButton17.Location = New System.Drawing.Point(8, 80)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(160, 16)
        Me.RadioButton17.TabIndex = 194
        Me.RadioButton17.Text = "altro"
        '
        'RadioButton19
        '
        Me.RadioButton19.Location = New System.Drawing.Point(8, 56)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(216, 16)
        Me.RadioButton19.TabIndex = 192
        Me.RadioButton19.Text = "a bassa emissione"
        '
        'RadioButton20
        '
        Me.RadioButton20.Location = New System.Drawing.Point(8, 32)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(160, 16)
        Me.RadioButton20.TabIndex = 191
        Me.RadioButton20.Text = "doppio"
        '
        'RadioButton21
        '
        Me.RadioButton21.Location = New System.Drawing.Point(8, 8)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(216, 16)
        Me.RadioButton21.TabIndex = 190
        Me.RadioButton21.Text = "singolo"
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel15.Controls.Add(Me.CheckBox23)
        Me.Panel15.Controls.Add(Me.CheckBox21)
        Me.Panel15.Controls.Add(Me.CheckBox22)
        Me.Panel15.Controls.Add(Me.CheckBox19)
        Me.Panel15.Controls.Add(Me.CheckBox20)
        Me.Panel15.Controls.Add(Me.TextBox21)
        Me.Panel15.Controls.Add(Me.RadioButton16)
        Me.Panel15.Controls.Add(Me.RadioButton14)
        Me.Panel15.Controls.Add(Me.RadioButton15)
        Me.Panel15.Controls.Add(Me.RadioButton12)
        Me.Panel15.Controls.Add(Me.RadioButton13)
        Me.Panel15.Location = New System.Drawing.Point(192, 640)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(448, 128)
        Me.Panel15.TabIndex = 229
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(160, 104)
        Me.TextBox21.MaxLength = 254
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(288, 20)
        Me.TextBox21.TabIndex = 218
        Me.TextBox21.Text = ""
        '
        'RadioButton16
        '
        Me.RadioButton16.Location = New System.Drawing.Point(8, 104)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(160, 16)
        Me.RadioButton16.TabIndex = 194
        Me.RadioButton16.Text = "altro"
        '
        'RadioButton14
        '
        Me.RadioButton14.Location = New System.Drawing.Point(8, 80)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(160, 16)
        Me.RadioButton14.TabIndex = 193
        Me.RadioButton14.Text = "materiali plastici"
        '
        'RadioButton15
        '
        Me.RadioButton15.Location = New System.Drawing.Point(8, 56)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(216, 16)
        Me.RadioButton15.TabIndex = 192
        Me.RadioButton15.Text = "acciaio"
        '
        'RadioButton12
        '
        Me.RadioButton12.Location = New System.Drawing.Point(8, 32)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(160, 16)
        Me.RadioButton12.TabIndex = 191
        Me.RadioButton12.Text = "alluminio"
        '
        'RadioButton13
        '
        Me.RadioButton13.Location = New System.Drawing.Point(8, 8)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(216, 16)
        Me.RadioButton13.TabIndex = 190
        Me.RadioButton13.Text = "legno"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(8, 640)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(168, 24)
        Me.Label40.TabIndex = 228
        Me.Label40.Text = "Tipologia telaio esistente"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(8, 608)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(168, 23)
        Me.Label41.TabIndex = 227
        Me.Label41.Text = "Infissi"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.GroupBox12)
        Me.Panel14.Location = New System.Drawing.Point(184, 616)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(8, 496)
        Me.Panel14.TabIndex = 226
        '
        'GroupBox12
        '
        Me.GroupBox12.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox12.TabIndex = 0
        Me.GroupBox12.TabStop = False
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(8, 368)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(168, 24)
        Me.Label39.TabIndex = 225
        Me.Label39.Text = "Tipo"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel13.Controls.Add(Me.CheckBox6)
        Me.Panel13.Controls.Add(Me.CheckBox7)
        Me.Panel13.Controls.Add(Me.CheckBox8)
        Me.Panel13.Location = New System.Drawing.Point(192, 360)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(448, 88)
        Me.Panel13.TabIndex = 224
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(8, 56)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.TabIndex = 2
        Me.CheckBox6.Text = "falde tetto"
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(8, 32)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.TabIndex = 1
        Me.CheckBox7.Text = "solai"
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.TabIndex = 0
        Me.CheckBox8.Text = "pavimenti"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(8, 336)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(168, 23)
        Me.Label30.TabIndex = 221
        Me.Label30.Text = "Pareti orizzontali o inclinate"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel11.Controls.Add(Me.CheckBox17)
        Me.Panel11.Controls.Add(Me.CheckBox18)
        Me.Panel11.Controls.Add(Me.RadioButton6)
        Me.Panel11.Controls.Add(Me.RadioButton11)
        Me.Panel11.Location = New System.Drawing.Point(192, 536)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(448, 56)
        Me.Panel11.TabIndex = 220
        '
        'RadioButton6
        '
        Me.RadioButton6.Location = New System.Drawing.Point(8, 32)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(160, 16)
        Me.RadioButton6.TabIndex = 191
        Me.RadioButton6.Text = "ambiente riscaldato"
        '
        'RadioButton11
        '
        Me.RadioButton11.Location = New System.Drawing.Point(8, 8)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(216, 16)
        Me.RadioButton11.TabIndex = 190
        Me.RadioButton11.Text = "esterno o ambiente non riscaldato"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(192, 504)
        Me.TextBox18.MaxLength = 254
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(64, 20)
        Me.TextBox18.TabIndex = 217
        Me.TextBox18.Text = ""
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(192, 472)
        Me.TextBox19.MaxLength = 254
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(64, 20)
        Me.TextBox19.TabIndex = 216
        Me.TextBox19.Text = ""
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(192, 448)
        Me.TextBox20.MaxLength = 254
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(64, 20)
        Me.TextBox20.TabIndex = 214
        Me.TextBox20.Text = ""
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(8, 536)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(168, 24)
        Me.Label36.TabIndex = 218
        Me.Label36.Text = "Ambiente confinante"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.GroupBox11)
        Me.Panel12.Location = New System.Drawing.Point(184, 344)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(8, 240)
        Me.Panel12.TabIndex = 219
        '
        'GroupBox11
        '
        Me.GroupBox11.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox11.TabIndex = 0
        Me.GroupBox11.TabStop = False
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(2, 232)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(174, 24)
        Me.Label34.TabIndex = 212
        Me.Label34.Text = "Trasmittanza termica attuale"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(8, 152)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(168, 23)
        Me.Label35.TabIndex = 210
        Me.Label35.Text = "Pareti verticali"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel10.Controls.Add(Me.CheckBox4)
        Me.Panel10.Controls.Add(Me.CheckBox3)
        Me.Panel10.Controls.Add(Me.CheckBox2)
        Me.Panel10.Controls.Add(Me.CheckBox1)
        Me.Panel10.Location = New System.Drawing.Point(192, 24)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(448, 112)
        Me.Panel10.TabIndex = 209
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(8, 80)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.TabIndex = 3
        Me.CheckBox4.Text = "comma 347"
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(8, 56)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.TabIndex = 2
        Me.CheckBox3.Text = "comma 346"
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(8, 32)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "comma 345"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "comma 344"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel9.Controls.Add(Me.CheckBox16)
        Me.Panel9.Controls.Add(Me.CheckBox15)
        Me.Panel9.Controls.Add(Me.RadioButton9)
        Me.Panel9.Controls.Add(Me.RadioButton10)
        Me.Panel9.Location = New System.Drawing.Point(192, 264)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(448, 56)
        Me.Panel9.TabIndex = 208
        '
        'RadioButton9
        '
        Me.RadioButton9.Location = New System.Drawing.Point(8, 32)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(160, 16)
        Me.RadioButton9.TabIndex = 191
        Me.RadioButton9.Text = "ambiente riscaldato"
        '
        'RadioButton10
        '
        Me.RadioButton10.Location = New System.Drawing.Point(8, 8)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(216, 16)
        Me.RadioButton10.TabIndex = 190
        Me.RadioButton10.Text = "esterno o ambiente non riscaldato"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.GroupBox10)
        Me.Panel8.Location = New System.Drawing.Point(184, 24)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(8, 104)
        Me.Panel8.TabIndex = 207
        '
        'GroupBox10
        '
        Me.GroupBox10.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox10.TabIndex = 0
        Me.GroupBox10.TabStop = False
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(8, 24)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(168, 32)
        Me.Label26.TabIndex = 206
        Me.Label26.Text = "Indicare a quale comma della L.296/07 si fa riferimento:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(192, 232)
        Me.TextBox22.MaxLength = 254
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(64, 20)
        Me.TextBox22.TabIndex = 195
        Me.TextBox22.Text = ""
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(192, 200)
        Me.TextBox23.MaxLength = 254
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(64, 20)
        Me.TextBox23.TabIndex = 193
        Me.TextBox23.Text = ""
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(192, 176)
        Me.TextBox24.MaxLength = 254
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(64, 20)
        Me.TextBox24.TabIndex = 191
        Me.TextBox24.Text = ""
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(8, 264)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(168, 24)
        Me.Label32.TabIndex = 196
        Me.Label32.Text = "Ambiente confinante"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(8, 176)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(168, 23)
        Me.Label33.TabIndex = 190
        Me.Label33.Text = "Superficie"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.GroupBox9)
        Me.Panel7.Location = New System.Drawing.Point(184, 160)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(8, 152)
        Me.Panel7.TabIndex = 198
        '
        'GroupBox9
        '
        Me.GroupBox9.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(2, 200)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(174, 24)
        Me.Label31.TabIndex = 192
        Me.Label31.Text = "Trasmittanza termica precedente"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(192, 1072)
        Me.TextBox29.MaxLength = 254
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(64, 20)
        Me.TextBox29.TabIndex = 240
        Me.TextBox29.Text = ""
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(2, 1048)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(174, 24)
        Me.Label49.TabIndex = 238
        Me.Label49.Text = "Superficie dell'infisso"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(192, 1048)
        Me.TextBox30.MaxLength = 254
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(64, 20)
        Me.TextBox30.TabIndex = 239
        Me.TextBox30.Text = ""
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(8, 1024)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(168, 23)
        Me.Label48.TabIndex = 236
        Me.Label48.Text = "Superficie del vetro"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(2, 1072)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(174, 24)
        Me.Label47.TabIndex = 241
        Me.Label47.Text = "Trasmittanza termica attuale"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(192, 1024)
        Me.TextBox31.MaxLength = 254
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(64, 20)
        Me.TextBox31.TabIndex = 237
        Me.TextBox31.Text = ""
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel18.Controls.Add(Me.TextBox35)
        Me.Panel18.Controls.Add(Me.CheckBox5)
        Me.Panel18.Controls.Add(Me.CheckBox9)
        Me.Panel18.Controls.Add(Me.CheckBox10)
        Me.Panel18.Location = New System.Drawing.Point(192, 1176)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(448, 80)
        Me.Panel18.TabIndex = 253
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(160, 56)
        Me.TextBox35.MaxLength = 254
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(288, 20)
        Me.TextBox35.TabIndex = 221
        Me.TextBox35.Text = ""
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(8, 56)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.TabIndex = 2
        Me.CheckBox5.Text = "altro"
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(8, 32)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.TabIndex = 1
        Me.CheckBox9.Text = "falda"
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.TabIndex = 0
        Me.CheckBox10.Text = "tetto piano"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(8, 448)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(168, 23)
        Me.Label37.TabIndex = 213
        Me.Label37.Text = "Superficie"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(8, 472)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(174, 24)
        Me.Label38.TabIndex = 215
        Me.Label38.Text = "Trasmittanza termica precedente"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(8, 504)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(174, 24)
        Me.Label28.TabIndex = 223
        Me.Label28.Text = "Trasmittanza termica attuale"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(192, 1336)
        Me.TextBox37.MaxLength = 254
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(64, 20)
        Me.TextBox37.TabIndex = 247
        Me.TextBox37.Text = ""
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel21.Controls.Add(Me.RadioButton25)
        Me.Panel21.Controls.Add(Me.RadioButton26)
        Me.Panel21.Location = New System.Drawing.Point(192, 1432)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(448, 56)
        Me.Panel21.TabIndex = 258
        '
        'RadioButton25
        '
        Me.RadioButton25.Location = New System.Drawing.Point(8, 32)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(160, 16)
        Me.RadioButton25.TabIndex = 191
        Me.RadioButton25.Text = "no"
        '
        'RadioButton26
        '
        Me.RadioButton26.Location = New System.Drawing.Point(8, 8)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(216, 16)
        Me.RadioButton26.TabIndex = 190
        Me.RadioButton26.Text = "si"
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(8, 1432)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(168, 32)
        Me.Label57.TabIndex = 259
        Me.Label57.Text = "Integrazione con produzione ACS"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel22.Controls.Add(Me.TextBox38)
        Me.Panel22.Controls.Add(Me.RadioButton29)
        Me.Panel22.Controls.Add(Me.RadioButton27)
        Me.Panel22.Controls.Add(Me.RadioButton28)
        Me.Panel22.Location = New System.Drawing.Point(192, 1496)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(448, 80)
        Me.Panel22.TabIndex = 258
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(160, 56)
        Me.TextBox38.MaxLength = 254
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(288, 20)
        Me.TextBox38.TabIndex = 222
        Me.TextBox38.Text = ""
        '
        'RadioButton29
        '
        Me.RadioButton29.Location = New System.Drawing.Point(8, 56)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(160, 16)
        Me.RadioButton29.TabIndex = 192
        Me.RadioButton29.Text = "altro"
        '
        'RadioButton27
        '
        Me.RadioButton27.Location = New System.Drawing.Point(8, 32)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(160, 16)
        Me.RadioButton27.TabIndex = 191
        Me.RadioButton27.Text = "glicole"
        '
        'RadioButton28
        '
        Me.RadioButton28.Location = New System.Drawing.Point(8, 8)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(216, 16)
        Me.RadioButton28.TabIndex = 190
        Me.RadioButton28.Text = "acqua"
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(16, 1496)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(168, 24)
        Me.Label58.TabIndex = 259
        Me.Label58.Text = "Fluido di scambio"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label170
        '
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label170.Location = New System.Drawing.Point(276, 180)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(8, 8)
        Me.Label170.TabIndex = 232
        Me.Label170.Text = "2"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label171
        '
        Me.Label171.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label171.Location = New System.Drawing.Point(264, 176)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(64, 24)
        Me.Label171.TabIndex = 231
        Me.Label171.Text = "m"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label77.Location = New System.Drawing.Point(292, 200)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(8, 8)
        Me.Label77.TabIndex = 234
        Me.Label77.Text = "2"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label78
        '
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label78.Location = New System.Drawing.Point(264, 200)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(64, 24)
        Me.Label78.TabIndex = 233
        Me.Label78.Text = "W/m   K"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label79.Location = New System.Drawing.Point(292, 232)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(8, 8)
        Me.Label79.TabIndex = 236
        Me.Label79.Text = "2"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label80
        '
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label80.Location = New System.Drawing.Point(264, 232)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(64, 24)
        Me.Label80.TabIndex = 235
        Me.Label80.Text = "W/m   K"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label82.Location = New System.Drawing.Point(292, 474)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(8, 8)
        Me.Label82.TabIndex = 240
        Me.Label82.Text = "2"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label83
        '
        Me.Label83.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label83.Location = New System.Drawing.Point(264, 472)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(64, 24)
        Me.Label83.TabIndex = 239
        Me.Label83.Text = "W/m   K"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label84.Location = New System.Drawing.Point(292, 506)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(8, 8)
        Me.Label84.TabIndex = 242
        Me.Label84.Text = "2"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label27.Location = New System.Drawing.Point(276, 452)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(8, 8)
        Me.Label27.TabIndex = 238
        Me.Label27.Text = "2"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label85.Location = New System.Drawing.Point(264, 504)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(64, 24)
        Me.Label85.TabIndex = 241
        Me.Label85.Text = "W/m   K"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label81
        '
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label81.Location = New System.Drawing.Point(264, 448)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(64, 24)
        Me.Label81.TabIndex = 237
        Me.Label81.Text = "m"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label90.Location = New System.Drawing.Point(292, 1074)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(8, 8)
        Me.Label90.TabIndex = 242
        Me.Label90.Text = "2"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label86.Location = New System.Drawing.Point(276, 1026)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(8, 8)
        Me.Label86.TabIndex = 238
        Me.Label86.Text = "2"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label88.Location = New System.Drawing.Point(276, 1050)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(8, 8)
        Me.Label88.TabIndex = 240
        Me.Label88.Text = "2"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label91
        '
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label91.Location = New System.Drawing.Point(264, 1072)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(64, 24)
        Me.Label91.TabIndex = 241
        Me.Label91.Text = "W/m   K"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label89.Location = New System.Drawing.Point(264, 1048)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(64, 24)
        Me.Label89.TabIndex = 239
        Me.Label89.Text = "m"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Me.Label87.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label87.Location = New System.Drawing.Point(264, 1024)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(64, 24)
        Me.Label87.TabIndex = 237
        Me.Label87.Text = "m"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label92.Location = New System.Drawing.Point(276, 1154)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(8, 8)
        Me.Label92.TabIndex = 240
        Me.Label92.Text = "2"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label93
        '
        Me.Label93.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label93.Location = New System.Drawing.Point(264, 1152)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(64, 24)
        Me.Label93.TabIndex = 239
        Me.Label93.Text = "m"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Me.Label94.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label94.Location = New System.Drawing.Point(264, 1264)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(64, 24)
        Me.Label94.TabIndex = 240
        Me.Label94.Text = "%"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label95
        '
        Me.Label95.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label95.Location = New System.Drawing.Point(264, 1312)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(64, 24)
        Me.Label95.TabIndex = 240
        Me.Label95.Text = "l"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label96
        '
        Me.Label96.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label96.Location = New System.Drawing.Point(264, 1336)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(64, 24)
        Me.Label96.TabIndex = 240
        Me.Label96.Text = "l"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label97
        '
        Me.Label97.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label97.Location = New System.Drawing.Point(264, 1728)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(40, 24)
        Me.Label97.TabIndex = 263
        Me.Label97.Text = "kW"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Me.Label98.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label98.Location = New System.Drawing.Point(264, 1752)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(40, 24)
        Me.Label98.TabIndex = 264
        Me.Label98.Text = "kW"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(8, 1800)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(168, 24)
        Me.Label106.TabIndex = 263
        Me.Label106.Text = "Potenza termica nominale"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label108
        '
        Me.Label108.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label108.Location = New System.Drawing.Point(264, 1800)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(40, 24)
        Me.Label108.TabIndex = 285
        Me.Label108.Text = "kW"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(192, 1800)
        Me.TextBox49.MaxLength = 254
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(64, 20)
        Me.TextBox49.TabIndex = 286
        Me.TextBox49.Text = ""
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(312, 1800)
        Me.Label107.Name = "Label107"
        Me.Label107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label107.Size = New System.Drawing.Size(168, 24)
        Me.Label107.TabIndex = 287
        Me.Label107.Text = "(nuovo generatore)"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel23
        '
        Me.Panel23.Location = New System.Drawing.Point(680, 3016)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(16, 176)
        Me.Panel23.TabIndex = 199
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(160, 2808)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(504, 23)
        Me.Label68.TabIndex = 200
        Me.Label68.Text = "4. RISPARMIO ANNUO DI ENERGIA IN FONTI PRIMARIE PREVISTO CON L'INTERVENTO"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label99)
        Me.GroupBox14.Controls.Add(Me.TextBox43)
        Me.GroupBox14.Controls.Add(Me.Panel28)
        Me.GroupBox14.Controls.Add(Me.Label69)
        Me.GroupBox14.Location = New System.Drawing.Point(16, 2808)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(656, 72)
        Me.GroupBox14.TabIndex = 201
        Me.GroupBox14.TabStop = False
        '
        'Label99
        '
        Me.Label99.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label99.Location = New System.Drawing.Point(608, 24)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(40, 24)
        Me.Label99.TabIndex = 264
        Me.Label99.Text = "kWh"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(192, 24)
        Me.TextBox43.MaxLength = 254
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(408, 20)
        Me.TextBox43.TabIndex = 201
        Me.TextBox43.Text = ""
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.GroupBox15)
        Me.Panel28.Location = New System.Drawing.Point(184, 16)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(8, 40)
        Me.Panel28.TabIndex = 200
        '
        'GroupBox15
        '
        Me.GroupBox15.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox15.TabIndex = 0
        Me.GroupBox15.TabStop = False
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(12, 24)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(168, 24)
        Me.Label69.TabIndex = 199
        Me.Label69.Text = "Risparmio annuo"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(56, 2896)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(608, 23)
        Me.Label70.TabIndex = 202
        Me.Label70.Text = "5. COSTO DELL'INTERVENTO DI QUALIFICAZIONE ENERGETICA AL NETTO DELLE SPESE PROFESSI" & _
        "ONALI"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label100)
        Me.GroupBox16.Controls.Add(Me.TextBox44)
        Me.GroupBox16.Controls.Add(Me.Panel29)
        Me.GroupBox16.Controls.Add(Me.Label71)
        Me.GroupBox16.Location = New System.Drawing.Point(16, 2896)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(656, 72)
        Me.GroupBox16.TabIndex = 203
        Me.GroupBox16.TabStop = False
        '
        'Label100
        '
        Me.Label100.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label100.Location = New System.Drawing.Point(608, 24)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(40, 24)
        Me.Label100.TabIndex = 264
        Me.Label100.Text = "€"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(192, 24)
        Me.TextBox44.MaxLength = 254
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(408, 20)
        Me.TextBox44.TabIndex = 201
        Me.TextBox44.Text = ""
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.GroupBox17)
        Me.Panel29.Location = New System.Drawing.Point(184, 16)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(8, 40)
        Me.Panel29.TabIndex = 200
        '
        'GroupBox17
        '
        Me.GroupBox17.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox17.TabIndex = 0
        Me.GroupBox17.TabStop = False
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(12, 24)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(168, 24)
        Me.Label71.TabIndex = 199
        Me.Label71.Text = "Costo intervento"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(304, 2984)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(360, 23)
        Me.Label72.TabIndex = 204
        Me.Label72.Text = "6. IMPORTO UTILIZZATO PER IL CALCOLO DELLE DETRAZIONI"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label101)
        Me.GroupBox18.Controls.Add(Me.TextBox45)
        Me.GroupBox18.Controls.Add(Me.Panel30)
        Me.GroupBox18.Controls.Add(Me.Label73)
        Me.GroupBox18.Location = New System.Drawing.Point(16, 2984)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(656, 72)
        Me.GroupBox18.TabIndex = 205
        Me.GroupBox18.TabStop = False
        '
        'Label101
        '
        Me.Label101.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label101.Location = New System.Drawing.Point(608, 24)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(40, 24)
        Me.Label101.TabIndex = 265
        Me.Label101.Text = "€"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(192, 24)
        Me.TextBox45.MaxLength = 254
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(408, 20)
        Me.TextBox45.TabIndex = 201
        Me.TextBox45.Text = ""
        '
        'Panel30
        '
        Me.Panel30.Controls.Add(Me.GroupBox19)
        Me.Panel30.Location = New System.Drawing.Point(184, 16)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(8, 40)
        Me.Panel30.TabIndex = 200
        '
        'GroupBox19
        '
        Me.GroupBox19.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox19.TabIndex = 0
        Me.GroupBox19.TabStop = False
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(12, 24)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(168, 24)
        Me.Label73.TabIndex = 199
        Me.Label73.Text = "Importo"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(424, 3072)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(240, 23)
        Me.Label74.TabIndex = 206
        Me.Label74.Text = "7. COSTO DELLE SPESE PROFESSIONALI"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label102)
        Me.GroupBox20.Controls.Add(Me.TextBox46)
        Me.GroupBox20.Controls.Add(Me.Panel31)
        Me.GroupBox20.Controls.Add(Me.Label75)
        Me.GroupBox20.Location = New System.Drawing.Point(16, 3072)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(656, 72)
        Me.GroupBox20.TabIndex = 207
        Me.GroupBox20.TabStop = False
        '
        'Label102
        '
        Me.Label102.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label102.Location = New System.Drawing.Point(608, 24)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(40, 24)
        Me.Label102.TabIndex = 265
        Me.Label102.Text = "€"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(192, 24)
        Me.TextBox46.MaxLength = 254
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(408, 20)
        Me.TextBox46.TabIndex = 201
        Me.TextBox46.Text = ""
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.GroupBox21)
        Me.Panel31.Location = New System.Drawing.Point(184, 16)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(8, 40)
        Me.Panel31.TabIndex = 200
        '
        'GroupBox21
        '
        Me.GroupBox21.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox21.TabIndex = 0
        Me.GroupBox21.TabStop = False
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(12, 24)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(168, 24)
        Me.Label75.TabIndex = 199
        Me.Label75.Text = "Costo spese professionali"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(208, 3160)
        Me.TextBox47.MaxLength = 254
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(96, 20)
        Me.TextBox47.TabIndex = 208
        Me.TextBox47.Text = ""
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(48, 3160)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(152, 24)
        Me.Label76.TabIndex = 209
        Me.Label76.Text = "Richiedente: data"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(368, 3160)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(144, 23)
        Me.Label109.TabIndex = 210
        Me.Label109.Text = "Tecnico Compilatore: data"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(520, 3160)
        Me.TextBox50.MaxLength = 254
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(96, 20)
        Me.TextBox50.TabIndex = 211
        Me.TextBox50.Text = ""
        '
        'CheckBox15
        '
        Me.CheckBox15.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox15.TabIndex = 192
        '
        'CheckBox16
        '
        Me.CheckBox16.Location = New System.Drawing.Point(8, 32)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox16.TabIndex = 193
        '
        'CheckBox17
        '
        Me.CheckBox17.Location = New System.Drawing.Point(8, 32)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox17.TabIndex = 195
        '
        'CheckBox18
        '
        Me.CheckBox18.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox18.TabIndex = 194
        '
        'CheckBox19
        '
        Me.CheckBox19.Location = New System.Drawing.Point(8, 32)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox19.TabIndex = 220
        '
        'CheckBox20
        '
        Me.CheckBox20.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox20.TabIndex = 219
        '
        'CheckBox21
        '
        Me.CheckBox21.Location = New System.Drawing.Point(8, 80)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox21.TabIndex = 222
        '
        'CheckBox22
        '
        Me.CheckBox22.Location = New System.Drawing.Point(8, 56)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox22.TabIndex = 221
        '
        'CheckBox23
        '
        Me.CheckBox23.Location = New System.Drawing.Point(8, 104)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox23.TabIndex = 223
        '
        'CheckBox24
        '
        Me.CheckBox24.Location = New System.Drawing.Point(8, 80)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox24.TabIndex = 226
        '
        'CheckBox25
        '
        Me.CheckBox25.Location = New System.Drawing.Point(8, 56)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox25.TabIndex = 225
        '
        'CheckBox26
        '
        Me.CheckBox26.Location = New System.Drawing.Point(8, 32)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox26.TabIndex = 224
        '
        'CheckBox27
        '
        Me.CheckBox27.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox27.TabIndex = 223
        '
        'CheckBox28
        '
        Me.CheckBox28.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox28.TabIndex = 236
        '
        'CheckBox29
        '
        Me.CheckBox29.Location = New System.Drawing.Point(8, 80)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox29.TabIndex = 237
        '
        'Form16
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(685, 387)
        Me.Controls.Add(Me.TextBox50)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.GroupBox20)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox14)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form16"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PRIVETRO - Allegato 'E' DM 7/04/08"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class

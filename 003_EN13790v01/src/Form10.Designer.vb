Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PictureBox129 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label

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
        Me.Label41 = New System.Windows.Forms.Label
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.ComboBox12 = New System.Windows.Forms.ComboBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label40 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(8, 8)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(152, 21)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "Elemento"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox6
        '
        Me.ComboBox6.Location = New System.Drawing.Point(168, 8)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(264, 21)
        Me.ComboBox6.TabIndex = 1
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(440, 7)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(96, 24)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Copia"
        '
        'ComboBox12
        '
        Me.ComboBox12.Location = New System.Drawing.Point(168, 8)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox12.TabIndex = 3
        Me.ComboBox12.Visible = False
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(8, 36)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(152, 21)
        Me.Label42.TabIndex = 4
        Me.Label42.Text = "Descrizione"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(168, 36)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(368, 20)
        Me.TextBox15.TabIndex = 5
        Me.TextBox15.Text = ""
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(8, 64)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(152, 21)
        Me.Label31.TabIndex = 6
        Me.Label31.Text = "Tipo telaio"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.AddRange(New Object() {"Legno", "Metallo", "PVC", "Alluminio", "Alluminio-Legno", "Alluminio Taglio Termico"})
        Me.ComboBox1.Location = New System.Drawing.Point(168, 64)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox1.TabIndex = 7
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(376, 64)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(104, 21)
        Me.Label32.TabIndex = 8
        Me.Label32.Text = "U telaio (W/m2K)"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(480, 64)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(56, 20)
        Me.TextBox3.TabIndex = 9
        Me.TextBox3.Text = ""
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(8, 92)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(152, 21)
        Me.Label33.TabIndex = 10
        Me.Label33.Text = "Tipo vetro"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownWidth = 256
        Me.ComboBox2.Items.AddRange(New Object() {"Singolo", "Singolo selettivo", "Doppio", "Doppio con rivestimento selettivo pirolitico", "Doppio con rivestimento selettivo catodico", "Triplo", "Triplo con rivestimento selettivo pirolitico", "Triplo con rivestimento selettivo catodico"})
        Me.ComboBox2.Location = New System.Drawing.Point(168, 92)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox2.TabIndex = 11
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(376, 92)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(104, 21)
        Me.Label34.TabIndex = 12
        Me.Label34.Text = "U vetro (W/m2K)"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(480, 92)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(56, 20)
        Me.TextBox10.TabIndex = 13
        Me.TextBox10.Text = ""
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(8, 120)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(152, 21)
        Me.Label35.TabIndex = 14
        Me.Label35.Text = "Fattore solare"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(168, 120)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(56, 20)
        Me.TextBox14.TabIndex = 15
        Me.TextBox14.Text = ""
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(8, 148)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(152, 21)
        Me.Label36.TabIndex = 16
        Me.Label36.Text = "Distanziatore"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox3
        '
        Me.ComboBox3.Items.AddRange(New Object() {"Metallico", "Plastico"})
        Me.ComboBox3.Location = New System.Drawing.Point(168, 148)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox3.TabIndex = 17
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(376, 148)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(104, 21)
        Me.Label38.TabIndex = 18
        Me.Label38.Text = "U lineare (W/mK)"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(480, 148)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(56, 20)
        Me.TextBox8.TabIndex = 19
        Me.TextBox8.Text = "0"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(8, 176)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(152, 21)
        Me.Label37.TabIndex = 20
        Me.Label37.Text = "Perimetro vetro (m)"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(168, 176)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(56, 20)
        Me.TextBox9.TabIndex = 21
        Me.TextBox9.Text = "0"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(8, 204)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(152, 21)
        Me.Label39.TabIndex = 22
        Me.Label39.Text = "Superficie totale (m2)"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(168, 204)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(56, 20)
        Me.TextBox2.TabIndex = 23
        Me.TextBox2.Text = "0"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(376, 204)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(104, 21)
        Me.Label43.TabIndex = 24
        Me.Label43.Text = "N. serramenti"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(480, 204)
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown1.TabIndex = 25
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(8, 232)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(152, 21)
        Me.Label40.TabIndex = 26
        Me.Label40.Text = "Superficie telaio / vetro (m2)"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(168, 232)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(56, 20)
        Me.TextBox4.TabIndex = 27
        Me.TextBox4.Text = "0"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(232, 232)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(56, 20)
        Me.TextBox12.TabIndex = 28
        Me.TextBox12.Text = "0"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 260)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(152, 21)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "U serramento (W/m2K)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(168, 260)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(56, 20)
        Me.TextBox13.TabIndex = 30
        Me.TextBox13.Text = ""
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(232, 258)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(96, 24)
        Me.Button4.TabIndex = 31
        Me.Button4.Text = "Calcola U"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 288)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 21)
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "Esposizione"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox4
        '
        Me.ComboBox4.Items.AddRange(New Object() {"Orizzontale", "Nord", "Nord/Est", "Est", "Sud/Est", "Sud", "Sud/Ovest", "Ovest", "Nord/Ovest"})
        Me.ComboBox4.Location = New System.Drawing.Point(168, 288)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox4.TabIndex = 33
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 316)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(152, 21)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "Cassonetto"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox7
        '
        Me.ComboBox7.Items.AddRange(New Object() {"Isolato", "Non Isolato"})
        Me.ComboBox7.Location = New System.Drawing.Point(168, 316)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox7.TabIndex = 35
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(376, 316)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 21)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "Superficie (m2)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(480, 316)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(56, 20)
        Me.TextBox11.TabIndex = 37
        Me.TextBox11.Text = "0"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.TextBox5)
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.TextBox7)
        Me.GroupBox3.Controls.Add(Me.TextBox6)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 344)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(528, 80)
        Me.GroupBox3.TabIndex = 38
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Aggetti (m)"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 21)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "Orizzontale: distanza / profondità"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(160, 20)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(56, 20)
        Me.TextBox5.TabIndex = 40
        Me.TextBox5.Text = "0"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(224, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(56, 20)
        Me.TextBox1.TabIndex = 41
        Me.TextBox1.Text = "0"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(152, 21)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Verticale: distanza / profondità"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(160, 48)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(56, 20)
        Me.TextBox7.TabIndex = 43
        Me.TextBox7.Text = "0"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(224, 48)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(56, 20)
        Me.TextBox6.TabIndex = 44
        Me.TextBox6.Text = "0"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(360, 432)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 24)
        Me.Button1.TabIndex = 45
        Me.Button1.Text = "Salva"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(456, 432)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 24)
        Me.Button2.TabIndex = 46
        Me.Button2.Text = "Chiudi"
        '
        'Form10
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(544, 464)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ComboBox12)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form10"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Serramenti"
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class

Partial Class Form15
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form15))

        Me.TextBox73.Location = New System.Drawing.Point(200, 104)
        Me.TextBox73.MaxLength = 254
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(56, 20)
        Me.TextBox73.TabIndex = 202
        Me.TextBox73.Text = ""
        '
        'TextBox74
        '
        Me.TextBox74.Enabled = False
        Me.TextBox74.Location = New System.Drawing.Point(200, 84)
        Me.TextBox74.MaxLength = 254
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(56, 20)
        Me.TextBox74.TabIndex = 201
        Me.TextBox74.Text = ""
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(32, 64)
        Me.Label90.Name = "Label90"
        Me.Label90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label90.Size = New System.Drawing.Size(152, 24)
        Me.Label90.TabIndex = 200
        Me.Label90.Text = "Rendimento di distribuzione"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox75
        '
        Me.TextBox75.Enabled = False
        Me.TextBox75.Location = New System.Drawing.Point(200, 64)
        Me.TextBox75.MaxLength = 254
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(56, 20)
        Me.TextBox75.TabIndex = 199
        Me.TextBox75.Text = ""
        '
        'TextBox76
        '
        Me.TextBox76.Enabled = False
        Me.TextBox76.Location = New System.Drawing.Point(200, 44)
        Me.TextBox76.MaxLength = 254
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(56, 20)
        Me.TextBox76.TabIndex = 178
        Me.TextBox76.Text = ""
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(8, 48)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(176, 16)
        Me.Label91.TabIndex = 177
        Me.Label91.Text = "Rendimento di regolazione"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox77
        '
        Me.TextBox77.Enabled = False
        Me.TextBox77.Location = New System.Drawing.Point(200, 24)
        Me.TextBox77.MaxLength = 254
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(56, 20)
        Me.TextBox77.TabIndex = 175
        Me.TextBox77.Text = ""
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(48, 16)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(136, 40)
        Me.Label92.TabIndex = 174
        Me.Label92.Text = "Rendimento di produzione"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.GroupBox33)
        Me.Panel18.Location = New System.Drawing.Point(192, 16)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(8, 112)
        Me.Panel18.TabIndex = 176
        '
        'GroupBox33
        '
        Me.GroupBox33.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox33.TabIndex = 0
        Me.GroupBox33.TabStop = False
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(208, 16)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(400, 23)
        Me.Label77.TabIndex = 169
        Me.Label77.Text = "PRINCIPALI RISULTATI DEI CALCOLI"
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.Label162)
        Me.GroupBox29.Controls.Add(Me.Label163)
        Me.GroupBox29.Controls.Add(Me.Label160)
        Me.GroupBox29.Controls.Add(Me.Label161)
        Me.GroupBox29.Controls.Add(Me.Label122)
        Me.GroupBox29.Controls.Add(Me.Label83)
        Me.GroupBox29.Controls.Add(Me.Label87)
        Me.GroupBox29.Controls.Add(Me.PictureBox16)
        Me.GroupBox29.Controls.Add(Me.TextBox72)
        Me.GroupBox29.Controls.Add(Me.PictureBox15)
        Me.GroupBox29.Controls.Add(Me.PictureBox13)
        Me.GroupBox29.Controls.Add(Me.Label84)
        Me.GroupBox29.Controls.Add(Me.TextBox69)
        Me.GroupBox29.Controls.Add(Me.TextBox70)
        Me.GroupBox29.Controls.Add(Me.Label85)
        Me.GroupBox29.Controls.Add(Me.TextBox71)
        Me.GroupBox29.Controls.Add(Me.Label86)
        Me.GroupBox29.Controls.Add(Me.Panel17)
        Me.GroupBox29.Controls.Add(Me.Label80)
        Me.GroupBox29.Controls.Add(Me.TextBox65)
        Me.GroupBox29.Controls.Add(Me.TextBox66)
        Me.GroupBox29.Controls.Add(Me.Label81)
        Me.GroupBox29.Controls.Add(Me.TextBox68)
        Me.GroupBox29.Controls.Add(Me.Label82)
        Me.GroupBox29.Controls.Add(Me.Panel16)
        Me.GroupBox29.Controls.Add(Me.AxMSFlexGrid1)
        Me.GroupBox29.Controls.Add(Me.AxMSFlexGrid2)
        Me.GroupBox29.Controls.Add(Me.Label78)
        Me.GroupBox29.Controls.Add(Me.GroupBox46)
        Me.GroupBox29.Controls.Add(Me.Label164)
        Me.GroupBox29.Location = New System.Drawing.Point(8, 40)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(640, 816)
        Me.GroupBox29.TabIndex = 189
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "a) Involucro edilizio e ricambi di aria"
        '
        'Label162
        '
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label162.Location = New System.Drawing.Point(610, 706)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(8, 8)
        Me.Label162.TabIndex = 230
        Me.Label162.Text = "3"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label163
        '
        Me.Label163.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label163.Location = New System.Drawing.Point(600, 704)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(32, 24)
        Me.Label163.TabIndex = 229
        Me.Label163.Text = "m  /h"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label160
        '
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label160.Location = New System.Drawing.Point(610, 658)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(8, 8)
        Me.Label160.TabIndex = 228
        Me.Label160.Text = "3"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label161
        '
        Me.Label161.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label161.Location = New System.Drawing.Point(600, 656)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(32, 24)
        Me.Label161.TabIndex = 227
        Me.Label161.Text = "m  /h"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label122
        '
        Me.Label122.ForeColor = System.Drawing.Color.Brown
        Me.Label122.Location = New System.Drawing.Point(368, 16)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(168, 16)
        Me.Label122.TabIndex = 225
        Me.Label122.Text = "Legenda codici dei componenti:"
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(8, 320)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(320, 48)
        Me.Label83.TabIndex = 224
        Me.Label83.Text = "Caratteristiche igrometriche e di massa superficiale dei componenti opachi dell'i" & _
        "nvolucro edilizio. Confronto con i valori limite riportati nell'allegato A della" & _
        " DGR VIII/5018 e s.m.i."
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(8, 752)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(152, 48)
        Me.Label87.TabIndex = 223
        Me.Label87.Text = "Rendimento termico delle apparecchiature di recupero del calore disperso"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(168, 760)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox16.TabIndex = 222
        Me.PictureBox16.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox16, "solo se previste dal progetto")
        '
        'TextBox72
        '
        Me.TextBox72.Enabled = False
        Me.TextBox72.Location = New System.Drawing.Point(200, 752)
        Me.TextBox72.MaxLength = 254
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(56, 20)
        Me.TextBox72.TabIndex = 221
        Me.TextBox72.Text = ""
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(168, 712)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox15.TabIndex = 220
        Me.PictureBox15.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox15, "solo se previste dal progetto")
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(168, 632)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox13.TabIndex = 219
        Me.PictureBox13.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox13, "specificare per le diverse zone")
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(8, 704)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(152, 48)
        Me.Label84.TabIndex = 218
        Me.Label84.Text = "Portata d'aria circolante attraverso apparecchiature di recupero del calore dispe" & _
        "rso"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(200, 704)
        Me.TextBox69.MaxLength = 254
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(392, 20)
        Me.TextBox69.TabIndex = 217
        Me.TextBox69.Text = ""
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(200, 656)
        Me.TextBox70.MaxLength = 254
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(392, 20)
        Me.TextBox70.TabIndex = 216
        Me.TextBox70.Text = ""
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(8, 656)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(176, 48)
        Me.Label85.TabIndex = 215
        Me.Label85.Text = "Portata d'aria di ricambio (G) solo nei casi di ventilzione meccanica controllata" & _
        ""
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(200, 624)
        Me.TextBox71.MaxLength = 254
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(392, 20)
        Me.TextBox71.TabIndex = 213
        Me.TextBox71.Text = ""
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(8, 624)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(152, 32)
        Me.Label86.TabIndex = 212
        Me.Label86.Text = "Numeri di ricambi d'aria (media nelle ore previste)"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.GroupBox31)
        Me.Panel17.Location = New System.Drawing.Point(192, 616)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(8, 184)
        Me.Panel17.TabIndex = 214
        '
        'GroupBox31
        '
        Me.GroupBox31.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox31.TabIndex = 0
        Me.GroupBox31.TabStop = False
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(8, 584)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(176, 32)
        Me.Label80.TabIndex = 209
        Me.Label80.Text = "Attenuazione dei ponti termici (provvedimenti e calcoli)"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(200, 584)
        Me.TextBox65.MaxLength = 254
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(432, 20)
        Me.TextBox65.TabIndex = 208
        Me.TextBox65.Text = ""
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(200, 536)
        Me.TextBox66.MaxLength = 254
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(432, 20)
        Me.TextBox66.TabIndex = 206
        Me.TextBox66.Text = ""
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(8, 536)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(176, 48)
        Me.Label81.TabIndex = 205
        Me.Label81.Text = "Valutazione dell'efficacia dei sistemi schermanti delle superfici vetrate"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(200, 504)
        Me.TextBox68.MaxLength = 254
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(432, 20)
        Me.TextBox68.TabIndex = 203
        Me.TextBox68.Text = ""
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(24, 504)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(160, 32)
        Me.Label82.TabIndex = 202
        Me.Label82.Text = "Classe di permeabilità all'aria dei serramenti esterni"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.GroupBox30)
        Me.Panel16.Location = New System.Drawing.Point(192, 496)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(8, 120)
        Me.Panel16.TabIndex = 204
        '
        'GroupBox30
        '
        Me.GroupBox30.Location = New System.Drawing.Point(0, -48)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(88, 600)
        Me.GroupBox30.TabIndex = 0
        Me.GroupBox30.TabStop = False
        '
        'AxMSFlexGrid1
        '
        Me.AxMSFlexGrid1.ContainingControl = Me
        Me.AxMSFlexGrid1.Location = New System.Drawing.Point(8, 376)
        Me.AxMSFlexGrid1.Name = "AxMSFlexGrid1"
        Me.AxMSFlexGrid1.OcxState = CType(resources.GetObject("AxMSFlexGrid1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMSFlexGrid1.Rows = 200
        Me.AxMSFlexGrid1.Cols = 5
        Me.AxMSFlexGrid1.Size = New System.Drawing.Size(624, 112)
        Me.AxMSFlexGrid1.TabIndex = 188
        Me.AxMSFlexGrid1.TabStop = False
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(8, 136)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(320, 48)
        Me.Label78.TabIndex = 187
        Me.Label78.Text = "Caratteristiche termiche dei componenti dell'involucro edilizio. Confronto con i " & _
        "valori limite riportati nell'allegato A della DGR VIII/5018 e s.m.i."
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.Button2)
        Me.GroupBox46.Controls.Add(Me.Label130)
        Me.GroupBox46.Controls.Add(Me.Label129)
        Me.GroupBox46.Controls.Add(Me.Label128)
        Me.GroupBox46.Controls.Add(Me.Label127)
        Me.GroupBox46.Controls.Add(Me.Label126)
        Me.GroupBox46.Controls.Add(Me.Label125)
        Me.GroupBox46.Controls.Add(Me.Label124)
        Me.GroupBox46.Controls.Add(Me.Label123)
        Me.GroupBox46.Location = New System.Drawing.Point(360, 16)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(272, 160)
        Me.GroupBox46.TabIndex = 226
        Me.GroupBox46.TabStop = False
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(216, 104)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 40)
        Me.Button2.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.Button2, "Aggiorna elenco componenti")
        '
        'Label130
        '
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(8, 136)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(184, 16)
        Me.Label130.TabIndex = 7
        Me.Label130.Text = "Cod. SE : Serramenti"
        '
        'Label129
        '
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(8, 120)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(184, 16)
        Me.Label129.TabIndex = 6
        Me.Label129.Text = "Cod. ED : Elemento divisorio tra alloggi"
        '
        'Label128
        '
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(8, 104)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(184, 16)
        Me.Label128.TabIndex = 5
        Me.Label128.Text = "Cod. ST : Solaio verso terreno o esterno"
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(8, 88)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(192, 16)
        Me.Label127.TabIndex = 4
        Me.Label127.Text = "Cod. SS : Solaio confinante con sottotetto"
        '
        'Label126
        '
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(8, 72)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(192, 16)
        Me.Label126.TabIndex = 3
        Me.Label126.Text = "Cod. SC : Solaio verso cantina o garage"
        '
        'Label125
        '
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(8, 56)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(152, 16)
        Me.Label125.TabIndex = 2
        Me.Label125.Text = "Cod. PS : Parete verso vano scale"
        '
        'Label124
        '
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(8, 40)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(152, 16)
        Me.Label124.TabIndex = 1
        Me.Label124.Text = "Cod. CO : Copertura"
        '
        'Label123
        '
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(8, 24)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(152, 16)
        Me.Label123.TabIndex = 0
        Me.Label123.Text = "Cod. PV : Parete verticale"
        '
        'Label164
        '
        Me.Label164.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label164.Location = New System.Drawing.Point(264, 752)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(28, 24)
        Me.Label164.TabIndex = 205
        Me.Label164.Text = "%"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TextBox89)
        Me.TabPage5.Controls.Add(Me.Label105)
        Me.TabPage5.Controls.Add(Me.TextBox90)
        Me.TabPage5.Controls.Add(Me.Label106)
        Me.TabPage5.Controls.Add(Me.Label104)
        Me.TabPage5.Controls.Add(Me.Label108)
        Me.TabPage5.Controls.Add(Me.Panel24)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(656, 2274)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Note"
        '
        'TextBox89
        '
        Me.TextBox89.Location = New System.Drawing.Point(200, 200)
        Me.TextBox89.MaxLength = 254
        Me.TextBox89.Multiline = True
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(448, 88)
        Me.TextBox89.TabIndex = 186
        Me.TextBox89.Text = ""
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(16, 192)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(168, 112)
        Me.Label105.TabIndex = 185
        Me.Label105.Text = "Indicare le tecnologie che, in sede di progetto, sono state valutate ai fini del " & _
        "soddisfacimento del fabbisogno energetico mediante ricorso a fonti rinnovabili d" & _
        "i energia o assimilate"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox90
        '
        Me.TextBox90.Location = New System.Drawing.Point(200, 56)
        Me.TextBox90.MaxLength = 254
        Me.TextBox90.Multiline = True
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(448, 88)
        Me.TextBox90.TabIndex = 184
        Me.TextBox90.Text = ""
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(16, 56)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(168, 96)
        Me.Label106.TabIndex = 183
        Me.Label106.Text = "Nei casi in cui la normativa vigente consente di derogare ad obblighi generalment" & _
        "e validi in questa sezione vanno adeguatamente illustrati i motivi che giustific" & _
        "ano la deroga nel caso specifico"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(200, 160)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(400, 32)
        Me.Label104.TabIndex = 182
        Me.Label104.Text = "VALUTAZIONI SPECIFICHE PER L'UTILIZZO DELLE FONTI DI ENERGIA RINNOVABILE"
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(200, 16)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(400, 32)
        Me.Label108.TabIndex = 176
        Me.Label108.Text = "ELEMENTI SPECIFICI CHE MOTIVANO EVENTUALI DEROGHE A NORME FISSATE DALLA NORMATIVA " & _
        "VIGENTE"
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.GroupBox44)
        Me.Panel24.Location = New System.Drawing.Point(184, 8)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(16, 320)
        Me.Panel24.TabIndex = 173
        '
        'GroupBox44
        '
        Me.GroupBox44.Location = New System.Drawing.Point(8, -48)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(88, 632)
        Me.GroupBox44.TabIndex = 0
        Me.GroupBox44.TabStop = False
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.TextBox97)
        Me.TabPage6.Controls.Add(Me.Label121)
        Me.TabPage6.Controls.Add(Me.Label120)
        Me.TabPage6.Controls.Add(Me.Label119)
        Me.TabPage6.Controls.Add(Me.Label118)
        Me.TabPage6.Controls.Add(Me.Label117)
        Me.TabPage6.Controls.Add(Me.Label116)
        Me.TabPage6.Controls.Add(Me.TextBox96)
        Me.TabPage6.Controls.Add(Me.Label115)
        Me.TabPage6.Controls.Add(Me.TextBox95)
        Me.TabPage6.Controls.Add(Me.Label114)
        Me.TabPage6.Controls.Add(Me.TextBox94)
        Me.TabPage6.Controls.Add(Me.Label113)
        Me.TabPage6.Controls.Add(Me.TextBox93)
        Me.TabPage6.Controls.Add(Me.Label112)
        Me.TabPage6.Controls.Add(Me.TextBox92)
        Me.TabPage6.Controls.Add(Me.Label111)
        Me.TabPage6.Controls.Add(Me.TextBox91)
        Me.TabPage6.Controls.Add(Me.Label107)
        Me.TabPage6.Controls.Add(Me.Label109)
        Me.TabPage6.Controls.Add(Me.Panel25)
        Me.TabPage6.Controls.Add(Me.Label110)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(656, 2274)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Allegati"
        '
        'TextBox97
        '
        Me.TextBox97.Location = New System.Drawing.Point(200, 304)
        Me.TextBox97.MaxLength = 254
        Me.TextBox97.Multiline = True
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(408, 88)
        Me.TextBox97.TabIndex = 190
        Me.TextBox97.Text = ""
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(64, 296)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(112, 32)
        Me.Label121.TabIndex = 189
        Me.Label121.Text = "Altri eventuali allegati"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(200, 248)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(408, 32)
        Me.Label120.TabIndex = 188
        Me.Label120.Text = "tabelle con indicazione delle caratteristiche termiche dei componenti finestrati " & _
        "dell'involucro edilizio e loro permeabilità all'aria"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(200, 208)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(408, 32)
        Me.Label119.TabIndex = 187
        Me.Label119.Text = "tabelle con indicazione delle caratteristiche termiche, termoigrometriche e massa" & _
        " efficace dei componenti opachi dell'involucro edilizio"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(200, 168)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(408, 32)
        Me.Label118.TabIndex = 186
        Me.Label118.Text = "schemi funzionali degli impianti contenenti gli elementi di cui all'analoga voce " & _
        "del paragrafo 'Dati relativi agli impianti"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(200, 128)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(408, 32)
        Me.Label117.TabIndex = 185
    End Sub

End Class

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart30()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.Panel62.Controls.Add(Me.Panel72)
        Me.Panel62.Location = New System.Drawing.Point(0, 56)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(752, 520)
        Me.Panel62.TabIndex = 0
        Me.Panel62.TabStop = True
        Me.Panel81.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel81.AutoScroll = True
        Me.Panel81.BackColor = System.Drawing.SystemColors.Control
        Me.Panel81.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel81.Controls.Add(Me.Button164)
        Me.Panel81.Controls.Add(Me.GroupBox41)
        Me.Panel81.Controls.Add(Me.Label247)
        Me.Panel81.Controls.Add(Me.Button72)
        Me.Panel81.Controls.Add(Me.Panel138)
        Me.Panel81.Location = New System.Drawing.Point(8, 8)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(728, 496)
        Me.Panel81.TabIndex = 2
        Me.Panel81.Visible = False
        Me.GroupBox41.Controls.Add(Me.TextBox477)
        Me.GroupBox41.Controls.Add(Me.Label709)
        Me.GroupBox41.Controls.Add(Me.Label679)
        Me.GroupBox41.Controls.Add(Me.Label678)
        Me.GroupBox41.Controls.Add(Me.Label677)
        Me.GroupBox41.Controls.Add(Me.TextBox455)
        Me.GroupBox41.Controls.Add(Me.CheckBox13)
        Me.GroupBox41.Controls.Add(Me.TextBox456)
        Me.GroupBox41.Location = New System.Drawing.Point(32, 56)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(448, 120)
        Me.GroupBox41.TabIndex = 41
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "Sistema Elettrico Nazionale"
        Me.TextBox477.Location = New System.Drawing.Point(344, 40)
        Me.TextBox477.Name = "TextBox477"
        Me.TextBox477.Size = New System.Drawing.Size(72, 20)
        Me.TextBox477.TabIndex = 0
        Me.TextBox477.TabStop = False
        Me.TextBox477.Text = ""
        Me.TextBox477.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox477.Visible = False
        Me.Label709.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label709.ForeColor = System.Drawing.Color.DimGray
        Me.Label709.Location = New System.Drawing.Point(336, 16)
        Me.Label709.Name = "Label709"
        Me.Label709.Size = New System.Drawing.Size(88, 16)
        Me.Label709.TabIndex = 182
        Me.Label709.Text = "Prezzo (€) per kWh"
        Me.Label709.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label709.Visible = False
        Me.Label679.Location = New System.Drawing.Point(312, 80)
        Me.Label679.Name = "Label679"
        Me.Label679.Size = New System.Drawing.Size(16, 24)
        Me.Label679.TabIndex = 63
        Me.Label679.Text = "%"
        Me.Label679.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label679.Visible = False
        Me.Label678.Location = New System.Drawing.Point(312, 40)
        Me.Label678.Name = "Label678"
        Me.Label678.Size = New System.Drawing.Size(16, 24)
        Me.Label678.TabIndex = 62
        Me.Label678.Text = "%"
        Me.Label678.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label678.Visible = False
        Me.Label677.Location = New System.Drawing.Point(128, 80)
        Me.Label677.Name = "Label677"
        Me.Label677.Size = New System.Drawing.Size(144, 24)
        Me.Label677.TabIndex = 61
        Me.Label677.Text = "Rendimento di distribuzione"
        Me.Label677.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label677.Visible = False
        Me.TextBox455.Location = New System.Drawing.Point(280, 40)
        Me.TextBox455.Name = "TextBox455"
        Me.TextBox455.Size = New System.Drawing.Size(32, 20)
        Me.TextBox455.TabIndex = 59
        Me.TextBox455.TabStop = False
        Me.TextBox455.Text = ""
        Me.TextBox455.Visible = False
        Me.CheckBox13.Checked = True
        Me.CheckBox13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox13.Enabled = False
        Me.CheckBox13.Location = New System.Drawing.Point(32, 40)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(256, 24)
        Me.CheckBox13.TabIndex = 0
        Me.CheckBox13.TabStop = False
        Me.CheckBox13.Text = "Rendimento Sistema Elettrico Nazionale"
        Me.TextBox456.Location = New System.Drawing.Point(280, 80)
        Me.TextBox456.Name = "TextBox456"
        Me.TextBox456.Size = New System.Drawing.Size(32, 20)
        Me.TextBox456.TabIndex = 60
        Me.TextBox456.TabStop = False
        Me.TextBox456.Text = ""
        Me.TextBox456.Visible = False
        Me.Label247.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label247.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label247.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label247.Location = New System.Drawing.Point(16, 8)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(704, 40)
        Me.Label247.TabIndex = 37
        Me.Label247.Text = "Griglia Energetica"
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Panel138.Location = New System.Drawing.Point(648, 456)
        Me.Panel138.Name = "Panel138"
        Me.Panel138.Size = New System.Drawing.Size(72, 32)
        Me.Panel138.TabIndex = 60
        Me.Panel73.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel73.AutoScroll = True
        Me.Panel73.BackColor = System.Drawing.SystemColors.Control
        Me.Panel73.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel73.Controls.Add(Me.Button165)
        Me.Panel73.Controls.Add(Me.GroupBox37)
        Me.Panel73.Controls.Add(Me.Label118)
        Me.Panel73.Controls.Add(Me.Button41)
        Me.Panel73.Controls.Add(Me.Panel136)
        Me.Panel73.Location = New System.Drawing.Point(8, 8)
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Size = New System.Drawing.Size(728, 496)
        Me.Panel73.TabIndex = 1
        Me.Panel73.TabStop = True
        Me.Panel73.Visible = False
        Me.GroupBox37.Controls.Add(Me.RadioButton27)
        Me.GroupBox37.Controls.Add(Me.RadioButton29)
        Me.GroupBox37.Controls.Add(Me.RadioButton44)
        Me.GroupBox37.Location = New System.Drawing.Point(32, 56)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(296, 136)
        Me.GroupBox37.TabIndex = 0
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Combustibile"
        Me.RadioButton27.Location = New System.Drawing.Point(32, 60)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(152, 16)
        Me.RadioButton27.TabIndex = 182
        Me.RadioButton27.TabStop = True
        Me.RadioButton27.Text = "Gasolio"
        Me.RadioButton29.Location = New System.Drawing.Point(32, 88)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(152, 16)
        Me.RadioButton29.TabIndex = 183
        Me.RadioButton29.TabStop = True
        Me.RadioButton29.Text = "GPL"
        Me.RadioButton44.Checked = True
        Me.RadioButton44.Location = New System.Drawing.Point(32, 32)
        Me.RadioButton44.Name = "RadioButton44"
        Me.RadioButton44.Size = New System.Drawing.Size(152, 16)
        Me.RadioButton44.TabIndex = 1
        Me.RadioButton44.TabStop = True
        Me.RadioButton44.Text = "Metano"
        Me.Label118.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label118.Location = New System.Drawing.Point(16, 8)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(704, 40)
        Me.Label118.TabIndex = 37
        Me.Label118.Text = "Impianto di Acqua Calda Sanitaria"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Panel136.Location = New System.Drawing.Point(648, 456)
        Me.Panel136.Name = "Panel136"
        Me.Panel136.Size = New System.Drawing.Size(72, 32)
        Me.Panel136.TabIndex = 59
        Me.Panel72.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel72.AutoScroll = True
        Me.Panel72.BackColor = System.Drawing.SystemColors.Control
        Me.Panel72.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel72.Controls.Add(Me.AxMSFlexGrid15)
        Me.Panel72.Controls.Add(Me.GroupBox34)
        Me.Panel72.Controls.Add(Me.Label117)
        Me.Panel72.Controls.Add(Me.Button38)
        Me.Panel72.Controls.Add(Me.Panel137)
        Me.Panel72.Location = New System.Drawing.Point(8, 8)
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Size = New System.Drawing.Size(728, 496)
        Me.Panel72.TabIndex = 0
        Me.Panel72.TabStop = True
        Me.AxMSFlexGrid15.ContainingControl = Me
        Me.AxMSFlexGrid15.Location = New System.Drawing.Point(32, 280)
        Me.AxMSFlexGrid15.Name = "AxMSFlexGrid15"
        Me.AxMSFlexGrid15.OcxState = CType(resources.GetObject("AxMSFlexGrid15.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMSFlexGrid15.Rows = 12
        Me.AxMSFlexGrid15.Cols = 4
        Me.AxMSFlexGrid15.Size = New System.Drawing.Size(264, 200)
        Me.AxMSFlexGrid15.TabIndex = 180
        Me.AxMSFlexGrid15.TabStop = False
        Me.AxMSFlexGrid15.Visible = False
        Me.GroupBox34.Controls.Add(Me.RadioButton19)
        Me.GroupBox34.Controls.Add(Me.TextBox478)
        Me.GroupBox34.Controls.Add(Me.TextBox476)
        Me.GroupBox34.Controls.Add(Me.TextBox475)
        Me.GroupBox34.Controls.Add(Me.TextBox474)
        Me.GroupBox34.Controls.Add(Me.TextBox473)
        Me.GroupBox34.Controls.Add(Me.TextBox472)
        Me.GroupBox34.Controls.Add(Me.TextBox471)
        Me.GroupBox34.Controls.Add(Me.Label708)
        Me.GroupBox34.Controls.Add(Me.Label707)
        Me.GroupBox34.Controls.Add(Me.RadioButton6)
        Me.GroupBox34.Controls.Add(Me.RadioButton38)
        Me.GroupBox34.Controls.Add(Me.RadioButton36)
        Me.GroupBox34.Controls.Add(Me.RadioButton41)
        Me.GroupBox34.Controls.Add(Me.RadioButton15)
        Me.GroupBox34.Controls.Add(Me.RadioButton14)
        Me.GroupBox34.Controls.Add(Me.RadioButton42)
        Me.GroupBox34.Controls.Add(Me.RadioButton37)
        Me.GroupBox34.Location = New System.Drawing.Point(32, 56)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(488, 192)
        Me.GroupBox34.TabIndex = 0
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Combustibile"
        Me.RadioButton19.Location = New System.Drawing.Point(32, 160)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(144, 24)
        Me.RadioButton19.TabIndex = 188
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.Text = "Olio Combustibile"
        Me.TextBox478.Location = New System.Drawing.Point(368, 112)
        Me.TextBox478.Name = "TextBox478"
        Me.TextBox478.Size = New System.Drawing.Size(72, 20)
        Me.TextBox478.TabIndex = 187
        Me.TextBox478.Text = ""
        Me.TextBox478.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox478.Visible = False
        Me.TextBox476.Location = New System.Drawing.Point(368, 64)
        Me.TextBox476.Name = "TextBox476"
        Me.TextBox476.Size = New System.Drawing.Size(72, 20)
        Me.TextBox476.TabIndex = 186
        Me.TextBox476.Text = ""
        Me.TextBox476.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox476.Visible = False
        Me.TextBox475.Location = New System.Drawing.Point(368, 32)
        Me.TextBox475.Name = "TextBox475"
        Me.TextBox475.Size = New System.Drawing.Size(72, 20)
        Me.TextBox475.TabIndex = 185
        Me.TextBox475.Text = ""
        Me.TextBox475.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox475.Visible = False
        Me.TextBox474.Location = New System.Drawing.Point(128, 128)
        Me.TextBox474.Name = "TextBox474"
        Me.TextBox474.Size = New System.Drawing.Size(72, 20)
        Me.TextBox474.TabIndex = 184
        Me.TextBox474.Text = ""
        Me.TextBox474.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox474.Visible = False
        Me.TextBox473.Location = New System.Drawing.Point(128, 96)
        Me.TextBox473.Name = "TextBox473"
        Me.TextBox473.Size = New System.Drawing.Size(72, 20)
        Me.TextBox473.TabIndex = 183
        Me.TextBox473.Text = ""
        Me.TextBox473.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox473.Visible = False
        Me.TextBox472.Location = New System.Drawing.Point(128, 64)
        Me.TextBox472.Name = "TextBox472"
        Me.TextBox472.Size = New System.Drawing.Size(72, 20)
        Me.TextBox472.TabIndex = 182
        Me.TextBox472.Text = ""
        Me.TextBox472.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox472.Visible = False
        Me.TextBox471.Location = New System.Drawing.Point(128, 32)
        Me.TextBox471.Name = "TextBox471"
        Me.TextBox471.Size = New System.Drawing.Size(72, 20)
        Me.TextBox471.TabIndex = 181
        Me.TextBox471.Text = ""
        Me.TextBox471.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox471.Visible = False
        Me.Label708.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label708.ForeColor = System.Drawing.Color.DimGray
        Me.Label708.Location = New System.Drawing.Point(360, 8)
        Me.Label708.Name = "Label708"
        Me.Label708.Size = New System.Drawing.Size(88, 16)
        Me.Label708.TabIndex = 180
        Me.Label708.Text = "Prezzo (€) per kWh"
        Me.Label708.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label708.Visible = False
        Me.Label707.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label707.ForeColor = System.Drawing.Color.DimGray
        Me.Label707.Location = New System.Drawing.Point(120, 8)
        Me.Label707.Name = "Label707"
        Me.Label707.Size = New System.Drawing.Size(88, 16)
        Me.Label707.TabIndex = 179
        Me.Label707.Text = "Prezzo (€) per kWh"
        Me.Label707.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label707.Visible = False
        Me.RadioButton6.Location = New System.Drawing.Point(248, 128)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(144, 24)
        Me.RadioButton6.TabIndex = 178
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Altro"
        Me.RadioButton38.Location = New System.Drawing.Point(248, 96)
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.Size = New System.Drawing.Size(144, 24)
        Me.RadioButton38.TabIndex = 177
        Me.RadioButton38.TabStop = True
        Me.RadioButton38.Text = "Rifiuti Solidi Urbani"
        Me.RadioButton36.Location = New System.Drawing.Point(248, 64)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(152, 24)
        Me.RadioButton36.TabIndex = 176
        Me.RadioButton36.TabStop = True
        Me.RadioButton36.Text = "Biomasse"
        Me.RadioButton41.Location = New System.Drawing.Point(248, 32)
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.Size = New System.Drawing.Size(152, 24)
        Me.RadioButton41.TabIndex = 175
        Me.RadioButton41.TabStop = True
        Me.RadioButton41.Text = "Legna"
        Me.RadioButton15.Location = New System.Drawing.Point(32, 128)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(152, 24)
        Me.RadioButton15.TabIndex = 174
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.Text = "GPL"
        Me.RadioButton14.Location = New System.Drawing.Point(32, 96)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(152, 24)
        Me.RadioButton14.TabIndex = 173
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.Text = "Carbone"
        Me.RadioButton42.Location = New System.Drawing.Point(32, 64)
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.Size = New System.Drawing.Size(152, 24)
        Me.RadioButton42.TabIndex = 172
        Me.RadioButton42.TabStop = True
        Me.RadioButton42.Text = "Gasolio"
        Me.RadioButton37.Checked = True
        Me.RadioButton37.Location = New System.Drawing.Point(32, 32)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.Size = New System.Drawing.Size(152, 24)
        Me.RadioButton37.TabIndex = 1
        Me.RadioButton37.TabStop = True
        Me.RadioButton37.Text = "Metano"
        Me.Label117.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label117.Location = New System.Drawing.Point(16, 8)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(704, 40)
        Me.Label117.TabIndex = 37
        Me.Label117.Text = "Impianto di Riscaldamento"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Panel137.Location = New System.Drawing.Point(648, 456)
        Me.Panel137.Name = "Panel137"
        Me.Panel137.Size = New System.Drawing.Size(72, 32)
        Me.Panel137.TabIndex = 60
        Me.Panel128.Controls.Add(Me.Label824)
        Me.Panel128.Controls.Add(Me.Label822)
        Me.Panel128.Controls.Add(Me.Label681)
        Me.Panel128.Controls.Add(Me.TextBox457)
        Me.Panel128.Controls.Add(Me.Label536)
        Me.Panel128.Controls.Add(Me.Label535)
        Me.Panel128.Controls.Add(Me.Label533)
        Me.Panel128.Controls.Add(Me.Label532)
        Me.Panel128.Controls.Add(Me.Label530)
        Me.Panel128.Controls.Add(Me.Label529)
        Me.Panel128.Controls.Add(Me.Panel133)
        Me.Panel128.Controls.Add(Me.Label525)
        Me.Panel128.Controls.Add(Me.Label507)
        Me.Panel128.Controls.Add(Me.Label490)
        Me.Panel128.Controls.Add(Me.Label487)
        Me.Panel128.Controls.Add(Me.Label486)
        Me.Panel128.Controls.Add(Me.PictureBox97)
        Me.Panel128.Controls.Add(Me.PictureBox96)
        Me.Panel128.Controls.Add(Me.Button56)
        Me.Panel128.Controls.Add(Me.Label680)
        Me.Panel128.Controls.Add(Me.Panel144)
        Me.Panel128.Controls.Add(Me.PictureBox98)
        Me.Panel128.Controls.Add(Me.TextBox183)
        Me.Panel128.Controls.Add(Me.Label805)
        Me.Panel128.Controls.Add(Me.TextBox469)
        Me.Panel128.Controls.Add(Me.Label489)
        Me.Panel128.Location = New System.Drawing.Point(40, 72)
        Me.Panel128.Name = "Panel128"
        Me.Panel128.Size = New System.Drawing.Size(920, 576)
        Me.Panel128.TabIndex = 0
        Me.Panel128.TabStop = True
        Me.Label824.BackColor = System.Drawing.SystemColors.Control
        Me.Label824.Font = New System.Drawing.Font("ScriptS", 36.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label824.ForeColor = System.Drawing.Color.Brown
        Me.Label824.Location = New System.Drawing.Point(344, 240)
        Me.Label824.Name = "Label824"
        Me.Label824.Size = New System.Drawing.Size(56, 56)
        Me.Label824.TabIndex = 1007
        Me.Label824.Text = "it"
        Me.Label824.Visible = False
        Me.Label822.BackColor = System.Drawing.Color.Linen
        Me.Label822.Font = New System.Drawing.Font("ScriptS", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label822.ForeColor = System.Drawing.Color.Brown
        Me.Label822.Location = New System.Drawing.Point(696, 36)
        Me.Label822.Name = "Label822"
        Me.Label822.Size = New System.Drawing.Size(32, 32)
        Me.Label822.TabIndex = 1005
        Me.Label822.Text = "it"
        Me.Label822.Visible = False
        Me.Label681.Location = New System.Drawing.Point(368, 160)
        Me.Label681.Name = "Label681"
        Me.Label681.Size = New System.Drawing.Size(312, 24)
        Me.Label681.TabIndex = 43
        Me.Label681.Text = "Tutti i diritti riservati. Vietata la riproduzione non autorizzata."
        Me.Label681.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox457.Location = New System.Drawing.Point(576, 8)
        Me.TextBox457.Name = "TextBox457"
        Me.TextBox457.Size = New System.Drawing.Size(72, 20)
        Me.TextBox457.TabIndex = 42
        Me.TextBox457.Text = ""
        Me.TextBox457.Visible = False
        Me.Label536.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label536.Location = New System.Drawing.Point(704, 488)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(176, 16)
        Me.Label536.TabIndex = 40
        Me.Label536.Text = "00000 Città Esempio"
        Me.Label536.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label535.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label535.Location = New System.Drawing.Point(704, 472)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(176, 16)
        Me.Label535.TabIndex = 39
        Me.Label535.Text = "Corso Esempio, 10"
        Me.Label535.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label533.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label533.Location = New System.Drawing.Point(696, 432)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(192, 16)
        Me.Label533.TabIndex = 37
        Me.Label533.Text = "Servizi Tecnici Regionali"
        Me.Label533.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label532.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label532.Location = New System.Drawing.Point(416, 488)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(184, 16)
        Me.Label532.TabIndex = 36
        Me.Label532.Text = "11111 Paese Esempio (XX)"
        Me.Label532.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label530.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label530.Location = New System.Drawing.Point(416, 472)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(184, 16)
        Me.Label530.TabIndex = 34
        Me.Label530.Text = "Piazza Esempio, 5"
        Me.Label530.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label529.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label529.Location = New System.Drawing.Point(416, 456)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(184, 16)
        Me.Label529.TabIndex = 33
        Me.Label529.Text = "IRE-ENTE"
        Me.Label529.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel133.Controls.Add(Me.GroupBox15)
        Me.Panel133.Location = New System.Drawing.Point(16, 312)
        Me.Panel133.Name = "Panel133"
        Me.Panel133.Size = New System.Drawing.Size(896, 32)
        Me.Panel133.TabIndex = 32
        Me.GroupBox15.Location = New System.Drawing.Point(-24, 12)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(936, 32)
        Me.GroupBox15.TabIndex = 0
        Me.GroupBox15.TabStop = False
        Me.Label525.Location = New System.Drawing.Point(680, 416)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(224, 16)
        Me.Label525.TabIndex = 29
        Me.Label525.Text = "Agenzia Esempio di Innovazione"
        Me.Label525.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label507.Location = New System.Drawing.Point(368, 136)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(152, 16)
        Me.Label507.TabIndex = 27
        Me.Label507.Text = "Versione 1"
        Me.Label507.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label490.Location = New System.Drawing.Point(416, 432)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(184, 16)
        Me.Label490.TabIndex = 26
        Me.Label490.Text = "Ente Esempio di Studi"
        Me.Label490.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label487.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label487.Location = New System.Drawing.Point(688, 456)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(208, 16)
        Me.Label487.TabIndex = 6
        Me.Label487.Text = "Esempio Energia Srl"
        Me.Label487.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label486.Location = New System.Drawing.Point(392, 416)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(232, 16)
        Me.Label486.TabIndex = 5
        Me.Label486.Text = "Laboratorio Esempio Edilizia"
        Me.Label486.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PictureBox97.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox97.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox97.Image = CType(resources.GetObject("PictureBox97.Image"), System.Drawing.Image)
        Me.PictureBox97.Location = New System.Drawing.Point(448, 368)
        Me.PictureBox97.Name = "PictureBox97"
        Me.PictureBox97.Size = New System.Drawing.Size(112, 40)
        Me.PictureBox97.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox97.TabIndex = 3
        Me.PictureBox97.TabStop = False
        Me.PictureBox96.Image = CType(resources.GetObject("PictureBox96.Image"), System.Drawing.Image)
        Me.PictureBox96.Location = New System.Drawing.Point(16, 32)
        Me.PictureBox96.Name = "PictureBox96"
        Me.PictureBox96.Size = New System.Drawing.Size(344, 280)
        Me.PictureBox96.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox96.TabIndex = 2
        Me.PictureBox96.TabStop = False
        Me.Label680.Location = New System.Drawing.Point(416, 8)
        Me.Label680.Name = "Label680"
        Me.Label680.Size = New System.Drawing.Size(144, 24)
        Me.Label680.TabIndex = 41
        Me.Label680.Text = "Impostazioni internazionali"
        Me.Label680.Visible = False
        Me.Panel144.Controls.Add(Me.Label753)
        Me.Panel144.Controls.Add(Me.Label752)
        Me.Panel144.Controls.Add(Me.Label537)
        Me.Panel144.Controls.Add(Me.Label534)
        Me.Panel144.Controls.Add(Me.Label531)
        Me.Panel144.Controls.Add(Me.Label502)
        Me.Panel144.Controls.Add(Me.Label174)
        Me.Panel144.Controls.Add(Me.Label173)
        Me.Panel144.Controls.Add(Me.Label172)
        Me.Panel144.Controls.Add(Me.Label171)
        Me.Panel144.Controls.Add(Me.Label170)
        Me.Panel144.Controls.Add(Me.Label686)
        Me.Panel144.Controls.Add(Me.Label685)
        Me.Panel144.Controls.Add(Me.LinkLabel1)
        Me.Panel144.Controls.Add(Me.Label539)
        Me.Panel144.Controls.Add(Me.LinkLabel2)
        Me.Panel144.Controls.Add(Me.Label538)
        Me.Panel144.Location = New System.Drawing.Point(16, 344)
        Me.Panel144.Name = "Panel144"
        Me.Panel144.Size = New System.Drawing.Size(344, 224)
        Me.Panel144.TabIndex = 48
        Me.Label753.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label753.Location = New System.Drawing.Point(8, 160)
        Me.Label753.Name = "Label753"
        Me.Label753.Size = New System.Drawing.Size(384, 16)
        Me.Label753.TabIndex = 60
        Me.Label753.Text = "da Ente Territoriale Esempio. Vietata la vendita."
        Me.Label752.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label752.Location = New System.Drawing.Point(8, 144)
        Me.Label752.Name = "Label752"
        Me.Label752.Size = New System.Drawing.Size(384, 16)
        Me.Label752.TabIndex = 59
        Me.Label752.Text = "degli edifici e alla verifica del rispetto dei requisiti minimi di prestazione fis" & _
            "sati"
        Me.Label537.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label537.Location = New System.Drawing.Point(120, 106)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(72, 16)
        Me.Label537.TabIndex = 54
        Me.Label537.Text = "Mario Bianchi"
        Me.Label534.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label534.Location = New System.Drawing.Point(120, 90)
        Me.Label534.Name = "Label534"
        Me.Label534.Size = New System.Drawing.Size(72, 16)
        Me.Label534.TabIndex = 53
        Me.Label534.Text = "Luca Verdi"
        Me.Label531.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label531.Location = New System.Drawing.Point(120, 74)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(72, 16)
        Me.Label531.TabIndex = 52
        Me.Label531.Text = "Anna Neri"
        Me.Label502.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label502.Location = New System.Drawing.Point(8, 106)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(72, 16)
        Me.Label502.TabIndex = 51
        Me.Label502.Text = "Paolo Gialli"
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(8, 90)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(72, 16)
        Me.Label174.TabIndex = 50
        Me.Label174.Text = "Marco Rossi"
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(8, 74)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(72, 16)
        Me.Label173.TabIndex = 49
        Me.Label173.Text = "Sara Blu"
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(120, 58)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(96, 16)
        Me.Label172.TabIndex = 48
        Me.Label172.Text = "Esempio Energia Srl"
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(8, 58)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(72, 16)
        Me.Label171.TabIndex = 47
        Me.Label171.Text = "IRE-ENTE"
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(8, 40)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(320, 16)
        Me.Label170.TabIndex = 46
        Me.Label170.Text = "Autori:"
        Me.Label686.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label686.Location = New System.Drawing.Point(8, 24)
        Me.Label686.Name = "Label686"
        Me.Label686.Size = New System.Drawing.Size(384, 16)
        Me.Label686.TabIndex = 45
        Me.Label686.Text = "per la certificazione energetica degli edifici di Ente Territoriale Esempio."
        Me.Label685.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label685.Location = New System.Drawing.Point(8, 8)
        Me.Label685.Name = "Label685"
    End Sub

#End Region

End Class

Partial Public Class Form15
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form15))
        Me.Label117.Text = "elaborati grafici relativi ad eventuali sistemi solari passivi specificatamente pr" & _
        "ogettati per favorire lo sfruttamento degli apporti solari"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label116.Location = New System.Drawing.Point(120, 248)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(16, 23)
        Me.Label116.TabIndex = 184
        Me.Label116.Text = "n."
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox96.Location = New System.Drawing.Point(144, 248)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(32, 20)
        Me.TextBox96.TabIndex = 183
        Me.TextBox96.Text = ""
        Me.TextBox96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label115.Location = New System.Drawing.Point(120, 208)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(16, 23)
        Me.Label115.TabIndex = 182
        Me.Label115.Text = "n."
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox95.Location = New System.Drawing.Point(144, 208)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(32, 20)
        Me.TextBox95.TabIndex = 181
        Me.TextBox95.Text = ""
        Me.TextBox95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label114.Location = New System.Drawing.Point(120, 168)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(16, 23)
        Me.Label114.TabIndex = 180
        Me.Label114.Text = "n."
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox94.Location = New System.Drawing.Point(144, 168)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(32, 20)
        Me.TextBox94.TabIndex = 179
        Me.TextBox94.Text = ""
        Me.TextBox94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label113.Location = New System.Drawing.Point(120, 128)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(16, 23)
        Me.Label113.TabIndex = 178
        Me.Label113.Text = "n."
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox93.Location = New System.Drawing.Point(144, 128)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(32, 20)
        Me.TextBox93.TabIndex = 177
        Me.TextBox93.Text = ""
        Me.TextBox93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label112.Location = New System.Drawing.Point(120, 88)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(16, 23)
        Me.Label112.TabIndex = 176
        Me.Label112.Text = "n."
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox92.Location = New System.Drawing.Point(144, 88)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(32, 20)
        Me.TextBox92.TabIndex = 175
        Me.TextBox92.Text = ""
        Me.TextBox92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label111.Location = New System.Drawing.Point(120, 48)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(16, 23)
        Me.Label111.TabIndex = 174
        Me.Label111.Text = "n."
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox91.Location = New System.Drawing.Point(144, 48)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(32, 20)
        Me.TextBox91.TabIndex = 173
        Me.TextBox91.Text = ""
        Me.TextBox91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label107.Location = New System.Drawing.Point(200, 40)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(408, 48)
        Me.Label107.TabIndex = 172
        Me.Label107.Text = "piante di ciascun piano degli edifici con orientamento e indicazione d'uso preval" & _
        "ente dei singoli locali"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(208, 16)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(400, 23)
        Me.Label109.TabIndex = 171
        Me.Label109.Text = "DOCUMENTAZIONE ALLEGATA (elenco indicativo)"
        Me.Panel25.Controls.Add(Me.GroupBox45)
        Me.Panel25.Location = New System.Drawing.Point(184, 8)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(16, 408)
        Me.Panel25.TabIndex = 168
        Me.GroupBox45.Location = New System.Drawing.Point(8, -48)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(88, 632)
        Me.GroupBox45.TabIndex = 0
        Me.GroupBox45.TabStop = False
        Me.Label110.Location = New System.Drawing.Point(200, 88)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(408, 32)
        Me.Label110.TabIndex = 170
        Me.Label110.Text = "prospetti e sezioni degli edifici con evidenziazione di eventuali sistemi di prote" & _
        "zione solare (completi di documentazione relativa alla marcatura CE)"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(680, 32)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(32, 32)
        Me.Button1.TabIndex = 94
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(702, 293)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form15"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PRIVETRO - Relazione Tecnica"
        CType(Me.AxMSFlexGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox42.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.GroupBox40.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.GroupBox38.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.GroupBox36.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.GroupBox34.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        CType(Me.AxMSFlexGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox46.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class

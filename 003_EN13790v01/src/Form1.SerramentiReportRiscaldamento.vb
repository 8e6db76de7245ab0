Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Math
Imports MySql.Data.MySqlClient

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart18()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Dim s1 As Object() = New Object() {"Nord", "Nord/Est", "Est", "Sud/Est", "Sud", "Sud/Ovest", "Ovest", "Nord/Ovest"}
        Dim s2 As Object() = New Object() {""}
        Label583.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label583.Location = New System.Drawing.Point(134, 128)
        Label583.Name = "Label583"
        Label583.Size = New System.Drawing.Size(8, 8)
        Label583.TabIndex = 133
        Label583.Text = "2"
        Label583.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        RadioButton18.Location = New System.Drawing.Point(16, 128)
        RadioButton18.Name = "RadioButton18"
        RadioButton18.Size = New System.Drawing.Size(152, 16)
        RadioButton18.TabIndex = 83
        RadioButton18.TabStop = True
        RadioButton18.Text = "Superficie vetrata ( m"
        Label471.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label471.Location = New System.Drawing.Point(200, 80)
        Label471.Name = "Label471"
        Label471.Size = New System.Drawing.Size(48, 16)
        Label471.TabIndex = 131
        Label471.Text = "N/O"
        Label471.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        TextBox385.Location = New System.Drawing.Point(200, 96)
        TextBox385.Name = "TextBox385"
        TextBox385.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        TextBox385.Size = New System.Drawing.Size(48, 20)
        TextBox385.TabIndex = 92
        TextBox385.Text = ""
        TextBox385.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(TextBox385, "Superficie trasparente rispetto a quella totale")
        Label470.Location = New System.Drawing.Point(152, 80)
        Label470.Name = "Label470"
        Label470.Size = New System.Drawing.Size(48, 16)
        Label470.TabIndex = 129
        Label470.Text = "O"
        Label470.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        TextBox384.Location = New System.Drawing.Point(152, 96)
        TextBox384.Name = "TextBox384"
        TextBox384.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        TextBox384.Size = New System.Drawing.Size(48, 20)
        TextBox384.TabIndex = 91
        TextBox384.Text = ""
        TextBox384.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(TextBox384, "Superficie trasparente rispetto a quella totale")
        Label469.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label469.Location = New System.Drawing.Point(104, 80)
        Label469.Name = "Label469"
        Label469.Size = New System.Drawing.Size(48, 16)
        Label469.TabIndex = 127
        Label469.Text = "S/O"
        Label469.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        TextBox383.Location = New System.Drawing.Point(104, 96)
        TextBox383.Name = "TextBox383"
        TextBox383.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        TextBox383.Size = New System.Drawing.Size(48, 20)
        TextBox383.TabIndex = 90
        TextBox383.Text = ""
        TextBox383.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(TextBox383, "Superficie trasparente rispetto a quella totale")
        Label468.Location = New System.Drawing.Point(56, 80)
        Label468.Name = "Label468"
        Label468.Size = New System.Drawing.Size(48, 16)
        Label468.TabIndex = 125
        Label468.Text = "S"
        Label468.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        TextBox382.Location = New System.Drawing.Point(56, 96)
        TextBox382.Name = "TextBox382"
        TextBox382.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        TextBox382.Size = New System.Drawing.Size(48, 20)
        TextBox382.TabIndex = 89
        TextBox382.Text = ""
        TextBox382.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(TextBox382, "Superficie trasparente rispetto a quella totale")
        Label467.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label467.Location = New System.Drawing.Point(200, 40)
        Label467.Name = "Label467"
        Label467.Size = New System.Drawing.Size(48, 16)
        Label467.TabIndex = 123
        Label467.Text = "S/E"
        Label467.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        TextBox381.Location = New System.Drawing.Point(200, 56)
        TextBox381.Name = "TextBox381"
        TextBox381.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        TextBox381.Size = New System.Drawing.Size(48, 20)
        TextBox381.TabIndex = 88
        TextBox381.Text = ""
        TextBox381.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(TextBox381, "Superficie trasparente rispetto a quella totale")
        Label466.Location = New System.Drawing.Point(152, 40)
        Label466.Name = "Label466"
        Label466.Size = New System.Drawing.Size(48, 16)
        Label466.TabIndex = 121
        Label466.Text = "E"
        Label466.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        TextBox380.Location = New System.Drawing.Point(152, 56)
        TextBox380.Name = "TextBox380"
        TextBox380.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        TextBox380.Size = New System.Drawing.Size(48, 20)
        TextBox380.TabIndex = 87
        TextBox380.Text = ""
        TextBox380.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(TextBox380, "Superficie trasparente rispetto a quella totale")
        Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label78.Location = New System.Drawing.Point(104, 40)
        Label78.Name = "Label78"
        Label78.Size = New System.Drawing.Size(48, 16)
        Label78.TabIndex = 119
        Label78.Text = "N/E"
        Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        TextBox69.Location = New System.Drawing.Point(104, 56)
        TextBox69.Name = "TextBox69"
        TextBox69.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        TextBox69.Size = New System.Drawing.Size(48, 20)
        TextBox69.TabIndex = 86
        TextBox69.Text = ""
        TextBox69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(TextBox69, "Superficie trasparente rispetto a quella totale")
        Label77.Location = New System.Drawing.Point(56, 40)
        Label77.Name = "Label77"
        Label77.Size = New System.Drawing.Size(48, 16)
        Label77.TabIndex = 117
        Label77.Text = "N"
        Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton8.Location = New System.Drawing.Point(16, 240)
        RadioButton8.Name = "RadioButton8"
        RadioButton8.Size = New System.Drawing.Size(192, 16)
        RadioButton8.TabIndex = 84
        RadioButton8.TabStop = True
        RadioButton8.Text = "Personalizza superficie vetrata"
        Label254.Enabled = False
        Label254.Location = New System.Drawing.Point(32, 264)
        Label254.Name = "Label254"
        Label254.Size = New System.Drawing.Size(72, 16)
        Label254.TabIndex = 115
        Label254.Text = "Esposizione"
        Label254.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ComboBox23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox23.Enabled = False
        ComboBox23.Items.AddRange(s1)
        ComboBox23.Location = New System.Drawing.Point(120, 264)
        ComboBox23.Name = "ComboBox23"
        ComboBox23.Size = New System.Drawing.Size(128, 21)
        ComboBox23.TabIndex = 101
        RadioButton7.Checked = True
        RadioButton7.Location = New System.Drawing.Point(16, 16)
        RadioButton7.Name = "RadioButton7"
        RadioButton7.Size = New System.Drawing.Size(144, 16)
        RadioButton7.TabIndex = 82
        RadioButton7.TabStop = True
        RadioButton7.Text = "Superficie vetrata ( % )"
        Panel84.BackColor = System.Drawing.SystemColors.Control
        Panel84.Controls.Add(Button73)
        Panel84.Controls.Add(Button54)
        Panel84.Controls.Add(PictureBox11)
        Panel84.Controls.Add(Label262)
        Panel84.Controls.Add(ComboBox10)
        Panel84.Controls.Add(ComboBox7)
        Panel84.Controls.Add(GroupBox42)
        Panel84.Location = New System.Drawing.Point(16, 24)
        Panel84.Name = "Panel84"
        Panel84.Size = New System.Drawing.Size(264, 280)
        Panel84.TabIndex = 0
        Panel84.TabStop = True
        Button73.BackColor = System.Drawing.Color.Silver
        Button73.Cursor = System.Windows.Forms.Cursors.Hand
        Button73.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Button73.Location = New System.Drawing.Point(248, 0)
        Button73.Name = "Button73"
        Button73.Size = New System.Drawing.Size(16, 16)
        Button73.TabIndex = 75
        Button73.Text = ">"
        Button54.BackColor = System.Drawing.Color.Silver
        Button54.Cursor = System.Windows.Forms.Cursors.Hand
        Button54.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Button54.Location = New System.Drawing.Point(248, 0)
        Button54.Name = "Button54"
        Button54.Size = New System.Drawing.Size(16, 16)
        Button54.TabIndex = 68
        Button54.Text = "<"
        PictureBox11.BackColor = System.Drawing.Color.Silver
        PictureBox11.Location = New System.Drawing.Point(8, 0)
        PictureBox11.Name = "PictureBox11"
        PictureBox11.Size = New System.Drawing.Size(16, 16)
        PictureBox11.TabIndex = 2
        PictureBox11.TabStop = False
        Label262.BackColor = System.Drawing.Color.Silver
        Label262.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label262.Location = New System.Drawing.Point(0, 0)
        Label262.Name = "Label262"
        Label262.Size = New System.Drawing.Size(248, 16)
        Label262.TabIndex = 0
        Label262.Text = "          Tipologia di Serramenti"
        Label262.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox10.Location = New System.Drawing.Point(136, 72)
        ComboBox10.Name = "ComboBox10"
        ComboBox10.Size = New System.Drawing.Size(112, 21)
        ComboBox10.TabIndex = 77
        ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox7.Items.AddRange(s2)
        ComboBox7.Location = New System.Drawing.Point(136, 40)
        ComboBox7.Name = "ComboBox7"
        ComboBox7.Size = New System.Drawing.Size(112, 21)
        ComboBox7.TabIndex = 76
        GroupBox42.Controls.Add(Label727)
        GroupBox42.Controls.Add(Label726)
        GroupBox42.Controls.Add(TextBox483)
        GroupBox42.Controls.Add(Label160)
        GroupBox42.Controls.Add(Button177)
        GroupBox42.Controls.Add(Button173)
        GroupBox42.Controls.Add(Label23)
        GroupBox42.Controls.Add(TextBox421)
        GroupBox42.Controls.Add(Label582)
        GroupBox42.Controls.Add(Label604)
        GroupBox42.Controls.Add(Button179)
        GroupBox42.Location = New System.Drawing.Point(0, 24)
        GroupBox42.Name = "GroupBox42"
        GroupBox42.Size = New System.Drawing.Size(264, 256)
        GroupBox42.TabIndex = 113
        GroupBox42.TabStop = False
        Label727.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label727.ForeColor = System.Drawing.Color.DimGray
        Label727.Location = New System.Drawing.Point(216, 176)
        Label727.Name = "Label727"
        Label727.Size = New System.Drawing.Size(16, 8)
        Label727.TabIndex = 141
        Label727.Text = "-1"
        Label726.ForeColor = System.Drawing.Color.DimGray
        Label726.Location = New System.Drawing.Point(208, 176)
        Label726.Name = "Label726"
        Label726.Size = New System.Drawing.Size(48, 24)
        Label726.TabIndex = 139
        Label726.Text = "h"
        Label726.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        TextBox483.BackColor = System.Drawing.SystemColors.ControlLightLight
        TextBox483.Enabled = False
        TextBox483.Location = New System.Drawing.Point(168, 176)
        TextBox483.Name = "TextBox483"
        TextBox483.Size = New System.Drawing.Size(40, 20)
        TextBox483.TabIndex = 138
        TextBox483.Text = ""
        Label160.BackColor = System.Drawing.SystemColors.Control
        Label160.Location = New System.Drawing.Point(8, 176)
        Label160.Name = "Label160"
        Label160.Size = New System.Drawing.Size(176, 24)
        Label160.TabIndex = 137
        Label160.Text = "Ricambi d'aria"
        Label160.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button177.Cursor = System.Windows.Forms.Cursors.Hand
        Button177.Location = New System.Drawing.Point(208, 208)
        Button177.Name = "Button177"
        Button177.Size = New System.Drawing.Size(32, 32)
        Button177.TabIndex = 136
        ToolTip1.SetToolTip(Button177, "Sblocca trasmittanza termica e ricambi orari")
        Button173.Cursor = System.Windows.Forms.Cursors.Help
        Button173.Location = New System.Drawing.Point(16, 216)
        Button173.Name = "Button173"
        Button173.Size = New System.Drawing.Size(32, 32)
        Button173.TabIndex = 80
        ToolTip1.SetToolTip(Button173, "Calcola trasmittanza termica e ricambi orari")
        Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label23.ForeColor = System.Drawing.Color.DimGray
        Label23.Location = New System.Drawing.Point(232, 144)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(8, 8)
        Label23.TabIndex = 122
        Label23.Text = "2"
        TextBox421.BackColor = System.Drawing.SystemColors.ControlLightLight
        TextBox421.Enabled = False
        TextBox421.Location = New System.Drawing.Point(168, 144)
        TextBox421.Name = "TextBox421"
        TextBox421.Size = New System.Drawing.Size(40, 20)
        TextBox421.TabIndex = 85
        TextBox421.TabStop = False
        TextBox421.Text = ""
        Label582.BackColor = System.Drawing.SystemColors.Control
        Label582.Location = New System.Drawing.Point(8, 144)
        Label582.Name = "Label582"
        Label582.Size = New System.Drawing.Size(176, 24)
        Label582.TabIndex = 86
        Label582.Text = "Trasmittanza termica serramenti"
        Label582.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label604.ForeColor = System.Drawing.Color.DimGray
        Label604.Location = New System.Drawing.Point(208, 144)
        Label604.Name = "Label604"
        Label604.Size = New System.Drawing.Size(48, 24)
        Label604.TabIndex = 121
        Label604.Text = "W/m  K"
        Label604.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button179.Cursor = System.Windows.Forms.Cursors.Hand
        Button179.Location = New System.Drawing.Point(208, 208)
        Button179.Name = "Button179"
        Button179.Size = New System.Drawing.Size(32, 32)
        Button179.TabIndex = 140
        ToolTip1.SetToolTip(Button179, "Blocca trasmittanza termica e ricambi orari")
        Button179.Visible = False
        Button1.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Button1.BackColor = System.Drawing.SystemColors.Control
        Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Button1.Location = New System.Drawing.Point(312, 8)
        Button1.Name = "Button1"
        Button1.Size = New System.Drawing.Size(48, 32)
        Button1.TabIndex = 135
        Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Button1, "Energia Primaria")
        Button1.Visible = False
        Panel11.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Panel11.AutoScroll = True
        Panel11.BackColor = System.Drawing.Color.DarkGray
        Panel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel11.Controls.Add(Panel21)
        Panel11.Controls.Add(Panel3)
        Panel11.Controls.Add(Panel28)
        Panel11.Controls.Add(Panel6)
        Panel11.Controls.Add(Panel5)
        Panel11.Controls.Add(Panel4)
        Panel11.Location = New System.Drawing.Point(752, 56)
        Panel11.Name = "Panel11"
        Panel11.Size = New System.Drawing.Size(256, 272)
        Panel11.TabIndex = 11
        Panel21.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Panel21.AutoScroll = True
        Panel21.BackColor = System.Drawing.SystemColors.Control
        Panel21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel21.Controls.Add(Label478)
        Panel21.Controls.Add(Label479)
        Panel21.Controls.Add(Label476)
        Panel21.Controls.Add(Label477)
        Panel21.Controls.Add(Label57)
        Panel21.Controls.Add(Label475)
        Panel21.Controls.Add(Label55)
        Panel21.Controls.Add(Label56)
        Panel21.Controls.Add(Label53)
        Panel21.Controls.Add(Label54)
        Panel21.Controls.Add(Label69)
        Panel21.Controls.Add(TextBox61)
        Panel21.Controls.Add(TextBox60)
        Panel21.Controls.Add(TextBox59)
        Panel21.Controls.Add(TextBox58)
        Panel21.Controls.Add(TextBox57)
        Panel21.Controls.Add(Label52)
        Panel21.Controls.Add(Label51)
        Panel21.Controls.Add(Label50)
        Panel21.Controls.Add(Label49)
        Panel21.Controls.Add(Label48)
        Panel21.Location = New System.Drawing.Point(8, 8)
        Panel21.Name = "Panel21"
        Panel21.Size = New System.Drawing.Size(232, 248)
        Panel21.TabIndex = 0
        Panel21.Visible = False
        Label478.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label478.ForeColor = System.Drawing.Color.DimGray
        Label478.Location = New System.Drawing.Point(216, 208)
        Label478.Name = "Label478"
        Label478.Size = New System.Drawing.Size(8, 8)
        Label478.TabIndex = 65
        Label478.Text = "2"
        Label479.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label479.ForeColor = System.Drawing.Color.DimGray
        Label479.Location = New System.Drawing.Point(184, 208)
        Label479.Name = "Label479"
        Label479.Size = New System.Drawing.Size(32, 24)
        Label479.TabIndex = 64
        Label479.Text = "kWh/m"
        Label479.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label476.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label476.ForeColor = System.Drawing.Color.DimGray
        Label476.Location = New System.Drawing.Point(216, 168)
        Label476.Name = "Label476"
        Label476.Size = New System.Drawing.Size(8, 8)
        Label476.TabIndex = 63
        Label476.Text = "2"
        Label477.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label477.ForeColor = System.Drawing.Color.DimGray
        Label477.Location = New System.Drawing.Point(184, 168)
        Label477.Name = "Label477"
        Label477.Size = New System.Drawing.Size(32, 24)
        Label477.TabIndex = 62
        Label477.Text = "kWh/m"
        Label477.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label57.ForeColor = System.Drawing.Color.DimGray
        Label57.Location = New System.Drawing.Point(216, 128)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(8, 8)
        Label57.TabIndex = 61
        Label57.Text = "2"
        Label475.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label475.ForeColor = System.Drawing.Color.DimGray
        Label475.Location = New System.Drawing.Point(184, 128)
        Label475.Name = "Label475"
        Label475.Size = New System.Drawing.Size(32, 24)
        Label475.TabIndex = 60
        Label475.Text = "kWh/m"
        Label475.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label55.ForeColor = System.Drawing.Color.DimGray
        Label55.Location = New System.Drawing.Point(216, 88)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(8, 8)
        Label55.TabIndex = 59
        Label55.Text = "2"
        Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label56.ForeColor = System.Drawing.Color.DimGray
        Label56.Location = New System.Drawing.Point(184, 88)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(32, 24)
        Label56.TabIndex = 58
        Label56.Text = "kWh/m"
        Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label53.ForeColor = System.Drawing.Color.DimGray
        Label53.Location = New System.Drawing.Point(216, 48)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(8, 8)
        Label53.TabIndex = 57
        Label53.Text = "2"
        Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label54.ForeColor = System.Drawing.Color.DimGray
        Label54.Location = New System.Drawing.Point(184, 48)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(32, 24)
        Label54.TabIndex = 56
        Label54.Text = "kWh/m"
        Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label69.ForeColor = System.Drawing.Color.Red
        Label69.Location = New System.Drawing.Point(16, 8)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(200, 24)
        Label69.TabIndex = 15
        Label69.Text = "Riscaldamento"
        Label69.TextAlign = System.Drawing.ContentAlignment.TopCenter
        TextBox61.Enabled = False
        TextBox61.Location = New System.Drawing.Point(120, 208)
        TextBox61.Name = "TextBox61"
        TextBox61.Size = New System.Drawing.Size(64, 20)
        TextBox61.TabIndex = 9
        TextBox61.TabStop = False
        TextBox61.Text = ""
        TextBox61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBox60.Enabled = False
        TextBox60.Location = New System.Drawing.Point(120, 168)
        TextBox60.Name = "TextBox60"
        TextBox60.Size = New System.Drawing.Size(64, 20)
        TextBox60.TabIndex = 8
        TextBox60.TabStop = False
        TextBox60.Text = ""
        TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBox59.Enabled = False
        TextBox59.Location = New System.Drawing.Point(120, 128)
        TextBox59.Name = "TextBox59"
        TextBox59.Size = New System.Drawing.Size(64, 20)
        TextBox59.TabIndex = 7
        TextBox59.TabStop = False
        TextBox59.Text = ""
        TextBox59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBox58.Enabled = False
        TextBox58.Location = New System.Drawing.Point(120, 88)
        TextBox58.Name = "TextBox58"
        TextBox58.Size = New System.Drawing.Size(64, 20)
        TextBox58.TabIndex = 6
        TextBox58.TabStop = False
        TextBox58.Text = ""
        TextBox58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBox57.Enabled = False
        TextBox57.Location = New System.Drawing.Point(120, 48)
        TextBox57.Name = "TextBox57"
        TextBox57.Size = New System.Drawing.Size(64, 20)
        TextBox57.TabIndex = 5
        TextBox57.TabStop = False
        TextBox57.Text = ""
        TextBox57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label52.ForeColor = System.Drawing.Color.Red
        Label52.Location = New System.Drawing.Point(8, 192)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(136, 16)
        Label52.TabIndex = 4
        Label52.Text = "Fabbisogno Termico"
        Label52.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label51.ForeColor = System.Drawing.Color.Black
        Label51.Location = New System.Drawing.Point(8, 152)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(136, 16)
        Label51.TabIndex = 3
        Label51.Text = "Apporti Solari"
        Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label50.ForeColor = System.Drawing.Color.Black
        Label50.Location = New System.Drawing.Point(8, 112)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(136, 16)
        Label50.TabIndex = 2
        Label50.Text = "Apporti Interni"
        Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label49.ForeColor = System.Drawing.Color.Black
        Label49.Location = New System.Drawing.Point(8, 72)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(152, 16)
        Label49.TabIndex = 1
        Label49.Text = "Dispersioni per Ventilazione"
        Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label48.ForeColor = System.Drawing.Color.Black
        Label48.Location = New System.Drawing.Point(8, 32)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(152, 16)
        Label48.TabIndex = 0
        Label48.Text = "Dispersioni per Trasmissione"
        Panel3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Panel3.AutoScroll = True
        Panel3.BackColor = System.Drawing.SystemColors.Control
        Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel3.Controls.Add(Label483)
        Panel3.Controls.Add(Label484)
        Panel3.Controls.Add(Label481)
        Panel3.Controls.Add(Label482)
        Panel3.Controls.Add(Label62)
        Panel3.Controls.Add(Label480)
        Panel3.Controls.Add(Label60)
        Panel3.Controls.Add(Label61)
        Panel3.Controls.Add(Label58)
        Panel3.Controls.Add(Label59)
        Panel3.Controls.Add(Label68)
        Panel3.Controls.Add(TextBox62)
        Panel3.Controls.Add(TextBox63)
        Panel3.Controls.Add(TextBox64)
        Panel3.Controls.Add(TextBox65)
        Panel3.Controls.Add(TextBox66)
        Panel3.Controls.Add(Label63)
        Panel3.Controls.Add(Label64)
        Panel3.Controls.Add(Label65)
        Panel3.Controls.Add(Label66)
        Panel3.Controls.Add(Label67)
        Panel3.Location = New System.Drawing.Point(8, 8)
        Panel3.Name = "Panel3"
        Panel3.Size = New System.Drawing.Size(232, 248)
        Panel3.TabIndex = 1
        Panel3.Visible = False
        Label483.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label483.ForeColor = System.Drawing.Color.DimGray
        Label483.Location = New System.Drawing.Point(216, 208)
        Label483.Name = "Label483"
        Label483.Size = New System.Drawing.Size(8, 8)
        Label483.TabIndex = 65
        Label483.Text = "2"
        Label484.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label484.ForeColor = System.Drawing.Color.DimGray
        Label484.Location = New System.Drawing.Point(184, 208)
        Label484.Name = "Label484"
        Label484.Size = New System.Drawing.Size(32, 24)
        Label484.TabIndex = 64
        Label484.Text = "kWh/m"
        Label484.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label481.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label481.ForeColor = System.Drawing.Color.DimGray
        Label481.Location = New System.Drawing.Point(216, 168)
        Label481.Name = "Label481"
        Label481.Size = New System.Drawing.Size(8, 8)
        Label481.TabIndex = 63
        Label481.Text = "2"
        Label482.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label482.ForeColor = System.Drawing.Color.DimGray
        Label482.Location = New System.Drawing.Point(184, 168)
        Label482.Name = "Label482"
        Label482.Size = New System.Drawing.Size(32, 24)
        Label482.TabIndex = 62
        Label482.Text = "kWh/m"
        Label482.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label62.ForeColor = System.Drawing.Color.DimGray
        Label62.Location = New System.Drawing.Point(216, 128)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(8, 8)
        Label62.TabIndex = 61
        Label62.Text = "2"
        Label480.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label480.ForeColor = System.Drawing.Color.DimGray
        Label480.Location = New System.Drawing.Point(184, 128)
        Label480.Name = "Label480"
        Label480.Size = New System.Drawing.Size(32, 24)
        Label480.TabIndex = 60
        Label480.Text = "kWh/m"
        Label480.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label60.ForeColor = System.Drawing.Color.DimGray
        Label60.Location = New System.Drawing.Point(216, 88)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(8, 8)
        Label60.TabIndex = 59
        Label60.Text = "2"
        Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label61.ForeColor = System.Drawing.Color.DimGray
        Label61.Location = New System.Drawing.Point(184, 88)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(32, 24)
        Label61.TabIndex = 58
        Label61.Text = "kWh/m"
        Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label58.ForeColor = System.Drawing.Color.DimGray
        Label58.Location = New System.Drawing.Point(216, 48)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(8, 8)
        Label58.TabIndex = 57
        Label58.Text = "2"
    End Sub

End Class

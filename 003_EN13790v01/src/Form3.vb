Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grids 1 and 2 with chart 1 fill the heating tab; grids 4 and 3 with chart 2 repeat the same
    ''' positions on the cooling tab.
    ''' </summary>
    Friend WithEvents AxMSFlexGrid1 As AxMSFlexGridLib.AxMSFlexGrid
    ''' <summary>
    ''' Button1 and Label1 are added to the form before TabControl1, so they sit in front of it in
    ''' the z-order and stay visible on both tabs.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AxMSFlexGrid2 As AxMSFlexGridLib.AxMSFlexGrid
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' TabControl1 holds TabPage1, the heating tab, and TabPage2, the cooling tab, and covers
    ''' almost the whole 990x507 client area.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Each chart is the first control added to its tab page, so where it meets the smaller grid at
    ''' its left it is drawn in front.
    ''' </summary>
    Friend WithEvents AxMSChart1 As AxMSChart20Lib.AxMSChart
    Friend WithEvents AxMSChart2 As AxMSChart20Lib.AxMSChart
    Friend WithEvents AxMSFlexGrid3 As AxMSFlexGridLib.AxMSFlexGrid
    Friend WithEvents AxMSFlexGrid4 As AxMSFlexGridLib.AxMSFlexGrid
    ''' <summary>
    ''' InitializeComponent and Dispose never touch these Excel references, so whatever code assigns
    ''' them also has to release them.
    ''' </summary>
    Private xlApp As Excel.Application
    Private xlBook As Excel.Workbook
    Private xlSheet As Excel.Worksheet
    Private Range As Excel.Range

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' InitializeComponent must run first, since every control field stays Nothing until it does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose, not during finalization.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' This runs whether or not disposing is true, so the base form still cleans up during
        ' finalization.
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form3))
        Me.AxMSFlexGrid1 = New AxMSFlexGridLib.AxMSFlexGrid
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.AxMSFlexGrid2 = New AxMSFlexGridLib.AxMSFlexGrid
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.AxMSChart1 = New AxMSChart20Lib.AxMSChart
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.AxMSChart2 = New AxMSChart20Lib.AxMSChart
        Me.AxMSFlexGrid3 = New AxMSFlexGridLib.AxMSFlexGrid
        Me.AxMSFlexGrid4 = New AxMSFlexGridLib.AxMSFlexGrid
        CType(Me.AxMSFlexGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMSFlexGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.AxMSChart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.AxMSChart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMSFlexGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMSFlexGrid4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AxMSFlexGrid1
        '
        Me.AxMSFlexGrid1.ContainingControl = Me
        Me.AxMSFlexGrid1.Location = New System.Drawing.Point(8, 16)
        Me.AxMSFlexGrid1.Name = "AxMSFlexGrid1"
        Me.AxMSFlexGrid1.OcxState = CType(resources.GetObject("AxMSFlexGrid1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMSFlexGrid1.Rows = 8
        Me.AxMSFlexGrid1.Cols = 14
        Me.AxMSFlexGrid1.Size = New System.Drawing.Size(968, 136)
        Me.AxMSFlexGrid1.TabIndex = 88
        Me.AxMSFlexGrid1.TabStop = False
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(920, 448)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(48, 40)
        Me.Button1.TabIndex = 89
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(832, 456)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 90
        Me.Label1.Text = "Esporta csv"
        '
        'AxMSFlexGrid2
        '
        Me.AxMSFlexGrid2.ContainingControl = Me
        Me.AxMSFlexGrid2.Location = New System.Drawing.Point(0, 160)
        Me.AxMSFlexGrid2.Name = "AxMSFlexGrid2"
        Me.AxMSFlexGrid2.OcxState = CType(resources.GetObject("AxMSFlexGrid2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMSFlexGrid2.Rows = 9
        Me.AxMSFlexGrid2.Cols = 3
        Me.AxMSFlexGrid2.Size = New System.Drawing.Size(352, 144)
        Me.AxMSFlexGrid2.TabIndex = 91
        Me.AxMSFlexGrid2.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(960, 456)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(24, 48)
        Me.Panel1.TabIndex = 92
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(976, 496)
        Me.TabControl1.TabIndex = 93
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.AxMSChart1)
        Me.TabPage1.Controls.Add(Me.AxMSFlexGrid2)
        Me.TabPage1.Controls.Add(Me.AxMSFlexGrid1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(968, 470)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Riscaldamento"
        '
        'AxMSChart1
        '
        Me.AxMSChart1.ContainingControl = Me
        Me.AxMSChart1.DataSource = Nothing
        Me.AxMSChart1.Location = New System.Drawing.Point(288, 144)
        Me.AxMSChart1.Name = "AxMSChart1"
        Me.AxMSChart1.OcxState = CType(resources.GetObject("AxMSChart1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMSChart1.Size = New System.Drawing.Size(480, 344)
        Me.AxMSChart1.TabIndex = 92
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.AxMSChart2)
        Me.TabPage2.Controls.Add(Me.AxMSFlexGrid3)
        Me.TabPage2.Controls.Add(Me.AxMSFlexGrid4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(968, 470)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Raffrescamento"
        '
        'AxMSChart2
        '
        Me.AxMSChart2.ContainingControl = Me
        Me.AxMSChart2.DataSource = Nothing
        Me.AxMSChart2.Location = New System.Drawing.Point(288, 144)
        Me.AxMSChart2.Name = "AxMSChart2"
        Me.AxMSChart2.OcxState = CType(resources.GetObject("AxMSChart2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMSChart2.Size = New System.Drawing.Size(480, 344)
        Me.AxMSChart2.TabIndex = 95
        '
        'AxMSFlexGrid3
        '
        Me.AxMSFlexGrid3.ContainingControl = Me
        Me.AxMSFlexGrid3.Location = New System.Drawing.Point(0, 160)
        Me.AxMSFlexGrid3.Name = "AxMSFlexGrid3"
        Me.AxMSFlexGrid3.OcxState = CType(resources.GetObject("AxMSFlexGrid3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMSFlexGrid3.Rows = 9
        Me.AxMSFlexGrid3.Cols = 3
        Me.AxMSFlexGrid3.Size = New System.Drawing.Size(352, 144)
        Me.AxMSFlexGrid3.TabIndex = 94
        Me.AxMSFlexGrid3.TabStop = False
        '
        'AxMSFlexGrid4
        '
        Me.AxMSFlexGrid4.ContainingControl = Me
        Me.AxMSFlexGrid4.Location = New System.Drawing.Point(8, 16)
        Me.AxMSFlexGrid4.Name = "AxMSFlexGrid4"
        Me.AxMSFlexGrid4.OcxState = CType(resources.GetObject("AxMSFlexGrid4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMSFlexGrid4.Rows = 8
        Me.AxMSFlexGrid4.Cols = 14
        Me.AxMSFlexGrid4.Size = New System.Drawing.Size(968, 136)
        Me.AxMSFlexGrid4.TabIndex = 93
        Me.AxMSFlexGrid4.TabStop = False
        '
        'Form3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(990, 507)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form3"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Report Fabbisogno energia netta"
        CType(Me.AxMSFlexGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMSFlexGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.AxMSChart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.AxMSChart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMSFlexGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMSFlexGrid4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

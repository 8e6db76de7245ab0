' Declares a set of Windows Forms controls as fields of the partial Form1 class: labels, text
' boxes, combo boxes, group boxes, a tab control and several tab pages. Each field is declared
' WithEvents, so methods in any part of the class can handle its events through Handles clauses.
' No logic runs here; the fields only give the rest of the class named access to these controls.
Imports System.IO.StreamReader
Imports System.IO.StreamWriter
Imports Microsoft.Office.Interop

Imports MySql.Data.MySqlClient

Imports System.Data.OleDb

Imports Microsoft.VisualBasic.FileIO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each field has no initializer, so it holds Nothing until a control is assigned to it.
    ''' Assigning a control attaches every Handles-clause handler for that field, and assigning a
    ''' different control moves those handlers to it. Friend access makes the fields reachable from
    ''' any code in the same assembly.
    ''' </summary>
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents ComboBox29 As System.Windows.Forms.ComboBox
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Declaring a GroupBox field does not place any control inside it. Which controls a group box
    ''' holds is decided only when they are added to its Controls collection.
    ''' </summary>
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox50 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents ComboBox51 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The tab control and the TabPage fields are declared independently. A page appears under
    ''' TabControl1 only once it is added to that control's TabPages collection.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox52 As System.Windows.Forms.ComboBox
    Friend WithEvents Label274 As System.Windows.Forms.Label
    Friend WithEvents ComboBox56 As System.Windows.Forms.ComboBox
    Friend WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents Label717 As System.Windows.Forms.Label
    Friend WithEvents TextBox135 As System.Windows.Forms.TextBox
    Friend WithEvents Label733 As System.Windows.Forms.Label
    Friend WithEvents TextBox137 As System.Windows.Forms.TextBox
    Friend WithEvents Label735 As System.Windows.Forms.Label
    Friend WithEvents TabPage17 As System.Windows.Forms.TabPage
    Friend WithEvents Label738 As System.Windows.Forms.Label
    Friend WithEvents TextBox149 As System.Windows.Forms.TextBox
    Friend WithEvents Label746 As System.Windows.Forms.Label
    Friend WithEvents TextBox150 As System.Windows.Forms.TextBox
    Friend WithEvents Label747 As System.Windows.Forms.Label
    Friend WithEvents GroupBox76 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox59 As System.Windows.Forms.ComboBox
    Friend WithEvents Label748 As System.Windows.Forms.Label
    Friend WithEvents TabPage18 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox77 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox151 As System.Windows.Forms.TextBox
    Friend WithEvents Label749 As System.Windows.Forms.Label
    ''' <summary>
    ''' The order of these declarations has no effect on layout, z-order or tab order. Those depend
    ''' on the order in which controls are added to their parents and on each control's TabIndex.
    ''' </summary>
    Friend WithEvents ComboBox60 As System.Windows.Forms.ComboBox
End Class

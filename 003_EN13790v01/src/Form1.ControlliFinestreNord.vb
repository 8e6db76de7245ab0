' Declares part of Form1's control fields as Friend WithEvents members, so Handles clauses
' anywhere in the partial class can bind their events, and other code in the same assembly can
' reach the controls directly.
Imports System.Data.OleDb
Imports System.Net.Mail
Imports DbAccess.DbAccess
Imports System.Drawing.Imaging
Imports System.IO.IsolatedStorage
Imports MySql.Data.MySqlClient
Imports MSChart20Lib

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Each WithEvents field starts as Nothing, so touching a member before a control is assigned
    ''' throws a NullReferenceException; assigning a different control moves every Handles-bound
    ''' handler from the old instance to the new one.
    ''' </summary>
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox131 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox132 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox133 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Panels and picture boxes appear among the text boxes and buttons, but declaration order sets
    ''' neither parent-child nesting nor tab order, which depend only on how the controls are added
    ''' and configured.
    ''' </summary>
    Friend WithEvents Panel83 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox136 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    ''' <summary>
    ''' RadioButton6 is declared apart from RadioButton7 and RadioButton8; with AutoCheck on, radio
    ''' buttons clear each other only when they share one parent container, so this list cannot show
    ''' which buttons exclude which.
    ''' </summary>
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Panel84 As System.Windows.Forms.Panel
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents Panel85 As System.Windows.Forms.Panel
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel82 As System.Windows.Forms.Panel
    Friend WithEvents Button76 As System.Windows.Forms.Button
    Friend WithEvents Button77 As System.Windows.Forms.Button
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents TextBox139 As System.Windows.Forms.TextBox
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents TextBox140 As System.Windows.Forms.TextBox
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents Panel86 As System.Windows.Forms.Panel
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents TextBox141 As System.Windows.Forms.TextBox
    Friend WithEvents Button78 As System.Windows.Forms.Button
    Friend WithEvents Button79 As System.Windows.Forms.Button
    Friend WithEvents Label271 As System.Windows.Forms.Label
    Friend WithEvents Label282 As System.Windows.Forms.Label
    ''' <summary>
    ''' A NumericUpDown holds a Decimal in Value, limited to the range from Minimum to Maximum,
    ''' while the TextBox fields expose only a Text string that any code needing a number must parse
    ''' and check.
    ''' </summary>
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel87 As System.Windows.Forms.Panel
    Friend WithEvents Label283 As System.Windows.Forms.Label
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents TextBox142 As System.Windows.Forms.TextBox
    Friend WithEvents Button80 As System.Windows.Forms.Button
    Friend WithEvents Button81 As System.Windows.Forms.Button
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel88 As System.Windows.Forms.Panel
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents Label289 As System.Windows.Forms.Label
    Friend WithEvents TextBox143 As System.Windows.Forms.TextBox
    Friend WithEvents Button82 As System.Windows.Forms.Button
    Friend WithEvents Button83 As System.Windows.Forms.Button
    Friend WithEvents Label290 As System.Windows.Forms.Label
    Friend WithEvents Label291 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel89 As System.Windows.Forms.Panel
    Friend WithEvents Label292 As System.Windows.Forms.Label
    Friend WithEvents Label293 As System.Windows.Forms.Label
    Friend WithEvents TextBox144 As System.Windows.Forms.TextBox
    Friend WithEvents Button84 As System.Windows.Forms.Button
#End Region

End Class

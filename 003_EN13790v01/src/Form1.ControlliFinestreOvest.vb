' Declares fields of the partial Form1 class for a set of Windows Forms controls: text boxes,
' labels, buttons, numeric up-down boxes, picture boxes, panels and one group box. Each field is
' Friend WithEvents. Any Form1 method with a Handles clause naming one of these fields is attached
' to that control's events, and assigning a new control to the field moves those handlers to it.
' The declarations create no controls. Each field stays Nothing until code assigns it a control,
' so code that reads a field must run after that assignment.
Imports DbAccess.DBAccess
Imports DbAccess.DBTypes
Imports DbAccess.DBTypes.DBFieldTypes
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these fields, not only Form1.
    ''' Renaming a field breaks every reference to it and every Handles clause that uses the old
    ''' name.
    ''' </summary>
    Friend WithEvents TextBox309 As System.Windows.Forms.TextBox
    Friend WithEvents Label396 As System.Windows.Forms.Label
    Friend WithEvents Label397 As System.Windows.Forms.Label
    Friend WithEvents TextBox310 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Because of WithEvents, a Sub anywhere in Form1 declared with "Handles Button130.Click" is
    ''' wired up automatically. If no such handler exists, clicking the button raises the event but
    ''' nothing responds.
    ''' </summary>
    Friend WithEvents Button130 As System.Windows.Forms.Button
    Friend WithEvents Button131 As System.Windows.Forms.Button
    Friend WithEvents Label398 As System.Windows.Forms.Label
    ''' <summary>
    ''' A NumericUpDown keeps its Value as a Decimal held between its Minimum and Maximum, so code
    ''' reading it gets a bounded number rather than text to parse.
    ''' </summary>
    Friend WithEvents NumericUpDown31 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox68 As System.Windows.Forms.PictureBox
    Friend WithEvents Label399 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Panel is a container. Controls placed in it are hidden or disabled when the panel's
    ''' Visible or Enabled property is set to False.
    ''' </summary>
    Friend WithEvents Panel113 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox69 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A text box returns its content as a String, so any numeric use needs a conversion that can
    ''' fail on empty or non-numeric input.
    ''' </summary>
    Friend WithEvents TextBox311 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox312 As System.Windows.Forms.TextBox
    Friend WithEvents Label400 As System.Windows.Forms.Label
    Friend WithEvents Label401 As System.Windows.Forms.Label
    Friend WithEvents TextBox313 As System.Windows.Forms.TextBox
    Friend WithEvents Button132 As System.Windows.Forms.Button
    Friend WithEvents Button133 As System.Windows.Forms.Button
    Friend WithEvents Label402 As System.Windows.Forms.Label
    Friend WithEvents Label403 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown32 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel114 As System.Windows.Forms.Panel
    Friend WithEvents TextBox314 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox315 As System.Windows.Forms.TextBox
    Friend WithEvents Label404 As System.Windows.Forms.Label
    Friend WithEvents Label405 As System.Windows.Forms.Label
    Friend WithEvents TextBox316 As System.Windows.Forms.TextBox
    Friend WithEvents Button134 As System.Windows.Forms.Button
    Friend WithEvents Button135 As System.Windows.Forms.Button
    Friend WithEvents Label406 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown33 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox72 As System.Windows.Forms.PictureBox
    Friend WithEvents Label407 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like the panels, the group box is a container, and its child controls follow its Visible and
    ''' Enabled state.
    ''' </summary>
    Friend WithEvents GroupBox48 As System.Windows.Forms.GroupBox
    Friend WithEvents Label408 As System.Windows.Forms.Label
    Friend WithEvents Label409 As System.Windows.Forms.Label
    Friend WithEvents TextBox317 As System.Windows.Forms.TextBox
    Friend WithEvents Panel115 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox73 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox318 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox319 As System.Windows.Forms.TextBox
    Friend WithEvents Label410 As System.Windows.Forms.Label
    Friend WithEvents Label411 As System.Windows.Forms.Label
    Friend WithEvents TextBox320 As System.Windows.Forms.TextBox
    Friend WithEvents Button136 As System.Windows.Forms.Button
    Friend WithEvents Button137 As System.Windows.Forms.Button
    Friend WithEvents Label412 As System.Windows.Forms.Label
    Friend WithEvents Label413 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown34 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel116 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox75 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox321 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox322 As System.Windows.Forms.TextBox
    Friend WithEvents Label414 As System.Windows.Forms.Label
    Friend WithEvents Label415 As System.Windows.Forms.Label
    Friend WithEvents TextBox323 As System.Windows.Forms.TextBox
    Friend WithEvents Button138 As System.Windows.Forms.Button
    Friend WithEvents Button139 As System.Windows.Forms.Button
    Friend WithEvents Label416 As System.Windows.Forms.Label
    Friend WithEvents Label417 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown35 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel117 As System.Windows.Forms.Panel
    Friend WithEvents TextBox324 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox325 As System.Windows.Forms.TextBox
    Friend WithEvents Label418 As System.Windows.Forms.Label
    Friend WithEvents Label419 As System.Windows.Forms.Label
    Friend WithEvents TextBox326 As System.Windows.Forms.TextBox
    Friend WithEvents Button140 As System.Windows.Forms.Button
    Friend WithEvents Button141 As System.Windows.Forms.Button
    Friend WithEvents Label420 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown36 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox78 As System.Windows.Forms.PictureBox
    Friend WithEvents Label421 As System.Windows.Forms.Label
    Friend WithEvents Panel118 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox79 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox327 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox328 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A new control in this set needs a field declared in the same Friend WithEvents form so that
    ''' handlers can bind to it by name.
    ''' </summary>
    Friend WithEvents Label422 As System.Windows.Forms.Label
End Class

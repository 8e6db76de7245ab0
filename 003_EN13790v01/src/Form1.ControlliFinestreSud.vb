Imports System.Math
Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel
Imports Microsoft.Office.Core
Imports VB = Microsoft.VisualBasic
Imports FileZenrotia
Imports DbAccess
Imports MySql.Data.MySqlClient
Imports Microsoft.Office.Interop
Imports Privetro

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "


    ''' <summary>
    ''' The Windows Forms designer writes these declarations, so edit the controls in the designer
    ''' rather than here, or the next save of the form may overwrite the change. Each field is
    ''' Friend WithEvents so that handler methods can attach to it with a Handles clause. Renaming a
    ''' field breaks every Handles clause and every other reference that uses the old name.
    ''' Assigning a new control to one of these fields moves its Handles-bound handlers from the old
    ''' instance to the new one.
    ''' </summary>
    Friend WithEvents Panel106 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Reading down in declaration order, Panel106 through Panel111 each come with three TextBoxes,
    ''' four Labels, two Buttons, one NumericUpDown and one PictureBox, while GroupBox47 and the
    ''' fields beside it break the run. Declaration order does not decide which container holds a
    ''' control; only Controls.Add calls or Parent assignments do.
    ''' </summary>
    Friend WithEvents PictureBox55 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' TextBox.Text is always a String, so numeric code must parse it. Val stops at the first
    ''' character it cannot use and always reads a period as the decimal point, while CDbl follows
    ''' the current culture, so "1,5" gives 1 from Val but 1.5 from CDbl under a comma-decimal
    ''' culture.
    ''' </summary>
    Friend WithEvents TextBox289 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox290 As System.Windows.Forms.TextBox
    Friend WithEvents Label370 As System.Windows.Forms.Label
    Friend WithEvents Label371 As System.Windows.Forms.Label
    Friend WithEvents TextBox291 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Buttons run two per block: block k, counting Panel106 as 0, has Button(118+2k) and
    ''' Button(119+2k), so Panel111 at k=5 gets Button128 and Button129. PerformClick raises the
    ''' same Click event as a user click.
    ''' </summary>
    Friend WithEvents Button118 As System.Windows.Forms.Button
    Friend WithEvents Button119 As System.Windows.Forms.Button
    Friend WithEvents Label372 As System.Windows.Forms.Label
    Friend WithEvents Label373 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal kept between Minimum and Maximum. Assigning a value outside
    ''' that range throws ArgumentOutOfRangeException, so clamp it before setting, and convert it
    ''' with CDbl before mixing it with Double arithmetic.
    ''' </summary>
    Friend WithEvents NumericUpDown25 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Setting Visible or Enabled to False on a Panel hides or disables every control inside it,
    ''' whatever that control's own setting.
    ''' </summary>
    Friend WithEvents Panel107 As System.Windows.Forms.Panel
    Friend WithEvents TextBox292 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox293 As System.Windows.Forms.TextBox
    Friend WithEvents Label374 As System.Windows.Forms.Label
    Friend WithEvents Label375 As System.Windows.Forms.Label
    Friend WithEvents TextBox294 As System.Windows.Forms.TextBox
    Friend WithEvents Button120 As System.Windows.Forms.Button
    Friend WithEvents Button121 As System.Windows.Forms.Button
    Friend WithEvents Label376 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown26 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' A PictureBox with the default SizeMode of Normal draws its Image from the top-left corner
    ''' and clips whatever does not fit.
    ''' </summary>
    Friend WithEvents PictureBox58 As System.Windows.Forms.PictureBox
    Friend WithEvents Label377 As System.Windows.Forms.Label
    Friend WithEvents Panel108 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox59 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox295 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox296 As System.Windows.Forms.TextBox
    Friend WithEvents Label378 As System.Windows.Forms.Label
    Friend WithEvents Label379 As System.Windows.Forms.Label
    Friend WithEvents TextBox297 As System.Windows.Forms.TextBox
    Friend WithEvents Button122 As System.Windows.Forms.Button
    Friend WithEvents Button123 As System.Windows.Forms.Button
    Friend WithEvents Label380 As System.Windows.Forms.Label
    Friend WithEvents Label381 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown27 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' NumericUpDown25 to NumericUpDown30 are consecutive, one per block, but the PictureBox
    ''' numbers skip (55, 58, 59, 62, 63, 65). Names built by concatenation for Controls.Find
    ''' therefore work for the NumericUpDowns but not for the PictureBoxes.
    ''' </summary>
    Friend WithEvents Panel109 As System.Windows.Forms.Panel
    Friend WithEvents TextBox298 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox299 As System.Windows.Forms.TextBox
    Friend WithEvents Label382 As System.Windows.Forms.Label
    Friend WithEvents Label383 As System.Windows.Forms.Label
    Friend WithEvents TextBox300 As System.Windows.Forms.TextBox
    Friend WithEvents Button124 As System.Windows.Forms.Button
    Friend WithEvents Button125 As System.Windows.Forms.Button
    Friend WithEvents Label384 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown28 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox62 As System.Windows.Forms.PictureBox
    Friend WithEvents Label385 As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupBox47 sits between the Panel109 and Panel110 blocks with Label386, Label387 and
    ''' TextBox301, which shifts the TextBox numbering. Block k's first TextBox is 289+3k up to
    ''' Panel109 and 290+3k afterwards, so Panel110 at k=4 starts at TextBox302.
    ''' </summary>
    Friend WithEvents GroupBox47 As System.Windows.Forms.GroupBox
    Friend WithEvents Label386 As System.Windows.Forms.Label
    Friend WithEvents Label387 As System.Windows.Forms.Label
    Friend WithEvents TextBox301 As System.Windows.Forms.TextBox
    Friend WithEvents Panel110 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox63 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox302 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox303 As System.Windows.Forms.TextBox
    Friend WithEvents Label388 As System.Windows.Forms.Label
    Friend WithEvents Label389 As System.Windows.Forms.Label
    Friend WithEvents TextBox304 As System.Windows.Forms.TextBox
    Friend WithEvents Button126 As System.Windows.Forms.Button
    Friend WithEvents Button127 As System.Windows.Forms.Button
    Friend WithEvents Label390 As System.Windows.Forms.Label
    Friend WithEvents Label391 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown29 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel111 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox65 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox305 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox306 As System.Windows.Forms.TextBox
    Friend WithEvents Label392 As System.Windows.Forms.Label
    Friend WithEvents Label393 As System.Windows.Forms.Label
    Friend WithEvents TextBox307 As System.Windows.Forms.TextBox
    Friend WithEvents Button128 As System.Windows.Forms.Button
    Friend WithEvents Button129 As System.Windows.Forms.Button
    Friend WithEvents Label394 As System.Windows.Forms.Label
    Friend WithEvents Label395 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown30 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel112 As System.Windows.Forms.Panel
    ''' <summary>
    ''' This follows the shifted numbering: Panel112 at k=6 gives 290+18=308.
    ''' </summary>
    Friend WithEvents TextBox308 As System.Windows.Forms.TextBox
#End Region

End Class

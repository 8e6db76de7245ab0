' Declares, for the Form1 window, Friend WithEvents fields that hold its controls: menu items,
' labels, a combo box, numeric up-down fields, text boxes, group boxes with radio buttons,
' buttons, panels, picture boxes and an AxMSFlexGrid grid from the AxMSFlexGridLib ActiveX
' wrapper. No field is initialized here, so each one stays Nothing until an instance is assigned
' to it, and any code that reads a control before that assignment gets a NullReferenceException.
' Because every field is declared WithEvents, a method with a Handles clause naming one of these
' fields receives that control's events. Assigning a new instance to such a field detaches those
' handlers from the old control and attaches them to the new one. Friend access lets any code in
' the same assembly read or replace these controls, so renaming or removing a field breaks every
' Handles clause and every reference that names it.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    Friend WithEvents MenuItem26 As System.Windows.Forms.MenuItem
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents ComboBox41 As System.Windows.Forms.ComboBox
    Friend WithEvents Label272 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label790 As System.Windows.Forms.Label
    Friend WithEvents Label791 As System.Windows.Forms.Label
    Friend WithEvents Label792 As System.Windows.Forms.Label
    Friend WithEvents Label793 As System.Windows.Forms.Label
    Friend WithEvents Label794 As System.Windows.Forms.Label
    Friend WithEvents Label795 As System.Windows.Forms.Label
    Friend WithEvents Label796 As System.Windows.Forms.Label
    Friend WithEvents Label797 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label798 As System.Windows.Forms.Label
    Friend WithEvents Label799 As System.Windows.Forms.Label
    Friend WithEvents TextBox180 As System.Windows.Forms.TextBox
    Friend WithEvents Label800 As System.Windows.Forms.Label
    Friend WithEvents GroupBox74 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton72 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton73 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox75 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton74 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton75 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox78 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton76 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton77 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox181 As System.Windows.Forms.TextBox
    Friend WithEvents Label801 As System.Windows.Forms.Label
    Friend WithEvents Label802 As System.Windows.Forms.Label
    Friend WithEvents Button186 As System.Windows.Forms.Button
    Friend WithEvents Label803 As System.Windows.Forms.Label
    Friend WithEvents Label804 As System.Windows.Forms.Label
    Friend WithEvents Button187 As System.Windows.Forms.Button
    Friend WithEvents Panel143 As System.Windows.Forms.Panel
    Friend WithEvents AxMSFlexGrid2 As AxMSFlexGridLib.AxMSFlexGrid
    Friend WithEvents Label806 As System.Windows.Forms.Label
    Friend WithEvents Label807 As System.Windows.Forms.Label
    Friend WithEvents TextBox182 As System.Windows.Forms.TextBox
    Friend WithEvents Label808 As System.Windows.Forms.Label
    Friend WithEvents Panel146 As System.Windows.Forms.Panel
    Friend WithEvents Button188 As System.Windows.Forms.Button
    Friend WithEvents Label809 As System.Windows.Forms.Label
    Friend WithEvents Panel152 As System.Windows.Forms.Panel
    Friend WithEvents MenuItem27 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem28 As System.Windows.Forms.MenuItem
    Friend WithEvents Label810 As System.Windows.Forms.Label
    Friend WithEvents Label811 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown45 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label812 As System.Windows.Forms.Label
    Friend WithEvents Label813 As System.Windows.Forms.Label
    Friend WithEvents Label814 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown46 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label815 As System.Windows.Forms.Label
    Friend WithEvents PictureBox132 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox131 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox64 As System.Windows.Forms.GroupBox
    Friend WithEvents Label816 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown47 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label817 As System.Windows.Forms.Label
    Friend WithEvents Label818 As System.Windows.Forms.Label
    Friend WithEvents Label819 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown48 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label820 As System.Windows.Forms.Label
    Friend WithEvents PictureBox134 As System.Windows.Forms.PictureBox
    Friend WithEvents Label821 As System.Windows.Forms.Label
    Friend WithEvents GroupBox79 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox80 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox135 As System.Windows.Forms.PictureBox
    Friend WithEvents Button189 As System.Windows.Forms.Button
    Friend WithEvents PictureBox133 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox136 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox137 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItem29 As System.Windows.Forms.MenuItem
    Friend WithEvents TextBox183 As System.Windows.Forms.TextBox
    Friend WithEvents Label822 As System.Windows.Forms.Label
    Friend WithEvents Label824 As System.Windows.Forms.Label
    Friend WithEvents Label825 As System.Windows.Forms.Label
    Friend WithEvents Label826 As System.Windows.Forms.Label
#End Region

End Class

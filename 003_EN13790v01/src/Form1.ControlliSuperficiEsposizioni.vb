Imports Microsoft.Office.Interop
Imports System.Xml.XPath
Imports System.Math
Imports System.Convert
Imports EN_13790_v_01.Privetro_Strings
Imports EN_13790_v_01.FileZenrotia
Imports Microsoft.Office.Core

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    ''' <summary>
    ''' The Windows Forms designer rewrites this region whenever the form is edited, so hand changes
    ''' made here can be lost.
    ''' </summary>
    Friend WithEvents NumericUpDown43 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Every WithEvents field works the same way: assigning a different control to it moves any
    ''' Handles-clause handlers to that control, and assigning Nothing detaches them, so reassigning
    ''' such a field outside InitializeComponent changes which control raises the form's events.
    ''' </summary>
    Friend WithEvents PictureBox93 As System.Windows.Forms.PictureBox
    Friend WithEvents Label451 As System.Windows.Forms.Label
    Friend WithEvents TextBox349 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox350 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox351 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox352 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox353 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox354 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox355 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox356 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox357 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox358 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox359 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox360 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox361 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox362 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox363 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox364 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label452 through Label459 are eight captions; a Label only displays text and cannot take
    ''' focus, so tabbing skips them.
    ''' </summary>
    Friend WithEvents Label452 As System.Windows.Forms.Label
    Friend WithEvents Label453 As System.Windows.Forms.Label
    Friend WithEvents Label454 As System.Windows.Forms.Label
    Friend WithEvents Label455 As System.Windows.Forms.Label
    Friend WithEvents Label456 As System.Windows.Forms.Label
    Friend WithEvents Label457 As System.Windows.Forms.Label
    Friend WithEvents Label458 As System.Windows.Forms.Label
    Friend WithEvents Label459 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox365 through TextBox379 add fifteen more text boxes, with the same string-only Text as
    ''' the group above.
    ''' </summary>
    Friend WithEvents TextBox365 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox366 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox367 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox368 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox369 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox370 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox371 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox372 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox373 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox374 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox375 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox376 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox377 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox378 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox379 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A GroupBox draws a border and caption around its children while a Panel draws neither by
    ''' default; which controls sit inside each is set through their Controls collections in
    ''' InitializeComponent, not by the order of these declarations.
    ''' </summary>
    Friend WithEvents GroupBox50 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel125 As System.Windows.Forms.Panel
    Friend WithEvents Panel126 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox51 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel127 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox52 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The radio buttons inside one container act as a single group, so checking one unchecks the
    ''' others.
    ''' </summary>
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Declaring RadioButton5 down to RadioButton1 in reverse order does not affect their layout or
    ''' tab order, which come from the Location and TabIndex values assigned in InitializeComponent.
    ''' </summary>
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Unlike the radio buttons, CheckBox14 toggles independently; with ThreeState off its Checked
    ''' property is simply True or False.
    ''' </summary>
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents Label460 As System.Windows.Forms.Label
    ''' <summary>
    ''' ComboBox25 reports SelectedIndex as -1 while nothing is chosen, and SelectedItem is then
    ''' Nothing, so code reading the choice must allow for that case.
    ''' </summary>
    Friend WithEvents ComboBox25 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' RadioButton9 and RadioButton10 form one exclusive group with RadioButton1 to RadioButton5
    ''' only if all of them share the same parent container.
    ''' </summary>
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents Label465 As System.Windows.Forms.Label
    ''' <summary>
    ''' MenuItem comes from the older MainMenu API rather than MenuStrip. Its handlers attach
    ''' through the Click event on this field.
    ''' </summary>
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents Label466 As System.Windows.Forms.Label
    Friend WithEvents TextBox380 As System.Windows.Forms.TextBox
    Friend WithEvents Label467 As System.Windows.Forms.Label
    Friend WithEvents TextBox381 As System.Windows.Forms.TextBox
    Friend WithEvents Label468 As System.Windows.Forms.Label
    Friend WithEvents TextBox382 As System.Windows.Forms.TextBox
    Friend WithEvents Label469 As System.Windows.Forms.Label
#End Region

End Class

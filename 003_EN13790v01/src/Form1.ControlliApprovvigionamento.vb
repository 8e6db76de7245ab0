' Declares, in one part of the partial Form1 class, Friend WithEvents fields for radio buttons,
' panels, buttons, labels, text boxes, group boxes, a menu item, a check box, a numeric up-down, a
' combo box and a flex grid. The fields only hold references and nothing here creates, lays them
' out or wires them, so each stays Nothing until it is assigned. Because each is WithEvents, any
' Form1 method that names one in a Handles clause is attached when the field is assigned and
' detached when it is reassigned. Option Strict Off allows late binding and implicit narrowing
' conversions, while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports DbAccess
Imports CRIP
Imports System.Windows.Forms
Imports System.Threading.Thread
Imports System.Drawing.Image
Imports System.Drawing.Printing
Imports System.String
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Friend lets any code in the same assembly reach these fields, so renaming or removing one
    ''' breaks every Handles clause or reference that uses that name.
    ''' </summary>
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Panel49 As System.Windows.Forms.Panel
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Panel51 As System.Windows.Forms.Panel
    Friend WithEvents Panel62 As System.Windows.Forms.Panel
    Friend WithEvents Panel72 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Radio buttons with AutoCheck set are mutually exclusive only with siblings in the same
    ''' container, so which panel or group box holds each one decides which choices clear each
    ''' other.
    ''' </summary>
    Friend WithEvents RadioButton37 As System.Windows.Forms.RadioButton
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Panel73 As System.Windows.Forms.Panel
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Panel74 As System.Windows.Forms.Panel
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Panel75 As System.Windows.Forms.Panel
    Friend WithEvents Panel76 As System.Windows.Forms.Panel
    Friend WithEvents Button51 As System.Windows.Forms.Button
    ''' <summary>
    ''' MenuItem does not derive from Control, so it cannot go into a panel's Controls collection
    ''' and must belong to a MainMenu or ContextMenu.
    ''' </summary>
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents RadioButton38 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton36 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton41 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton42 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton44 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox38 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton47 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel56 As System.Windows.Forms.Panel
    Friend WithEvents Label104 As System.Windows.Forms.Label
    ''' <summary>
    ''' With Option Strict Off, Text can be assigned straight to a numeric variable, which converts
    ''' with the current culture and throws InvalidCastException for text such as "abc".
    ''' </summary>
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Panel61 As System.Windows.Forms.Panel
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents Panel77 As System.Windows.Forms.Panel
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Panel78 As System.Windows.Forms.Panel
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents Panel79 As System.Windows.Forms.Panel
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents TextBox128 As System.Windows.Forms.TextBox
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents TextBox129 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton45 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton48 As System.Windows.Forms.RadioButton
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Panel80 As System.Windows.Forms.Panel
    Friend WithEvents Panel81 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox41 As System.Windows.Forms.GroupBox
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Button72 As System.Windows.Forms.Button
    ''' <summary>
    ''' Checked gives only True or False, so an Indeterminate CheckState with ThreeState on reads as
    ''' True.
    ''' </summary>
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Value is a Decimal kept between Minimum and Maximum, and setting it outside that range
    ''' throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label253 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndex is -1 while nothing is selected, so code that indexes items with it must check
    ''' for that first.
    ''' </summary>
    Friend WithEvents ComboBox23 As System.Windows.Forms.ComboBox
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    ''' <summary>
    ''' This grid is an ActiveX control hosted through AxHost, so the COM control must be registered
    ''' on the machine and its members work only after the wrapper has created the ActiveX instance.
    ''' </summary>
    Friend WithEvents AxMSFlexGrid13 As AxMSFlexGridLib.AxMSFlexGrid
    Friend WithEvents Label22 As System.Windows.Forms.Label
#End Region
End Class

Option Strict Off
Option Explicit On
Imports excel = Microsoft.Office.Interop.Excel
Imports Microsoft.VisualBasic
Imports Microsoft.Office.Interop
Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports Microsoft.Office.Core

Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' These fields are declared WithEvents, so any method with a Handles clause naming one of them
    ''' is wired to the control the field holds at the time. Assigning a different control to a
    ''' field moves those handlers to the new control, and setting the field to Nothing unhooks
    ''' them. Renaming a field breaks every Handles clause that names it. Because the fields are
    ''' Friend, other code in the same assembly may reach these controls directly, so a rename has
    ''' to be followed there too.
    ''' </summary>
    Friend WithEvents Label95 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button40 raises Click on a mouse click and also, while it has focus, on the Enter or Space
    ''' key, so a Click handler wired to it covers keyboard use as well; PerformClick raises the
    ''' same event from code.
    ''' </summary>
    Friend WithEvents Button40 As System.Windows.Forms.Button
    ''' <summary>
    ''' A Panel is a container: setting its Enabled or Visible to False also disables or hides the
    ''' controls placed inside it, whatever their own settings are.
    ''' </summary>
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Panel63 As System.Windows.Forms.Panel
    Friend WithEvents Button62 As System.Windows.Forms.Button
    ''' <summary>
    ''' For ComboBox34 and the other combo boxes below, SelectedIndex is -1 and SelectedItem is
    ''' Nothing while no entry is chosen, so code that reads the selection has to allow for that
    ''' case before using it.
    ''' </summary>
    Friend WithEvents ComboBox34 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox46 As System.Windows.Forms.ComboBox
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents ComboBox53 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel67 As System.Windows.Forms.Panel
    ''' <summary>
    ''' CheckedListBox1 raises ItemCheck before the item's check state changes, so within that
    ''' handler CheckedItems still shows the old state and the new state must be read from the
    ''' event's NewValue.
    ''' </summary>
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Label46 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox2 raises TextChanged when code assigns Text as well as when the user types, so a
    ''' handler on it also runs whenever code fills the box.
    ''' </summary>
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Panel43 As System.Windows.Forms.Panel
    Friend WithEvents Panel50 As System.Windows.Forms.Panel
    Friend WithEvents Panel55 As System.Windows.Forms.Panel
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Panel47 As System.Windows.Forms.Panel
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Panel48 As System.Windows.Forms.Panel
    Friend WithEvents Panel52 As System.Windows.Forms.Panel
    Friend WithEvents Panel53 As System.Windows.Forms.Panel
    Friend WithEvents Panel54 As System.Windows.Forms.Panel
    Friend WithEvents Panel57 As System.Windows.Forms.Panel
    Friend WithEvents Panel58 As System.Windows.Forms.Panel
    Friend WithEvents Panel59 As System.Windows.Forms.Panel
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Panel60 As System.Windows.Forms.Panel
    Friend WithEvents Label139 As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupBox18, like the panels, is a container, so moving, hiding or disabling it carries the
    ''' controls placed in it along.
    ''' </summary>
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents Button52 As System.Windows.Forms.Button
    ''' <summary>
    ''' PictureBox2 shows whatever Image is assigned to it; the property is Nothing until then, and
    ''' replacing it leaves disposal of the previous image to the code that made it.
    ''' </summary>
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The TextChanged rule noted for TextBox2 holds for TextBox44 through TextBox73 too; their
    ''' Text is a string, and under Option Strict Off an implicit conversion of it to a number fails
    ''' at run time when the text is not numeric.
    ''' </summary>
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Field order here sets neither layout nor tab order; a Label such as Label147 cannot take
    ''' focus, so tabbing skips it and moves to the next focusable control by TabIndex.
    ''' </summary>
    Friend WithEvents Label147 As System.Windows.Forms.Label
End Class

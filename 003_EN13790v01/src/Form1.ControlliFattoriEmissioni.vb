' Declares, as one part of the partial Form1 window class, a batch of Windows Forms controls:
' labels, text boxes, combo boxes, a group box, a tab control with three tab pages and two radio
' buttons. Each is a Friend WithEvents field, so code in the same assembly can reach it, and any
' Form1 method with a Handles clause naming it receives its events. A field holds Nothing until a
' control is assigned to it. Assigning a new control moves those Handles subscriptions from the
' old instance to the new one. No layout, values or event logic are set here.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label560 As System.Windows.Forms.Label
    Friend WithEvents Label561 As System.Windows.Forms.Label
    Friend WithEvents Label564 As System.Windows.Forms.Label
    Friend WithEvents Label568 As System.Windows.Forms.Label
    Friend WithEvents Label621 As System.Windows.Forms.Label
    Friend WithEvents Label622 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndex is -1 while nothing is chosen, so code reading ComboBox22, ComboBox30 or
    ''' ComboBox36 must allow for that case before indexing its Items.
    ''' </summary>
    Friend WithEvents ComboBox22 As System.Windows.Forms.ComboBox
    Friend WithEvents Label601 As System.Windows.Forms.Label
    Friend WithEvents Label602 As System.Windows.Forms.Label
    Friend WithEvents Label603 As System.Windows.Forms.Label
    ''' <summary>
    ''' A GroupBox shows and clips only the controls placed in its own Controls collection;
    ''' declaring this field puts nothing inside it.
    ''' </summary>
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label604 As System.Windows.Forms.Label
    Friend WithEvents Label605 As System.Windows.Forms.Label
    Friend WithEvents Label606 As System.Windows.Forms.Label
    Friend WithEvents Label607 As System.Windows.Forms.Label
    Friend WithEvents Label614 As System.Windows.Forms.Label
    Friend WithEvents Label616 As System.Windows.Forms.Label
    Friend WithEvents Label623 As System.Windows.Forms.Label
    Friend WithEvents Label624 As System.Windows.Forms.Label
    Friend WithEvents Label625 As System.Windows.Forms.Label
    Friend WithEvents Label626 As System.Windows.Forms.Label
    Friend WithEvents Label627 As System.Windows.Forms.Label
    Friend WithEvents Label628 As System.Windows.Forms.Label
    Friend WithEvents Label640 As System.Windows.Forms.Label
    Friend WithEvents ComboBox30 As System.Windows.Forms.ComboBox
    Friend WithEvents Label641 As System.Windows.Forms.Label
    Friend WithEvents Label642 As System.Windows.Forms.Label
    Friend WithEvents ComboBox36 As System.Windows.Forms.ComboBox
    Friend WithEvents Label643 As System.Windows.Forms.Label
    Friend WithEvents Label644 As System.Windows.Forms.Label
    Friend WithEvents Label645 As System.Windows.Forms.Label
    Friend WithEvents Label646 As System.Windows.Forms.Label
    Friend WithEvents Label647 As System.Windows.Forms.Label
    Friend WithEvents Label648 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox.Text is a String, so numeric use of these boxes needs a parse that copes with empty
    ''' or non-numeric entries, for example Double.TryParse.
    ''' </summary>
    Friend WithEvents TextBox436 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox437 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox438 As System.Windows.Forms.TextBox
    Friend WithEvents Label649 As System.Windows.Forms.Label
    Friend WithEvents Label650 As System.Windows.Forms.Label
    Friend WithEvents Label651 As System.Windows.Forms.Label
    ''' <summary>
    ''' TabPage12, TabPage13 and TabPage14 appear as tabs only once added to TabControl5.TabPages,
    ''' and their order in that collection, not their numbers, sets the order shown.
    ''' </summary>
    Friend WithEvents TabControl5 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents Label652 As System.Windows.Forms.Label
    Friend WithEvents Label653 As System.Windows.Forms.Label
    Friend WithEvents Label654 As System.Windows.Forms.Label
    Friend WithEvents Label655 As System.Windows.Forms.Label
    Friend WithEvents Label656 As System.Windows.Forms.Label
    Friend WithEvents Label657 As System.Windows.Forms.Label
    Friend WithEvents Label658 As System.Windows.Forms.Label
    Friend WithEvents TextBox439 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox447 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox448 As System.Windows.Forms.TextBox
    Friend WithEvents Label659 As System.Windows.Forms.Label
    Friend WithEvents TextBox449 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox450 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox451 As System.Windows.Forms.TextBox
    Friend WithEvents Label660 As System.Windows.Forms.Label
    Friend WithEvents Label661 As System.Windows.Forms.Label
    Friend WithEvents Label662 As System.Windows.Forms.Label
    Friend WithEvents Label663 As System.Windows.Forms.Label
    Friend WithEvents Label664 As System.Windows.Forms.Label
    Friend WithEvents Label665 As System.Windows.Forms.Label
    Friend WithEvents Label666 As System.Windows.Forms.Label
    Friend WithEvents Label667 As System.Windows.Forms.Label
    Friend WithEvents Label668 As System.Windows.Forms.Label
    Friend WithEvents TextBox452 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox453 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox454 As System.Windows.Forms.TextBox
    Friend WithEvents Label517 As System.Windows.Forms.Label
    Friend WithEvents Label669 As System.Windows.Forms.Label
    Friend WithEvents Label670 As System.Windows.Forms.Label
    Friend WithEvents Label671 As System.Windows.Forms.Label
    Friend WithEvents Label672 As System.Windows.Forms.Label
    Friend WithEvents Label673 As System.Windows.Forms.Label
    Friend WithEvents Label674 As System.Windows.Forms.Label
    Friend WithEvents Label675 As System.Windows.Forms.Label
    Friend WithEvents Label676 As System.Windows.Forms.Label
    ''' <summary>
    ''' With AutoCheck on, radio buttons in the same parent container uncheck each other, so
    ''' RadioButton27 and RadioButton29 act as one choice only if they share a container.
    ''' </summary>
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The order of these declarations has no effect on layout, tab order or z-order on screen.
    ''' </summary>
    Friend WithEvents TextBox455 As System.Windows.Forms.TextBox

End Class

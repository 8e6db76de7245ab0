' Declares, as part of Form1, the fields for one panel, one group box, several text boxes and many
' labels so other Form1 code can reach these controls; nothing here sets layout, values or
' handlers.
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Drawing.Bitmap

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' WithEvents lets a Form1 method attach to this control's events through a Handles clause, and
    ''' Friend opens the field to all code in the same assembly.
    ''' </summary>
    Friend WithEvents Panel166 As System.Windows.Forms.Panel
    Friend WithEvents Label827 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each field stays Nothing until code creates and assigns its control, so reading Text before
    ''' then throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents TextBox184 As System.Windows.Forms.TextBox
    Friend WithEvents Label823 As System.Windows.Forms.Label
    Friend WithEvents Label828 As System.Windows.Forms.Label
    Friend WithEvents Label829 As System.Windows.Forms.Label
    Friend WithEvents Label830 As System.Windows.Forms.Label
    Friend WithEvents TextBox185 As System.Windows.Forms.TextBox
    Friend WithEvents Label831 As System.Windows.Forms.Label
    Friend WithEvents Label832 As System.Windows.Forms.Label
    Friend WithEvents Label833 As System.Windows.Forms.Label
    Friend WithEvents TextBox187 As System.Windows.Forms.TextBox
    Friend WithEvents Label834 As System.Windows.Forms.Label
    Friend WithEvents Label835 As System.Windows.Forms.Label
    Friend WithEvents Label836 As System.Windows.Forms.Label
    Friend WithEvents TextBox188 As System.Windows.Forms.TextBox
    Friend WithEvents Label837 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaring the group box adds nothing to it; its contents come only from code that fills its
    ''' Controls collection.
    ''' </summary>
    Friend WithEvents GroupBox81 As System.Windows.Forms.GroupBox
    Friend WithEvents Label838 As System.Windows.Forms.Label
    Friend WithEvents Label839 As System.Windows.Forms.Label
    Friend WithEvents Label840 As System.Windows.Forms.Label
    Friend WithEvents Label841 As System.Windows.Forms.Label
    ''' <summary>
    ''' Renaming any of these fields breaks every Handles clause or reference that names it.
    ''' </summary>
    Friend WithEvents TextBox189 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox190 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox191 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox192 As System.Windows.Forms.TextBox
    Friend WithEvents Label842 As System.Windows.Forms.Label
    Friend WithEvents Label843 As System.Windows.Forms.Label
    Friend WithEvents Label844 As System.Windows.Forms.Label
    Friend WithEvents Label845 As System.Windows.Forms.Label
    Friend WithEvents Label846 As System.Windows.Forms.Label
    Friend WithEvents Label847 As System.Windows.Forms.Label
    Friend WithEvents Label848 As System.Windows.Forms.Label
    Friend WithEvents Label849 As System.Windows.Forms.Label
#End Region

End Class

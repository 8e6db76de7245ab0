''' <summary>
''' AllegatoE is a plain data holder made of public auto-properties whose names start with a section
''' number from 1 to 8 followed by letters. It has no methods, validation or cross-field logic.
''' Every property has an initializer, so a new instance starts with all Booleans False and all
''' strings empty. Code that fills or reads it works property by property through the getters and
''' setters, and no call order is required.
''' </summary>
Public Class AllegatoE

    ''' <summary>
    ''' Each property holds one answer of the form. Booleans start False and strings start "", so an
    ''' unanswered field reads as unchecked or empty rather than Nothing.
    ''' </summary>
    Public Property _1a As Boolean = False
    ''' <summary>
    ''' Strings _1aa to _1af sit between the Booleans _1a and _1ag. The class keeps no link between
    ''' a flag and the strings after it, so callers must keep them consistent themselves.
    ''' </summary>
    Public Property _1aa As String = ""
    Public Property _1ab As String = ""
    Public Property _1ac As String = ""
    Public Property _1ad As String = ""
    Public Property _1ae As String = ""
    Public Property _1af As String = ""
    Public Property _1ag As Boolean = False
    Public Property _1ah As Boolean = False
    Public Property _1ai As Boolean = False

    ''' <summary>
    ''' _1b is followed by _1ba to _1bc, the same flag-then-strings layout as _1a.
    ''' </summary>
    Public Property _1b As Boolean = False
    Public Property _1ba As String = ""
    Public Property _1bb As String = ""
    Public Property _1bc As String = ""

    ''' <summary>
    ''' _1c is a String, while its neighbours _1d and _1e are Booleans.
    ''' </summary>
    Public Property _1c As String = ""

    Public Property _1d As Boolean = False

    Public Property _1e As Boolean = False

    ''' <summary>
    ''' Section 2 holds only strings, _2a to _2g, one per letter.
    ''' </summary>
    Public Property _2a As String = ""

    Public Property _2b As String = ""

    Public Property _2c As String = ""

    Public Property _2d As String = ""

    Public Property _2e As String = ""

    Public Property _2f As String = ""

    Public Property _2g As String = ""


    ''' <summary>
    ''' Section 3 mixes Boolean and String properties with no fixed pattern, so each property's type
    ''' must be checked on its own before it is read or assigned.
    ''' </summary>
    Public Property _3a As Boolean = False
    Public Property _3b As Boolean = False
    Public Property _3c As Boolean = False
    Public Property _3d As Boolean = False
    Public Property _3e As String = ""
    Public Property _3f As String = ""
    Public Property _3g As String = ""
    Public Property _3h As Boolean = False
    Public Property _3i As Boolean = False
    Public Property _3j As Boolean = False
    Public Property _3k As Boolean = False
    Public Property _3l As Boolean = False
    Public Property _3m As String = ""
    Public Property _3n As String = ""
    Public Property _3o As String = ""
    Public Property _3p As Boolean = False
    Public Property _3q As Boolean = False
    Public Property _3r As Boolean = False
    Public Property _3s As Boolean = False
    Public Property _3t As Boolean = False
    Public Property _3u As Boolean = False
    Public Property _3v As Boolean = False
    Public Property _3w As Boolean = False
    Public Property _3x As Boolean = False
    Public Property _3y As Boolean = False
    Public Property _3z As Boolean = False
    Public Property _3aa As Boolean = False
    Public Property _3ab As String = ""
    Public Property _3ac As String = ""
    Public Property _3ad As Boolean = False
    Public Property _3ae As String = ""
    Public Property _3af As String = ""
    Public Property _3ag As String = ""
    Public Property _3ah As String = ""
    Public Property _3ai As String = ""
    Public Property _3aj As Boolean = False
    Public Property _3ak As Boolean = False
    Public Property _3al As Boolean = False
    Public Property _3am As String = ""
    Public Property _3an As String = ""
    Public Property _3ao As String = ""
    Public Property _3ap As String = ""
    Public Property _3aq As Boolean = False
    Public Property _3ar As Boolean = False
    Public Property _3as As Boolean = False
    Public Property _3at As Boolean = False
    Public Property _3au As Boolean = False
    Public Property _3av As Boolean = False
    Public Property _3aw As Boolean = False
    Public Property _3ax As Boolean = False
    Public Property _3ay As Boolean = False
    Public Property _3az As String = ""
    Public Property _3ba As String = ""
    Public Property _3bb As Boolean = False
    Public Property _3bc As String = ""
    Public Property _3bd As Boolean = False
    Public Property _3be As Boolean = False
    Public Property _3bf As String = ""
    Public Property _3bg As Boolean = False


    ''' <summary>
    ''' Sections 4 to 7 each hold a single string, and section 8 holds two.
    ''' </summary>
    Public Property _4a As String = ""
    Public Property _5a As String = ""
    Public Property _6a As String = ""
    Public Property _7a As String = ""
    Public Property _8a As String = ""
    Public Property _8b As String = ""
    ''' <summary>
    ''' By their names these extra fields belong to section 3, although they are declared here after
    ''' section 8.
    ''' </summary>
    Public Property _3vbis As String = ""
    Public Property _3zbis As String = ""
    Public Property _3albis As String = ""
    Public Property _3awbis As String = ""
    ''' <summary>
    ''' _3aybis and _3aytris are Booleans, while every other bis or tris property here is a String.
    ''' </summary>
    Public Property _3aybis As Boolean = False
    Public Property _3aytris As Boolean = False
    ''' <summary>
    ''' _3babis and _3batris share the _3ba stem, but nothing in the class keeps them consistent
    ''' with _3ba.
    ''' </summary>
    Public Property _3babis As String = ""
    Public Property _3batris As String = ""

End Class

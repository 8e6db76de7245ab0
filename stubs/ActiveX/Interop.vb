' Stands in for nothing outside: it gives "Imports Interop" (Form1.GestioneEdifici.vb) a public namespace to import,
' since the only other Interop in reach is a class System.dll keeps internal.
Namespace Interop
    Public Class Segnaposto
    End Class
End Namespace

' Loads the stored Allegato E record for one building. The method queries the AllegatoE table by
' id_edificio and copies the first returned row into a new AllegatoE object, mapping columns by
' fixed position. If no row is found, or any step throws, it returns Nothing; on an exception it
' also raises OnError.
Partial Public Class Database

#Region "Metodi Allegato E"

    ''' <summary>
    ''' Callers must treat Nothing as meaning either no record or a failure. Only the OnError event
    ''' tells the two apart.
    ''' </summary>
    Public Function CaricaAllegatoE(ByVal id_edificio As Integer) As AllegatoE
        Try
            Dim list As New ArrayList
            ' ExecuteQuery returns the matching rows as an ArrayList. Each row is then read by
            ' column index, so the code depends on the table's physical column order staying the
            ' same.
            list = ExecuteQuery("select * from AllegatoE where id_edificio=" + id_edificio.ToString())
            Dim AllegatoE As New AllegatoE
            With AllegatoE
                ' An empty result skips all the mapping and falls through to Return Nothing. When
                ' several rows match, only list(0) is used.
                If (list.Count > 0) Then
                    ' Columns 0 and 1 are never copied, so the mapping starts at index 2. Each
                    ' property is assigned through late-bound indexing with an implicit
                    ' conversion. A value that cannot convert throws, and the Catch handles it.
                    ._1a = list(0)(2)
                    ._1aa = list(0)(3)
                    ._1ab = list(0)(4)
                    ._1ac = list(0)(5)
                    ._1ad = list(0)(6)
                    ._1ae = list(0)(7)
                    ._1af = list(0)(8)
                    ._1ag = list(0)(9)
                    ._1ah = list(0)(10)
                    ._1ai = list(0)(11)
                    ._1b = list(0)(12)
                    ._1ba = list(0)(13)
                    ._1bb = list(0)(14)
                    ._1bc = list(0)(15)
                    ._1c = list(0)(16)
                    ._1d = list(0)(17)
                    ._1e = list(0)(18)
                    ._2a = list(0)(19)
                    ._2b = list(0)(20)
                    ._2c = list(0)(21)
                    ._2d = list(0)(22)
                    ._2e = list(0)(23)
                    ._2f = list(0)(24)
                    ._2g = list(0)(25)
                    ._3a = list(0)(26)
                    ._3b = list(0)(27)
                    ._3c = list(0)(28)
                    ._3d = list(0)(29)
                    ._3e = list(0)(30)
                    ._3f = list(0)(31)
                    ._3g = list(0)(32)
                    ._3h = list(0)(33)
                    ._3i = list(0)(34)
                    ._3j = list(0)(35)
                    ._3k = list(0)(36)
                    ._3l = list(0)(37)
                    ._3m = list(0)(38)
                    ._3n = list(0)(39)
                    ._3o = list(0)(40)
                    ._3p = list(0)(41)
                    ._3q = list(0)(42)
                    ._3r = list(0)(43)
                    ._3s = list(0)(44)
                    ._3t = list(0)(45)
                    ._3u = list(0)(46)
                    ._3v = list(0)(47)
                    ._3w = list(0)(48)
                    ._3x = list(0)(49)
                    ._3y = list(0)(50)
                    ._3z = list(0)(51)
                    ._3aa = list(0)(52)
                    ._3ab = list(0)(53)
                    ._3ac = list(0)(54)
                    ._3ad = list(0)(55)
                    ._3ae = list(0)(56)
                    ._3af = list(0)(57)
                    ._3ag = list(0)(58)
                    ._3ah = list(0)(59)
                    ._3ai = list(0)(60)
                    ._3aj = list(0)(61)
                    ._3ak = list(0)(62)
                    ._3al = list(0)(63)
                    ._3am = list(0)(64)
                    ._3an = list(0)(65)
                    ._3ao = list(0)(66)
                    ._3ap = list(0)(67)
                    ._3aq = list(0)(68)
                    ._3ar = list(0)(69)
                    ._3as = list(0)(70)
                    ._3at = list(0)(71)
                    ._3au = list(0)(72)
                    ._3av = list(0)(73)
                    ._3aw = list(0)(74)
                    ._3ax = list(0)(75)
                    ._3ay = list(0)(76)
                    ._3az = list(0)(77)
                    ._3ba = list(0)(78)
                    ._3bb = list(0)(79)
                    ._3bc = list(0)(80)
                    ._3bd = list(0)(81)
                    ._3be = list(0)(82)
                    ._3bf = list(0)(83)
                    ._3bg = list(0)(84)
                    ._4a = list(0)(85)
                    ._5a = list(0)(86)
                    ._6a = list(0)(87)
                    ._7a = list(0)(88)
                    ._8a = list(0)(89)
                    ._8b = list(0)(90)
                    ' The bis and tris variants are stored at the end of the row, at indexes 91 to
                    ' 98, and not next to their base fields. For example, _3v is read from 47 but
                    ' _3vbis from 91.
                    ._3vbis = list(0)(91)
                    ._3zbis = list(0)(92)
                    ._3albis = list(0)(93)
                    ._3awbis = list(0)(94)
                    ._3aybis = list(0)(95)
                    ._3aytris = list(0)(96)
                    ._3babis = list(0)(97)
                    ._3batris = list(0)(98)

                    ' The object is returned only after every indexed column has been read without
                    ' error.
                    Return AllegatoE

                End If
                ' Reached only when the query returned no rows.
                Return Nothing
            End With

        Catch ex As Exception
            ' The message is prefixed with the method name so that listeners can tell which loader
            ' failed.
            RaiseEvent OnError("CaricaAllegatoE:" + ex.Message)
            Return Nothing
        End Try

    End Function

#End Region

End Class

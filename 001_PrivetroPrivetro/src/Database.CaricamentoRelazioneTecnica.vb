' Loads the technical report stored for one building from the Relazione_tecnica table into a
' RelazioneTecnica object. CaricaRelazioneTecnica runs one query through ExecuteQuery, takes the
' first returned row and copies its columns by position into the object's fields. Option Strict
' Off is what lets the code index each row as an untyped object and assign column values without
' explicit conversions. Errors are reported through the class's OnError event instead of being
' thrown, and both a missing row and an error return Nothing.
Option Strict Off
Option Explicit On

Imports MySql.Data.MySqlClient
Imports ADODB
Imports Privetro.WSFEAtt
Imports System.Security


Partial Public Class Database


#Region "Relazione Tecnica"
    ''' <summary>
    ''' Callers must test the result for Nothing. It is Nothing both when the building has no row
    ''' and when the load fails, so the return value alone cannot tell the two cases apart.
    ''' </summary>
    Public Function CaricaRelazioneTecnica(ByVal id_edificio As Integer) As RelazioneTecnica
        Try
            ' Never assigned, so i stays 0 and every read below takes the first row. If the same
            ' building has several rows, the later ones are ignored.
            Dim i As Integer
            Dim ar_documenti As New ArrayList
            ' The query result replaces the empty ArrayList created above. Each element is one
            ' row, itself indexed by column number, so ar_documenti(i)(n) reads column n of row i.
            ' Because id_edificio is an Integer, only its decimal digits are appended: 42 gives
            ' where id_edificio=42.
            ar_documenti = ExecuteQuery("select * from Relazione_tecnica where id_edificio=" & id_edificio.ToString)
            Dim rt As New RelazioneTecnica
            If ar_documenti.Count > 0 Then
                ' Columns are mapped by position starting at index 2, so columns 0 and 1 are not
                ' copied. Adding, removing or reordering a table column shifts every later
                ' assignment. A value that cannot convert to its field's type throws and ends in
                ' the Catch.
                rt._1a = ar_documenti(i)(2)
                rt._id_comune = ar_documenti(i)(3)
                rt._1c = ar_documenti(i)(4)
                rt._1d = ar_documenti(i)(5)
                rt._1e = ar_documenti(i)(6)
                rt._1ebis = ar_documenti(i)(7)
                rt._1g = ar_documenti(i)(8)
                rt._1h = ar_documenti(i)(9)
                rt._1i = ar_documenti(i)(10)
                rt._1j = ar_documenti(i)(11)
                rt._1k = ar_documenti(i)(12)
                rt._2a = ar_documenti(i)(13)
                rt._2b = ar_documenti(i)(14)
                rt._2c = ar_documenti(i)(15)
                rt._id_province = ar_documenti(i)(16)
                rt._4b = ar_documenti(i)(17)
                rt._4c = ar_documenti(i)(18)
                rt._id_ambienti_riscaldati = ar_documenti(i)(19)
                rt._4e = ar_documenti(i)(20)
                rt._4f = ar_documenti(i)(21)
                rt._5_1_aa = ar_documenti(i)(22)
                rt._5_1_ab = ar_documenti(i)(23)
                rt._5_1_ac = ar_documenti(i)(24)
                rt._5_1_ad = ar_documenti(i)(25)
                rt._5_1_ae = ar_documenti(i)(26)
                rt._5_1_af = ar_documenti(i)(27)
                rt._5_1_ag = ar_documenti(i)(28)
                rt._5_1_ah = ar_documenti(i)(29)
                rt._5_1_ai = ar_documenti(i)(30)
                rt._5_1_ba = ar_documenti(i)(31)
                rt._5_1_bb = ar_documenti(i)(32)
                rt._5_1_bc = ar_documenti(i)(33)
                rt._5_1_bd = ar_documenti(i)(34)
                rt._5_1_be = ar_documenti(i)(35)
                rt._5_1_bf = ar_documenti(i)(36)
                rt._5_1_bg = ar_documenti(i)(37)
                rt._5_1_bh = ar_documenti(i)(38)
                rt._5_1_bi = ar_documenti(i)(39)
                rt._5_1_ca = ar_documenti(i)(40)
                rt._5_1_cb = ar_documenti(i)(41)
                rt._5_1_cc = ar_documenti(i)(42)
                rt._5_1_cd = ar_documenti(i)(43)
                rt._5_1_ce = ar_documenti(i)(44)
                rt._5_1_cf = ar_documenti(i)(45)
                rt._5_1_cg = ar_documenti(i)(46)
                rt._5_1_ch = ar_documenti(i)(47)
                rt._5_1_ci = ar_documenti(i)(48)
                rt._5_1_da = ar_documenti(i)(49)
                rt._5_1_db = ar_documenti(i)(50)
                rt._5_1_ea = ar_documenti(i)(51)
                rt._5_1_eb = ar_documenti(i)(52)
                rt._5_1_ec = ar_documenti(i)(53)

                rt._5_1_fa = ar_documenti(i)(54)
                rt._5_1_ga = ar_documenti(i)(55)
                rt._5_1_ha = ar_documenti(i)(56)
                rt._5_1_hb = ar_documenti(i)(57)
                rt._5_1_hc = ar_documenti(i)(58)

                rt._5_1_ia = ar_documenti(i)(59)
                rt._5_1_ib = ar_documenti(i)(60)
                rt._5_1_ic = ar_documenti(i)(61)
                rt._5_1_id = ar_documenti(i)(62)
                rt._5_1_ie = ar_documenti(i)(63)

                rt._5_1_ja = ar_documenti(i)(64)

                rt._5_1_ka = ar_documenti(i)(65)
                rt._5_2_a = ar_documenti(i)(66)
                rt._5_2_b = ar_documenti(i)(67)
                rt._5_2_c = ar_documenti(i)(68)
                rt._5_3_a = ar_documenti(i)(69)

                rt._6_aa = ar_documenti(i)(70)
                rt._6_ab = ar_documenti(i)(71)
                rt._6_ac = ar_documenti(i)(72)
                rt._6_ad = ar_documenti(i)(73)
                rt._6_ae = ar_documenti(i)(74)
                rt._6_af = ar_documenti(i)(75)
                rt._id_impianti_riscaldamento = ar_documenti(i)(76)
                rt._6_ba = ar_documenti(i)(77)
                rt._6_be = ar_documenti(i)(78)
                rt._6_ca = ar_documenti(i)(79)
                rt._6_cb = ar_documenti(i)(80)
                rt._6_cc = ar_documenti(i)(81)
                rt._6_cd = ar_documenti(i)(82)
                rt._6_ce = ar_documenti(i)(83)
                rt._6_da = ar_documenti(i)(84)
                rt._6_ea = ar_documenti(i)(85)
                rt._6_eb = ar_documenti(i)(86)

                rt._6_ec = ar_documenti(i)(87)
                rt._6_fa = ar_documenti(i)(88)
                rt._6_ga = ar_documenti(i)(89)
                rt._7a = ar_documenti(i)(90)
                rt._8a = ar_documenti(i)(91)

                rt._9a = ar_documenti(i)(92)
                rt._9b = ar_documenti(i)(93)
                rt._9c = ar_documenti(i)(94)
                rt._9d = ar_documenti(i)(95)
                rt._9e = ar_documenti(i)(96)
                rt._9f = ar_documenti(i)(97)
                rt._9g = ar_documenti(i)(98)
                rt._10a = ar_documenti(i)(99)
                rt._10b = ar_documenti(i)(100)
                rt._10c = ar_documenti(i)(101)
                rt._10d = ar_documenti(i)(102)
                ' Index 103 is the last column read; any later columns in the row are not carried
                ' into the object.
                rt._10e = ar_documenti(i)(103)

                Return rt
            Else
                Return Nothing
            End If
        Catch ex As Exception
            ' The message is prefixed with the method name so OnError handlers can tell where it
            ' came from; the exception is not rethrown.
            RaiseEvent OnError("CaricaRelazioneTecnica:" & ex.Message)
            Return Nothing
        End Try
    End Function


#End Region


End Class

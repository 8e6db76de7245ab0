' Loads climate and location reference data for a province or a municipality, plus a table of year
' ranges, into the typed objects used by Database. Each loader sends one SQL query through
' ExecuteQuery, reads rows from the returned ArrayList, and copies column values into fields
' purely by column position. Because of that, the column order of the province, comuni and
' range_anni tables is part of the contract. A lookup that finds no row returns a
' default-constructed object rather than Nothing.
#If Not PocketPC Then
Imports System.Data.SqlClient
Imports ADODB
#End If
Imports MySql.Data.MySqlClient
Imports System.Math
Imports PriveTro.ClassiDB
Imports MySql.Data
#If Not PocketPC Then
Imports PriveTro.FileZenrotia
#End If


Partial Public Class Database

    ''' <summary>
    ''' Reads the province row whose id matches and maps its columns one by one onto a
    ''' DatiProvincia; the row must have at least 100 columns, since the highest index read is 99.
    ''' </summary>
    Public Function CaricaDatiProvincia(ByVal id_provincia As Integer) As DatiProvincia

        Dim elenco As New ArrayList
        elenco = ExecuteQuery("select * from province where id=" & id_provincia.ToString)


        ' Only the first row is used; if no row matches, the else branch returns an empty object,
        ' so callers cannot tell a missing province from one whose values are all defaults.
        If elenco.Count > 0 Then
            Dim k As New DatiProvincia
            'sigla,regione,zona climatica,temp ext prog, irr media, g rist, alt_slm, gradi g, TED,Lat.,Long.,zona_vento,v_med_vento
            k.id_regione = elenco(0)(2)
            ' Columns 0 and 1 are never read, and the mapping starts at column 2; adding, removing
            ' or reordering a table column silently shifts every field below.
            k.zona_climatica = elenco(0)(3)
            k.temp_m_ext = elenco(0)(4)
            k.irradianza_m = elenco(0)(5)
            k.giorni_riscaldamento = elenco(0)(6)
            k.altezza_slm = elenco(0)(7)
            k.gradi_giorno = elenco(0)(8)
            k.temp_ext_prog = elenco(0)(9)
            k.latitudine = elenco(0)(10)
            k.longitudine = elenco(0)(11)
            k.zona_vento = elenco(0)(12)
            k.velocita_m_vento = elenco(0)(13)


            ' Monthly values sit in blocks of twelve consecutive columns running January to
            ' December; this block starts at 14, so month m comes from column 13+m (for example,
            ' July is 13+7 = 20).
            k.IrrO_Gen = elenco(0)(14)
            k.IrrO_Feb = elenco(0)(15)
            k.IrrO_Mar = elenco(0)(16)
            k.IrrO_Apr = elenco(0)(17)
            k.IrrO_Mag = elenco(0)(18)
            k.IrrO_Giu = elenco(0)(19)
            k.IrrO_Lug = elenco(0)(20)
            k.IrrO_Ago = elenco(0)(21)
            k.IrrO_Set = elenco(0)(22)
            k.IrrO_Ott = elenco(0)(23)
            k.IrrO_Nov = elenco(0)(24)
            k.IrrO_Dic = elenco(0)(25)

            ' Each later block starts twelve columns after the previous one: 26, 38, 50, 62 and
            ' 74. For example, December in the block starting at 26 is read from column 26+11 =
            ' 37.
            k.IrrV_N_Gen = elenco(0)(26)
            k.IrrV_N_Feb = elenco(0)(27)
            k.IrrV_N_Mar = elenco(0)(28)
            k.IrrV_N_Apr = elenco(0)(29)
            k.IrrV_N_Mag = elenco(0)(30)
            k.IrrV_N_Giu = elenco(0)(31)
            k.IrrV_N_Lug = elenco(0)(32)
            k.IrrV_N_Ago = elenco(0)(33)
            k.IrrV_N_Set = elenco(0)(34)
            k.IrrV_N_Ott = elenco(0)(35)
            k.IrrV_N_Nov = elenco(0)(36)
            k.IrrV_N_Dic = elenco(0)(37)

            k.IrrV_NO_NE_Gen = elenco(0)(38)
            k.IrrV_NO_NE_Feb = elenco(0)(39)
            k.IrrV_NO_NE_Mar = elenco(0)(40)
            k.IrrV_NO_NE_Apr = elenco(0)(41)
            k.IrrV_NO_NE_Mag = elenco(0)(42)
            k.IrrV_NO_NE_Giu = elenco(0)(43)
            k.IrrV_NO_NE_Lug = elenco(0)(44)
            k.IrrV_NO_NE_Ago = elenco(0)(45)
            k.IrrV_NO_NE_Set = elenco(0)(46)
            k.IrrV_NO_NE_Ott = elenco(0)(47)
            k.IrrV_NO_NE_Nov = elenco(0)(48)
            k.IrrV_NO_NE_Dic = elenco(0)(49)

            k.IrrV_O_E_Gen = elenco(0)(50)
            k.IrrV_O_E_Feb = elenco(0)(51)
            k.IrrV_O_E_Mar = elenco(0)(52)
            k.IrrV_O_E_Apr = elenco(0)(53)
            k.IrrV_O_E_Mag = elenco(0)(54)
            k.IrrV_O_E_Giu = elenco(0)(55)
            k.IrrV_O_E_Lug = elenco(0)(56)
            k.IrrV_O_E_Ago = elenco(0)(57)
            k.IrrV_O_E_Set = elenco(0)(58)
            k.IrrV_O_E_Ott = elenco(0)(59)
            k.IrrV_O_E_Nov = elenco(0)(60)
            k.IrrV_O_E_Dic = elenco(0)(61)

            k.IrrV_SO_SE_Gen = elenco(0)(62)
            k.IrrV_SO_SE_Feb = elenco(0)(63)
            k.IrrV_SO_SE_Mar = elenco(0)(64)
            k.IrrV_SO_SE_Apr = elenco(0)(65)
            k.IrrV_SO_SE_Mag = elenco(0)(66)
            k.IrrV_SO_SE_Giu = elenco(0)(67)
            k.IrrV_SO_SE_Lug = elenco(0)(68)
            k.IrrV_SO_SE_Ago = elenco(0)(69)
            k.IrrV_SO_SE_Set = elenco(0)(70)
            k.IrrV_SO_SE_Ott = elenco(0)(71)
            k.IrrV_SO_SE_Nov = elenco(0)(72)
            k.IrrV_SO_SE_Dic = elenco(0)(73)

            k.IrrV_S_Gen = elenco(0)(74)
            k.IrrV_S_Feb = elenco(0)(75)
            k.IrrV_S_Mar = elenco(0)(76)
            k.IrrV_S_Apr = elenco(0)(77)
            k.IrrV_S_Mag = elenco(0)(78)
            k.IrrV_S_Giu = elenco(0)(79)
            k.IrrV_S_Lug = elenco(0)(80)
            k.IrrV_S_Ago = elenco(0)(81)
            k.IrrV_S_Set = elenco(0)(82)
            k.IrrV_S_Ott = elenco(0)(83)
            k.IrrV_S_Nov = elenco(0)(84)
            k.IrrV_S_Dic = elenco(0)(85)

            ' This last monthly block starts at 86 and ends at 97, leaving columns 98 and 99 for
            ' the two scalar fields that follow.
            k.Z_temp_Gen = elenco(0)(86)
            k.Z_temp_Feb = elenco(0)(87)
            k.Z_temp_Mar = elenco(0)(88)
            k.Z_temp_Apr = elenco(0)(89)
            k.Z_temp_Mag = elenco(0)(90)
            k.Z_temp_Giu = elenco(0)(91)
            k.Z_temp_Lug = elenco(0)(92)
            k.Z_temp_Ago = elenco(0)(93)
            k.Z_temp_Set = elenco(0)(94)
            k.Z_temp_Ott = elenco(0)(95)
            k.Z_temp_Nov = elenco(0)(96)
            k.Z_temp_Dic = elenco(0)(97)

            k.num_riga_comuni = elenco(0)(98)
            k.gradiente_temp = elenco(0)(99)
            Return k
        Else
            Return New DatiProvincia
        End If
    End Function

    ''' <summary>
    ''' Same pattern as the province loader: columns 2 to 5 of the first matching comuni row are
    ''' mapped, and columns 0 and 1 are skipped.
    ''' </summary>
    Public Function CaricaDatiComune(ByVal id_comune As Integer) As DatiComune

        Dim elenco As New ArrayList
        elenco = ExecuteQuery("select * from comuni where id=" & id_comune.ToString)

        If elenco.Count > 0 Then
            Dim k As New DatiComune

            'id_provincia zona climatica	gradi giorno	altitudine
            k.id_provincia = elenco(0)(2)
            k.zona_climatica = elenco(0)(3)
            k.gradi_giorno = elenco(0)(4)
            k.altitudine = elenco(0)(5)

            Return k
        Else
            ' No matching municipality gives a default DatiComune, not Nothing.
            Return New DatiComune
        End If
    End Function

    ''' <summary>
    ''' Copies every row of range_anni into one RangesAnni, in the order the query returns them; an
    ''' empty table yields an empty RangesAnni.
    ''' </summary>
    Public Function CaricaRangesAnni() As RangesAnni
        Dim dati As New ArrayList
        dati = ExecuteQuery("select * from range_anni")

        Dim ris As New RangesAnni
        Dim i As Integer
        For i = 0 To dati.Count - 1
            ' Only the first two columns of each row are passed on, so any extra columns are
            ' ignored.
            ris.Aggiungi(dati(i)(0), dati(i)(1))
        Next
        Return ris
    End Function

End Class

' Keeps building, use-destination, thermal-capacity and heated-room records in integer-keyed
' SortedList collections, and declares plain structures for municipal, provincial and monthly
' climate data plus a month enumeration. Each collection class wraps one SortedList. Trova looks
' an item up by key, while TrovaIndice and the index-based removals work on the 0-based position
' in ascending key order. New keys come from one of two schemes: Edifici and Ambienti_riscaldati
' keep a nextid counter that only grows, while DestinazioniUso and CapacitaTermiche take the
' highest current key plus one. Elimina removes by position in DestinazioniUso and
' CapacitaTermiche, but by key in Edifici and Ambienti_riscaldati.
Partial Public Class Edificio
    'Events
    Public Delegate Sub ProgressStateEventHandler(ByVal perc As Integer)

End Class

''' <summary>
''' Holds Edificio objects keyed by id, with nextid as the key handed out by the description-only
''' Aggiungi.
''' </summary>
Public Class Edifici
    Private _items As Collections.SortedList
    Private nextid As Integer = 1
    Public ReadOnly Property Totale() As Integer
        Get
            Return _items.Count
        End Get
    End Property
    ''' <summary>
    ''' An id already in the list makes SortedList.Add throw ArgumentException before nextid
    ''' changes, so the counter is untouched. An id of Integer.MaxValue overflows id + 1 and throws
    ''' OverflowException after the item is already stored.
    ''' </summary>
    Public Function Aggiungi(ByVal id As Integer) As Edificio
        Dim cn As New Edificio(id, "")
        _items.Add(id, cn)
        ' nextid stays past the highest explicit id. Adding ids 5 and then 2 leaves
        ' nextid at 6.
        nextid = Math.Max(nextid, id + 1)
        Return cn
    End Function
    Public Function Aggiungi(ByVal id As Integer, ByVal desc As String) As Edificio
        Dim cn As New Edificio(id, desc)
        _items.Add(id, cn)
        ' Same rule as the id-only overload: the counter stays past the highest explicit id.
        nextid = Math.Max(nextid, id + 1)
        Return cn
    End Function
    ''' <summary>
    ''' Takes the current counter as the key and then advances it. The explicit-id overloads keep
    ''' nextid past every key they add, and nothing lowers it, so this key is not already present.
    ''' On a fresh collection the first call gives 1 and the next gives 2.
    ''' </summary>
    Public Function Aggiungi(ByVal desc As String) As Edificio
        Dim cn As Edificio, id As Integer = nextid
        nextid = nextid + 1
        cn = New Edificio(id, desc)
        _items.Add(id, cn)
        Return cn
    End Function

    ''' <summary>
    ''' Returns Nothing when the key is absent, since SortedList's indexer yields Nothing for a
    ''' missing key rather than throwing.
    ''' </summary>
    Public Function Trova(ByVal id As Integer) As Edificio
        Return CType(_items.Item(id), Edificio)
    End Function

    ''' <summary>
    ''' The argument is a 0-based position in ascending key order, not an id. With keys 2, 5 and 9,
    ''' TrovaIndice(1) returns the item keyed 5. A position outside 0 to Totale - 1 throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Public Function TrovaIndice(ByVal id As Integer) As Edificio
        Return CType(_items.GetByIndex(id), Edificio)
    End Function
    ''' <summary>
    ''' Removes by key, and a key that is not present is ignored. nextid is not lowered, so a
    ''' removed id is not handed out again by the description-only Aggiungi.
    ''' </summary>
    Public Sub Elimina(ByVal id As Integer)
        _items.Remove(id)
    End Sub
    ''' <summary>
    ''' Removes by 0-based position, as TrovaIndice reads it, and the later items each move down one
    ''' position.
    ''' </summary>
    Public Sub EliminaIndice(ByVal id As Integer)
        _items.RemoveAt(id)
    End Sub

    Public Sub New()
        _items = New Collections.SortedList
    End Sub


End Class

''' <summary>
''' Plain record for one use destination. Both constructors leave Codice as Nothing and the numeric
''' fields at 0 until they are set.
''' </summary>
Public Class DestinazioneUso
    Private _id As Integer
    Private _descrizione As String
    Private _codice As String
    Private _occupazione_foc As Integer
    Private _portata_aria_vop As Single
    Private _affollamento_ns As Single
    Private _apporti_interni As Single

    Public Sub New()
        _id = 0
        _descrizione = ""
    End Sub
    Public Sub New(ByVal id As Integer, ByVal desc As String)
        _id = id
        _descrizione = desc
    End Sub

    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal Value As Integer)
            _id = Value
        End Set
    End Property
    Public Property Descrizione() As String
        Get
            Return _descrizione
        End Get
        Set(ByVal Value As String)
            _descrizione = Value
        End Set
    End Property

    Public Property Codice() As String
        Get
            Return _codice
        End Get
        Set(ByVal Value As String)
            _codice = Value
        End Set
    End Property

    Public Property Occupazione_foc() As Integer
        Get
            Return _occupazione_foc
        End Get
        Set(ByVal Value As Integer)
            _occupazione_foc = Value
        End Set
    End Property

    Public Property Portata_aria_vop() As Single
        Get
            Return _portata_aria_vop
        End Get
        Set(ByVal Value As Single)
            _portata_aria_vop = Value
        End Set
    End Property

    Public Property Affollamento_ns() As Single
        Get
            Return _affollamento_ns
        End Get
        Set(ByVal Value As Single)
            _affollamento_ns = Value
        End Set
    End Property

    Public Property Apporti_interni() As Single
        Get
            Return _apporti_interni
        End Get
        Set(ByVal Value As Single)
            _apporti_interni = Value
        End Set
    End Property

End Class

Public Class DestinazioniUso
    Private _items As Collections.SortedList

    Public Sub New()
        _items = New Collections.SortedList
    End Sub

    Public ReadOnly Property Totale() As Integer
        Get
            Return _items.Count
        End Get
    End Property

    ''' <summary>
    ''' Uses the caller's id as the key, and a duplicate throws ArgumentException. A later
    ''' Aggiungi(cn) still lands above it, because that overload reads the highest key actually in
    ''' the list.
    ''' </summary>
    Public Function Aggiungi(ByVal id As Integer, ByVal descrizione As String) As DestinazioneUso

        Dim cn As New DestinazioneUso(id, descrizione)

        _items.Add(id, cn)
        Return cn
    End Function

    Public Sub Aggiungi(ByVal cn As DestinazioneUso)
        ' Keys come from the highest existing key + 1 as in CapacitaTermiche, so a removal does
        ' not make the new key repeat an existing one.
        Dim id As Integer = 1
        ' GetKey(Count - 1) is the largest key because SortedList keeps its keys in ascending
        ' order.
        If _items.Count > 0 Then id = CInt(_items.GetKey(_items.Count - 1)) + 1
        _items.Add(id, cn)
        ' The late-bound assignment writes the new key into the stored object's Id. That object is
        ' cn itself, so the caller sees the new Id and any Id it carried before is overwritten.
        _items.Item(id).id = id
    End Sub

    Public Function Trova(ByVal id As Integer) As DestinazioneUso
        Return CType(_items.Item(id), DestinazioneUso)
    End Function

    Public Function TrovaIndice(ByVal id As Integer) As DestinazioneUso
        Return CType(_items.GetByIndex(id), DestinazioneUso)
    End Function


    ''' <summary>
    ''' Unlike Trova, the argument here is a 0-based position passed to RemoveAt. With keys 3, 4 and
    ''' 8, Elimina(2) removes the item keyed 8, and a position outside 0 to Totale - 1 throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Public Sub Elimina(ByVal id As Integer)
        _items.RemoveAt(id)
    End Sub

    ''' <summary>
    ''' Emptying the list also resets the key scheme, so the next Aggiungi(cn) starts again at 1.
    ''' </summary>
    Public Sub Svuota()
        _items.Clear()
    End Sub
End Class

''' <summary>
''' The id/description constructor leaves Valore at its default 0, the same value the parameterless
''' constructor sets explicitly.
''' </summary>
Public Class CapacitaTermica
    Private _id As Integer
    Private _descrizione As String
    Private _valore As Single

    Public Sub New()
        _id = 0
        _descrizione = ""
        _valore = 0.0
    End Sub
    Public Sub New(ByVal id As Integer, ByVal desc As String)
        _id = id
        _descrizione = desc
    End Sub

    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal Value As Integer)
            _id = Value
        End Set
    End Property
    Public Property Descrizione() As String
        Get
            Return _descrizione
        End Get
        Set(ByVal Value As String)
            _descrizione = Value
        End Set
    End Property

    Public Property Valore() As Single
        Get
            Return _valore
        End Get
        Set(ByVal Value As Single)
            _valore = Value
        End Set
    End Property

End Class

Public Class CapacitaTermiche
    Private _items As Collections.SortedList

    Public Sub New()
        _items = New Collections.SortedList
    End Sub

    Public ReadOnly Property Totale() As Integer
        Get
            Return _items.Count
        End Get
    End Property

    ''' <summary>
    ''' Takes the caller's id as the key, and a key already present throws ArgumentException from
    ''' SortedList.Add.
    ''' </summary>
    Public Function Aggiungi(ByVal id As Integer, ByVal descrizione As String) As CapacitaTermica

        Dim cn As New CapacitaTermica(id, descrizione)

        _items.Add(id, cn)
        Return cn
    End Function

    Public Sub Aggiungi(ByVal ct As CapacitaTermica)
        ' The key is the highest existing key + 1, or 1 when the list is empty. With
        ' keys 1, 2 and 3 and the first one removed, the new key is 4, which does not exist yet.
        Dim id As Integer = 1
        If _items.Count > 0 Then id = CInt(_items.GetKey(_items.Count - 1)) + 1
        _items.Add(id, ct)
        ' As in DestinazioniUso, the generated key reaches the caller's object through a
        ' late-bound Id assignment.
        _items.Item(id).id = id
    End Sub

    Public Function Trova(ByVal id As Integer) As CapacitaTermica
        Return CType(_items.Item(id), CapacitaTermica)
    End Function

    Public Function TrovaIndice(ByVal id As Integer) As CapacitaTermica
        Return CType(_items.GetByIndex(id), CapacitaTermica)
    End Function


    ''' <summary>
    ''' Position-based like DestinazioniUso.Elimina, so the argument is an index into the ascending
    ''' key order, not an id.
    ''' </summary>
    Public Sub Elimina(ByVal id As Integer)
        _items.RemoveAt(id)
    End Sub

    Public Sub Svuota()
        _items.Clear()
    End Sub
End Class

''' <summary>
''' Record for one heated room. Each constructor builds a separate CapacitaTermica with id 0 for
''' each instance and zeroes the apartment counters. The su fields, Ricambi, NumeroServizi and
''' Ventilazione_meccanica keep their type defaults of 0 or False.
''' </summary>
Public Class Ambiente_riscaldato
    Private _id As Integer
    Private _capacita_termica As CapacitaTermica
    Private _superficie_netta As Single
    Private _superficie_lorda As Single
    Private _volume_netto As Single
    Private _volume_lordo As Single
    Private _numero_servizi As Integer
    Private _ventilazione_meccanica As Boolean
    Private _ricambi As Single
    Private _Ns As Single
    Private _Q1w As Single
    Private _N_Appartamenti_sup200 As Integer
    Private _N_Appartamenti_inf200 As Integer
    Private _n_appartamenti50 As Integer
    Private _n_appartamenti120 As Integer
    Private _n_appartamenti200 As Integer
    Private _n_appartamenti_over200 As Integer
    Private _su50 As Single
    Private _su120 As Single
    Private _su200 As Single
    Private _su_over200 As Single
    Public Sub New()
        _id = 0
        _capacita_termica = New CapacitaTermica(0, "")
        _superficie_netta = 0.0
        _superficie_lorda = 0.0
        _volume_netto = 0.0
        _volume_lordo = 0.0
        _Ns = 0.0
        _Q1w = 0.0
        _N_Appartamenti_sup200 = 0
        _N_Appartamenti_inf200 = 0
        _n_appartamenti50 = 0
        _n_appartamenti120 = 0
        _n_appartamenti200 = 0
        _n_appartamenti_over200 = 0
    End Sub
    Public Sub New(ByVal id As Integer)
        _id = id
        _capacita_termica = New CapacitaTermica(0, "")
        _superficie_netta = 0.0
        _superficie_lorda = 0.0
        _volume_netto = 0.0
        _volume_lordo = 0.0
        _Ns = 0.0
        _Q1w = 0.0
        _N_Appartamenti_sup200 = 0
        _N_Appartamenti_inf200 = 0
        _n_appartamenti50 = 0
        _n_appartamenti120 = 0
        _n_appartamenti200 = 0
        _n_appartamenti_over200 = 0
    End Sub

    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal Value As Integer)
            _id = Value
        End Set
    End Property

    ''' <summary>
    ''' The setter stores the reference it receives, so a CapacitaTermica taken from
    ''' CapacitaTermiche and assigned here is the same object in both places.
    ''' </summary>
    Public Property CapacitaTermica() As CapacitaTermica
        Get
            Return _capacita_termica
        End Get
        Set(ByVal Value As CapacitaTermica)
            _capacita_termica = Value
        End Set
    End Property

    Public Property SuperficieNetta() As Single
        Get
            Return _superficie_netta
        End Get
        Set(ByVal Value As Single)
            _superficie_netta = Value
        End Set
    End Property

    Public Property SuperficieLorda() As Single
        Get
            Return _superficie_lorda
        End Get
        Set(ByVal Value As Single)
            _superficie_lorda = Value
        End Set
    End Property

    Public Property VolumeNetto() As Single
        Get
            Return _volume_netto
        End Get
        Set(ByVal Value As Single)
            _volume_netto = Value
        End Set
    End Property

    Public Property VolumeLordo() As Single
        Get
            Return _volume_lordo
        End Get
        Set(ByVal Value As Single)
            _volume_lordo = Value
        End Set
    End Property

    ''' <summary>
    ''' Exposed as Single but stored as Integer. The setter rounds with CInt, which sends halves to
    ''' the even integer, so 2.5 becomes 2, 3.5 becomes 4 and 2.7 becomes 3, and the getter returns
    ''' that whole number.
    ''' </summary>
    Public Property NumeroServizi() As Single
        Get
            Return _numero_servizi
        End Get
        Set(ByVal Value As Single)
            _numero_servizi = CInt(Value)
        End Set
    End Property

    Public Property Ventilazione_meccanica() As Boolean
        Get
            Return _ventilazione_meccanica
        End Get
        Set(ByVal Value As Boolean)
            _ventilazione_meccanica = Value
        End Set
    End Property
    Public Property Ricambi() As Single
        Get
            Return _ricambi
        End Get
        Set(ByVal Value As Single)
            _ricambi = Value
        End Set
    End Property
    Public Property Ns() As Single
        Get
            Return _Ns
        End Get
        Set(ByVal Value As Single)
            _Ns = Value
        End Set
    End Property
    Public Property Q1w() As Single
        Get
            Return _Q1w
        End Get
        Set(ByVal Value As Single)
            _Q1w = Value
        End Set
    End Property

    Public Property N_Appartamenti_sup200() As Integer
        Get
            Return _N_Appartamenti_sup200
        End Get
        Set(ByVal Value As Integer)
            _N_Appartamenti_sup200 = Value
        End Set
    End Property
    Public Property N_Appartamenti_inf200() As Integer
        Get
            Return _N_Appartamenti_inf200
        End Get
        Set(ByVal Value As Integer)
            _N_Appartamenti_inf200 = Value
        End Set
    End Property


    'Ambiente riscaldato per credito ecobonus

    Public Property n_appartamenti50() As Integer
        Get
            Return _n_appartamenti50
        End Get
        Set(ByVal Value As Integer)
            _n_appartamenti50 = Value
        End Set
    End Property

    Public Property n_appartamenti120() As Integer
        Get
            Return _n_appartamenti120
        End Get
        Set(ByVal Value As Integer)
            _n_appartamenti120 = Value
        End Set
    End Property

    Public Property n_appartamenti200() As Integer
        Get
            Return _n_appartamenti200
        End Get
        Set(ByVal Value As Integer)
            _n_appartamenti200 = Value
        End Set
    End Property

    Public Property n_appartamenti_over200() As Integer
        Get
            Return _n_appartamenti_over200
        End Get
        Set(ByVal Value As Integer)
            _n_appartamenti_over200 = Value
        End Set
    End Property

    Public Property su50() As Single
        Get
            Return _su50
        End Get
        Set(ByVal Value As Single)
            _su50 = Value
        End Set
    End Property

    Public Property su120() As Single
        Get
            Return _su120
        End Get
        Set(ByVal Value As Single)
            _su120 = Value
        End Set
    End Property

    Public Property su200() As Single
        Get
            Return _su200
        End Get
        Set(ByVal Value As Single)
            _su200 = Value
        End Set
    End Property

    Public Property su_over200() As Single
        Get
            Return _su_over200
        End Get
        Set(ByVal Value As Single)
            _su_over200 = Value
        End Set
    End Property


End Class

''' <summary>
''' Holds Ambiente_riscaldato objects keyed by id, with a counter starting at 1 for items added
''' without an id.
''' </summary>
Public Class Ambienti_riscaldati
    Private _items As Collections.SortedList
    Private nextid As Integer
    Public Sub New()
        _items = New Collections.SortedList
        nextid = 1
    End Sub
    Public ReadOnly Property Totale() As Integer
        Get
            Return _items.Count
        End Get
    End Property
    ''' <summary>
    ''' A duplicate id throws ArgumentException from SortedList.Add before nextid changes.
    ''' </summary>
    Public Function Aggiungi(ByVal id As Integer) As Ambiente_riscaldato
        Dim cst As New Ambiente_riscaldato(id)
        _items.Add(id, cst)
        nextid = Math.Max(nextid, id + 1)
        Return cst
    End Function
    Public Sub Aggiungi(ByVal ar As Ambiente_riscaldato)
        Dim id As Integer
        ' An Id of 0 means the item has no id yet, so it gets the next counter value, which is
        ' written back into the item. Any other Id is kept as the key, and the counter moves to
        ' just after it if it is not already past it.
        If ar.Id = 0 Then
            id = nextid
            nextid = nextid + 1
            _items.Add(id, ar)
            ' Writing the key back gives the caller's object the generated id. Without it the item
            ' would keep Id 0, and a later Elimina(ar.Id) would look for key 0 and remove nothing.
            _items.Item(id).id = id
        Else
            _items.Add(ar.Id, ar)
            ' The counter stays past the highest explicit Id. Adding Ids 7 and then 3
            ' leaves nextid at 8.
            nextid = Math.Max(nextid, ar.Id + 1)
        End If
    End Sub
    Public Function Trova(ByVal id As Integer) As Ambiente_riscaldato
        Return CType(_items.Item(id), Ambiente_riscaldato)
    End Function
    Public Function TrovaIndice(ByVal id As Integer) As Ambiente_riscaldato
        Return CType(_items.GetByIndex(id), Ambiente_riscaldato)
    End Function
    ''' <summary>
    ''' Removes by key, unlike the position-based Elimina of DestinazioniUso and CapacitaTermiche. A
    ''' missing key is ignored.
    ''' </summary>
    Public Sub Elimina(ByVal id As Integer)
        _items.Remove(id)
    End Sub
    Public Sub EliminaIndice(ByVal id As Integer)
        _items.RemoveAt(id)
    End Sub
    ''' <summary>
    ''' Clear leaves nextid as it was, so after Svuota the generated keys continue from the old
    ''' counter instead of restarting at 1.
    ''' </summary>
    Public Sub Svuota()
        _items.Clear()
    End Sub
End Class

''' <summary>
''' Value type, so assigning it copies every field. In a default instance zona_climatica is Nothing
''' and the numbers are 0.
''' </summary>
Public Structure DatiComune
    Public id_provincia As Integer
    Public zona_climatica As String
    Public gradi_giorno As Integer
    Public altitudine As Integer
End Structure

''' <summary>
''' Value type holding per-province data. Each monthly group has one field per month from Gen to Dic
''' in calendar order, and a default instance has every number at 0 and zona_climatica Nothing.
''' </summary>
Public Structure DatiProvincia
    Public id_regione As Integer
    Public zona_climatica As String
    Public temp_m_ext As Single
    Public irradianza_m As Integer
    Public giorni_riscaldamento As Integer
    Public altezza_slm As Integer
    Public gradi_giorno As Integer
    Public temp_ext_prog As Integer

    Public latitudine As Single
    Public longitudine As Single
    Public zona_vento As Single
    Public velocita_m_vento As Single

    'Irradianza orizzontale
    Public IrrO_Gen As Single
    Public IrrO_Feb As Single
    Public IrrO_Mar As Single
    Public IrrO_Apr As Single
    Public IrrO_Mag As Single
    Public IrrO_Giu As Single
    Public IrrO_Lug As Single
    Public IrrO_Ago As Single
    Public IrrO_Set As Single
    Public IrrO_Ott As Single
    Public IrrO_Nov As Single
    Public IrrO_Dic As Single

    'Irradianza verticale nord
    Public IrrV_N_Gen As Single
    Public IrrV_N_Feb As Single
    Public IrrV_N_Mar As Single
    Public IrrV_N_Apr As Single
    Public IrrV_N_Mag As Single
    Public IrrV_N_Giu As Single
    Public IrrV_N_Lug As Single
    Public IrrV_N_Ago As Single
    Public IrrV_N_Set As Single
    Public IrrV_N_Ott As Single
    Public IrrV_N_Nov As Single
    Public IrrV_N_Dic As Single

    'Irradianza verticale nordest - nordovest
    Public IrrV_NO_NE_Gen As Single
    Public IrrV_NO_NE_Feb As Single
    Public IrrV_NO_NE_Mar As Single
    Public IrrV_NO_NE_Apr As Single
    Public IrrV_NO_NE_Mag As Single
    Public IrrV_NO_NE_Giu As Single
    Public IrrV_NO_NE_Lug As Single
    Public IrrV_NO_NE_Ago As Single
    Public IrrV_NO_NE_Set As Single
    Public IrrV_NO_NE_Ott As Single
    Public IrrV_NO_NE_Nov As Single
    Public IrrV_NO_NE_Dic As Single

    'Irradianza verticale est - ovest
    Public IrrV_O_E_Gen As Single
    Public IrrV_O_E_Feb As Single
    Public IrrV_O_E_Mar As Single
    Public IrrV_O_E_Apr As Single
    Public IrrV_O_E_Mag As Single
    Public IrrV_O_E_Giu As Single
    Public IrrV_O_E_Lug As Single
    Public IrrV_O_E_Ago As Single
    Public IrrV_O_E_Set As Single
    Public IrrV_O_E_Ott As Single
    Public IrrV_O_E_Nov As Single
    Public IrrV_O_E_Dic As Single

    'Irradianza verticale Sud-ovest e sudest
    Public IrrV_SO_SE_Gen As Single
    Public IrrV_SO_SE_Feb As Single
    Public IrrV_SO_SE_Mar As Single
    Public IrrV_SO_SE_Apr As Single
    Public IrrV_SO_SE_Mag As Single
    Public IrrV_SO_SE_Giu As Single
    Public IrrV_SO_SE_Lug As Single
    Public IrrV_SO_SE_Ago As Single
    Public IrrV_SO_SE_Set As Single
    Public IrrV_SO_SE_Ott As Single
    Public IrrV_SO_SE_Nov As Single
    Public IrrV_SO_SE_Dic As Single

    'Irradianza verticale sud
    Public IrrV_S_Gen As Single
    Public IrrV_S_Feb As Single
    Public IrrV_S_Mar As Single
    Public IrrV_S_Apr As Single
    Public IrrV_S_Mag As Single
    Public IrrV_S_Giu As Single
    Public IrrV_S_Lug As Single
    Public IrrV_S_Ago As Single
    Public IrrV_S_Set As Single
    Public IrrV_S_Ott As Single
    Public IrrV_S_Nov As Single
    Public IrrV_S_Dic As Single

    ''' <summary>
    ''' Twelve monthly values in the same Gen to Dic order as the irradiance groups above.
    ''' </summary>
    Public Z_temp_Gen As Single
    Public Z_temp_Feb As Single
    Public Z_temp_Mar As Single
    Public Z_temp_Apr As Single
    Public Z_temp_Mag As Single
    Public Z_temp_Giu As Single
    Public Z_temp_Lug As Single
    Public Z_temp_Ago As Single
    Public Z_temp_Set As Single
    Public Z_temp_Ott As Single
    Public Z_temp_Nov As Single
    Public Z_temp_Dic As Single

    Public num_riga_comuni As Integer
    Public gradiente_temp As Single

End Structure

''' <summary>
''' One integer per calendar month for a climate zone. A default instance has all months at 0 and
''' zona_climatica Nothing.
''' </summary>
Public Structure DatiRaffrescamentoRiscaldamento
    Public zona_climatica As String
    Public gennaio As Integer
    Public febbraio As Integer
    Public marzo As Integer
    Public aprile As Integer
    Public maggio As Integer
    Public giugno As Integer
    Public luglio As Integer
    Public agosto As Integer
    Public settembre As Integer
    Public ottobre As Integer
    Public novembre As Integer
    Public dicembre As Integer
End Structure

''' <summary>
''' Members equal calendar month numbers, so CInt(Mese.MARZO) is 3 and CType(12, Mese) is DICEMBRE.
''' There is no zero member, so a default Mese value of 0 has no name.
''' </summary>
Public Enum Mese As Integer
    GENNAIO = 1
    FEBBRAIO = 2
    MARZO = 3
    APRILE = 4
    MAGGIO = 5
    GIUGNO = 6
    LUGLIO = 7
    AGOSTO = 8
    SETTEMBRE = 9
    OTTOBRE = 10
    NOVEMBRE = 11
    DICEMBRE = 12
End Enum

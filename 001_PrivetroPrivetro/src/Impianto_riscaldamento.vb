''' <summary>
''' Holds one plant record as a flat set of read/write properties with no logic of their own, plus a
''' collection that keeps such records in a SortedList keyed by integer id. Records enter the
''' collection either through Aggiungi(id), which builds an empty record, or as a ready object. An
''' object whose id is 0 gets the next automatic key, and that key is also written into its id. The
''' counter behind automatic keys only rises, so keys freed by Elimina, EliminaIndice or Svuota are
''' not handed out again automatically. Lookup and removal each work either by key or by zero-based
''' position in ascending key order.
''' </summary>
Public Class Impianto_riscaldamento
	'data class
	Private _id As Long
	''' <summary>
	''' All String fields in this class lack an initializer, so they read as Nothing until set;
	''' numeric fields read 0 and the Boolean reads False.
	''' </summary>
	Private _utilizzo As String
	Private _impianto_riscaldamento As Integer
	''' <summary>
	''' Stored as Single, which keeps about seven significant digits, so a value passed in as Double
	''' may lose its last digits.
	''' </summary>
	Private _altezza As Single
	Private _numero_piani As Integer
	''' <summary>
	''' The scN_M prefixes group fields by section, but the types within a group differ, so check
	''' each declaration before assigning.
	''' </summary>
	Private _sc1_1_tipo_impianto As String
	''' <summary>
	''' Kept as String, so no number or range check happens on assignment.
	''' </summary>
	Private _sc1_1_anno_installazione As String
	''' <summary>
	''' The identifier contains an accented letter, so callers must spell the property the same way,
	''' and the source file's encoding must keep that letter.
	''' </summary>
	Private _sc1_1_età_generatore As String
	Private _sc1_1_tipo_generatore As String
	''' <summary>
	''' Unlike _altezza, this value is held as text, not as Single.
	''' </summary>
	Private _sc1_1_altezza_camino As String
	Private _sc1_1_installazione_generatore As String
	''' <summary>
	''' For every Single field, 0 is both the default and a legal value, so an unset value cannot be
	''' told apart from a real zero.
	''' </summary>
	Private _sc1_1_potenza_termica_nominale_focolare_generatore As Single
	Private _sc1_1_potenza_totale_nominale_bruciatori As Single
	Private _sc1_1_potenza_totale_nominale_pompe As Single
	Private _sc1_1_perdite_attraverso_mantello As Single
	Private _sc1_1_perdite_camino_bruciatore_spento As Single
	Private _sc1_1_perdita_termica_nominale_camino_bruciatore_acceso As Single
	''' <summary>
	''' This Integer is separate from the String _sc1_1_tipo_generatore; setting one leaves the
	''' other untouched.
	''' </summary>
	Private _sc1_3_tipo_generatore As Integer
	Private _sc1_3_coefficiente_prestazione_medio_mensile As Single
	Private _sc1_3_coefficiente_effetto_utile_temp_est_nominale As Single
	Private _sc1_3_temperatura_esterna_nominale As Single
	''' <summary>
	''' These three Integers are independent: no setter clears the others, so any combination can be
	''' stored at once.
	''' </summary>
	Private _sc1_3_aria_acqua As Integer
	Private _sc1_3_terra_acqua As Integer
	Private _sc1_3_acqua_acqua As Integer
	''' <summary>
	''' These two are independent in the same way; each keeps its own value regardless of the other.
	''' </summary>
	Private _sc1_4_a_legna As Integer
	Private _sc1_4_a_pellets As Integer
	Private _sc1_5_rendimento_generazione_medio_mensile As Single
	Private _sc2_1_efficienza_recuperatore_calore As Single
	''' <summary>
	''' Holds one Integer per kind; nothing here sums these values or limits them to 0 and 1.
	''' </summary>
	Private _sc3_1_radiatori_parete_esterna_isolata As Integer
	Private _sc3_1_radiatori_parete_interna As Integer
	Private _sc3_1_ventilconvettori As Integer
	Private _sc3_1_termoconvettori As Integer
	Private _sc3_1_bocchette_sistemi_aria_calda As Integer
	Private _sc3_1_pannelli_isolati_annegati_pavimento As Integer
	Private _sc3_1_pannelli_annegati_pavimento As Integer
	Private _sc3_1_pannelli_annegati_soffitto As Integer
	Private _sc3_1_pannelli_parete As Integer
	Private _sc3_1_potenza_ausiliari As Single
	Private _sc3_1_rendimento_terminali_erogazione As Single
	''' <summary>
	''' Held as text, unlike the Single values beside it in this group.
	''' </summary>
	Private _sc4_1_tipo_distribuzione As String
	Private _sc4_1_potenza_ausiliari As Single
	Private _sc4_1_rendimento_distribuzione As Single
	''' <summary>
	''' Also held as text, although the next field is numeric.
	''' </summary>
	Private _sc5_1_valore_accumulo As String
	Private _sc5_1_potenza_ausiliari As Single
	Private _sc6_1_sistema_regolazione As String
	Private _sc6_1_tipologia As String
	Private _sc6_1_rendimento_sistema_controllo As Single
	''' <summary>
	''' An Integer code whose values are not interpreted anywhere in this class.
	''' </summary>
	Private _combustibile As Integer
	''' <summary>
	''' Another set of independent Integer fields, one per kind, with no exclusivity enforced
	''' between them.
	''' </summary>
	Private _gen_aria_calda_singolo_basamento_non_canalizzato As Integer
	Private _gen_aria_calda_canalizzato As Integer
	Private _gen_aria_calda_singolo_pensile As Integer
	Private _aerotermi_acqua_pensili As Integer
	Private _aerotermi_acqua_parete As Integer
	Private _generatore_aria_calda_singolo_pensile_condensazione As Integer
	Private _strisce_radianti_acqua_vapore As Integer
	Private _strisce_radianti_fuoco_dirett As Integer
	Private _riscaldatore_infrarossi As Integer
	Private _pannelli_annegati_pavimento As Integer
	Private _pannelli_pavimento_isolati As Integer
	Private _recupero_ore As Single
	Private _recupero_potenza As Single
	''' <summary>
	''' These three Integers are stored as given, with no range check.
	''' </summary>
	Private _emissione_funzionamento As Integer
	Private _distribuzione_funzionamento As Integer
	Private _accumulo_funzionamento As Integer
	Private _peso_generatore As Integer
	Private _ubicazione_caldaia As Integer
	Private _tipo_circolazione As Integer
	''' <summary>
	''' These are Single values and default to 0, like the other Single fields.
	''' </summary>
	Private _teta_gnav As Single
	Private _eta_tu As Single
	Private _teta_gntest_C As Single
	''' <summary>
	''' Defaults to False until set.
	''' </summary>
	Private _funzionamento_condensazione As Boolean
	Private _potenza_biomassa As Single

''' <summary>
''' Leaves id at 0, which Impianti_riscaldamento.Aggiungi(ar) treats as a request for the next
''' automatic key.
''' </summary>
Public Sub New()
	_id = 0
End Sub

''' <summary>
''' Takes an Integer while the field is Long, so the value widens without loss.
''' </summary>
Public Sub New(ByVal id As Integer)
	_id = id
End Sub
''' <summary>
''' The id is a Long here, but the collection converts it with CInt, so a non-zero id outside the
''' Integer range throws OverflowException when such a record is added.
''' </summary>
Public Property id() As Long
	Get
		Return Me._id
	End Get
	Set(ByVal Value As Long)
		Me._id = Value
	End Set
End Property
''' <summary>
''' Every property from here to the end of the class is a plain get/set pair, with no validation, no
''' change notification and no link between fields.
''' </summary>
Public Property utilizzo() As String
	Get
		Return Me._utilizzo
	End Get
	Set(ByVal Value As String)
		Me._utilizzo = Value
	End Set
End Property
Public Property impianto_riscaldamento() As Integer
	Get
		Return Me._impianto_riscaldamento
	End Get
	Set(ByVal Value As Integer)
		Me._impianto_riscaldamento = Value
	End Set
End Property
Public Property altezza() As Single
	Get
		Return Me._altezza
	End Get
	Set(ByVal Value As Single)
		Me._altezza = Value
	End Set
End Property
Public Property numero_piani() As Integer
	Get
		Return Me._numero_piani
	End Get
	Set(ByVal Value As Integer)
		Me._numero_piani = Value
	End Set
End Property
Public Property sc1_1_tipo_impianto() As String
	Get
		Return Me._sc1_1_tipo_impianto
	End Get
	Set(ByVal Value As String)
		Me._sc1_1_tipo_impianto = Value
	End Set
End Property
Public Property sc1_1_anno_installazione() As String
	Get
		Return Me._sc1_1_anno_installazione
	End Get
	Set(ByVal Value As String)
		Me._sc1_1_anno_installazione = Value
	End Set
End Property
''' <summary>
''' The property name carries the same accented letter as its field.
''' </summary>
Public Property sc1_1_età_generatore() As String
	Get
		Return Me._sc1_1_età_generatore
	End Get
	Set(ByVal Value As String)
		Me._sc1_1_età_generatore = Value
	End Set
End Property
Public Property sc1_1_tipo_generatore() As String
	Get
		Return Me._sc1_1_tipo_generatore
	End Get
	Set(ByVal Value As String)
		Me._sc1_1_tipo_generatore = Value
	End Set
End Property
Public Property sc1_1_altezza_camino() As String
	Get
		Return Me._sc1_1_altezza_camino
	End Get
	Set(ByVal Value As String)
		Me._sc1_1_altezza_camino = Value
	End Set
End Property
Public Property sc1_1_installazione_generatore() As String
	Get
		Return Me._sc1_1_installazione_generatore
	End Get
	Set(ByVal Value As String)
		Me._sc1_1_installazione_generatore = Value
	End Set
End Property
Public Property sc1_1_potenza_termica_nominale_focolare_generatore() As Single
	Get
		Return Me._sc1_1_potenza_termica_nominale_focolare_generatore
	End Get
	Set(ByVal Value As Single)
		Me._sc1_1_potenza_termica_nominale_focolare_generatore = Value
	End Set
End Property
Public Property sc1_1_potenza_totale_nominale_bruciatori() As Single
	Get
		Return Me._sc1_1_potenza_totale_nominale_bruciatori
	End Get
	Set(ByVal Value As Single)
		Me._sc1_1_potenza_totale_nominale_bruciatori = Value
	End Set
End Property
Public Property sc1_1_potenza_totale_nominale_pompe() As Single
	Get
		Return Me._sc1_1_potenza_totale_nominale_pompe
	End Get
	Set(ByVal Value As Single)
		Me._sc1_1_potenza_totale_nominale_pompe = Value
	End Set
End Property
Public Property sc1_1_perdite_attraverso_mantello() As Single
	Get
		Return Me._sc1_1_perdite_attraverso_mantello
	End Get
	Set(ByVal Value As Single)
		Me._sc1_1_perdite_attraverso_mantello = Value
	End Set
End Property
Public Property sc1_1_perdite_camino_bruciatore_spento() As Single
	Get
		Return Me._sc1_1_perdite_camino_bruciatore_spento
	End Get
	Set(ByVal Value As Single)
		Me._sc1_1_perdite_camino_bruciatore_spento = Value
	End Set
End Property
Public Property sc1_1_perdita_termica_nominale_camino_bruciatore_acceso() As Single
	Get
		Return Me._sc1_1_perdita_termica_nominale_camino_bruciatore_acceso
	End Get
	Set(ByVal Value As Single)
		Me._sc1_1_perdita_termica_nominale_camino_bruciatore_acceso = Value
	End Set
End Property
Public Property sc1_3_tipo_generatore() As Integer
	Get
		Return Me._sc1_3_tipo_generatore
	End Get
	Set(ByVal Value As Integer)
		Me._sc1_3_tipo_generatore = Value
	End Set
End Property
Public Property sc1_3_coefficiente_prestazione_medio_mensile() As Single
	Get
		Return Me._sc1_3_coefficiente_prestazione_medio_mensile
	End Get
	Set(ByVal Value As Single)
		Me._sc1_3_coefficiente_prestazione_medio_mensile = Value
	End Set
End Property
Public Property sc1_3_coefficiente_effetto_utile_temp_est_nominale() As Single
	Get
		Return Me._sc1_3_coefficiente_effetto_utile_temp_est_nominale
	End Get
	Set(ByVal Value As Single)
		Me._sc1_3_coefficiente_effetto_utile_temp_est_nominale = Value
	End Set
End Property
Public Property sc1_3_temperatura_esterna_nominale() As Single
	Get
		Return Me._sc1_3_temperatura_esterna_nominale
	End Get
	Set(ByVal Value As Single)
		Me._sc1_3_temperatura_esterna_nominale = Value
	End Set
End Property
Public Property sc1_3_aria_acqua() As Integer
	Get
		Return Me._sc1_3_aria_acqua
	End Get
	Set(ByVal Value As Integer)
		Me._sc1_3_aria_acqua = Value
	End Set
End Property
Public Property sc1_3_terra_acqua() As Integer
	Get
		Return Me._sc1_3_terra_acqua
	End Get
	Set(ByVal Value As Integer)
		Me._sc1_3_terra_acqua = Value
	End Set
End Property
Public Property sc1_3_acqua_acqua() As Integer
	Get
		Return Me._sc1_3_acqua_acqua
	End Get
	Set(ByVal Value As Integer)
		Me._sc1_3_acqua_acqua = Value
	End Set
End Property
Public Property sc1_4_a_legna() As Integer
	Get
		Return Me._sc1_4_a_legna
	End Get
	Set(ByVal Value As Integer)
		Me._sc1_4_a_legna = Value
	End Set
End Property
Public Property sc1_4_a_pellets() As Integer
	Get
		Return Me._sc1_4_a_pellets
	End Get
	Set(ByVal Value As Integer)
		Me._sc1_4_a_pellets = Value
	End Set
End Property
Public Property sc1_5_rendimento_generazione_medio_mensile() As Single
	Get
		Return Me._sc1_5_rendimento_generazione_medio_mensile
	End Get
	Set(ByVal Value As Single)
		Me._sc1_5_rendimento_generazione_medio_mensile = Value
	End Set
End Property
Public Property sc2_1_efficienza_recuperatore_calore() As Single
	Get
		Return Me._sc2_1_efficienza_recuperatore_calore
	End Get
	Set(ByVal Value As Single)
		Me._sc2_1_efficienza_recuperatore_calore = Value
	End Set
End Property
Public Property sc3_1_radiatori_parete_esterna_isolata() As Integer
	Get
		Return Me._sc3_1_radiatori_parete_esterna_isolata
	End Get
	Set(ByVal Value As Integer)
		Me._sc3_1_radiatori_parete_esterna_isolata = Value
	End Set
End Property
Public Property sc3_1_radiatori_parete_interna() As Integer
	Get
		Return Me._sc3_1_radiatori_parete_interna
	End Get
	Set(ByVal Value As Integer)
		Me._sc3_1_radiatori_parete_interna = Value
	End Set
End Property
Public Property sc3_1_ventilconvettori() As Integer
	Get
		Return Me._sc3_1_ventilconvettori
	End Get
	Set(ByVal Value As Integer)
		Me._sc3_1_ventilconvettori = Value
	End Set
End Property
Public Property sc3_1_termoconvettori() As Integer
	Get
		Return Me._sc3_1_termoconvettori
	End Get
	Set(ByVal Value As Integer)
		Me._sc3_1_termoconvettori = Value
	End Set
End Property
Public Property sc3_1_bocchette_sistemi_aria_calda() As Integer
	Get
		Return Me._sc3_1_bocchette_sistemi_aria_calda
	End Get
	Set(ByVal Value As Integer)
		Me._sc3_1_bocchette_sistemi_aria_calda = Value
	End Set
End Property
Public Property sc3_1_pannelli_isolati_annegati_pavimento() As Integer
	Get
		Return Me._sc3_1_pannelli_isolati_annegati_pavimento
	End Get
	Set(ByVal Value As Integer)
		Me._sc3_1_pannelli_isolati_annegati_pavimento = Value
	End Set
End Property
Public Property sc3_1_pannelli_annegati_pavimento() As Integer
	Get
		Return Me._sc3_1_pannelli_annegati_pavimento
	End Get
	Set(ByVal Value As Integer)
		Me._sc3_1_pannelli_annegati_pavimento = Value
	End Set
End Property
Public Property sc3_1_pannelli_annegati_soffitto() As Integer
	Get
		Return Me._sc3_1_pannelli_annegati_soffitto
	End Get
	Set(ByVal Value As Integer)
		Me._sc3_1_pannelli_annegati_soffitto = Value
	End Set
End Property
Public Property sc3_1_pannelli_parete() As Integer
	Get
		Return Me._sc3_1_pannelli_parete
	End Get
	Set(ByVal Value As Integer)
		Me._sc3_1_pannelli_parete = Value
	End Set
End Property
Public Property sc3_1_potenza_ausiliari() As Single
	Get
		Return Me._sc3_1_potenza_ausiliari
	End Get
	Set(ByVal Value As Single)
		Me._sc3_1_potenza_ausiliari = Value
	End Set
End Property
Public Property sc3_1_rendimento_terminali_erogazione() As Single
	Get
		Return Me._sc3_1_rendimento_terminali_erogazione
	End Get
	Set(ByVal Value As Single)
		Me._sc3_1_rendimento_terminali_erogazione = Value
	End Set
End Property
Public Property sc4_1_tipo_distribuzione() As String
	Get
		Return Me._sc4_1_tipo_distribuzione
	End Get
	Set(ByVal Value As String)
		Me._sc4_1_tipo_distribuzione = Value
	End Set
End Property
Public Property sc4_1_potenza_ausiliari() As Single
	Get
		Return Me._sc4_1_potenza_ausiliari
	End Get
	Set(ByVal Value As Single)
		Me._sc4_1_potenza_ausiliari = Value
	End Set
End Property
Public Property sc4_1_rendimento_distribuzione() As Single
	Get
		Return Me._sc4_1_rendimento_distribuzione
	End Get
	Set(ByVal Value As Single)
		Me._sc4_1_rendimento_distribuzione = Value
	End Set
End Property
Public Property sc5_1_valore_accumulo() As String
	Get
		Return Me._sc5_1_valore_accumulo
	End Get
	Set(ByVal Value As String)
		Me._sc5_1_valore_accumulo = Value
	End Set
End Property
Public Property sc5_1_potenza_ausiliari() As Single
	Get
		Return Me._sc5_1_potenza_ausiliari
	End Get
	Set(ByVal Value As Single)
		Me._sc5_1_potenza_ausiliari = Value
	End Set
End Property
Public Property sc6_1_sistema_regolazione() As String
	Get
		Return Me._sc6_1_sistema_regolazione
	End Get
	Set(ByVal Value As String)
		Me._sc6_1_sistema_regolazione = Value
	End Set
End Property
Public Property sc6_1_tipologia() As String
	Get
		Return Me._sc6_1_tipologia
	End Get
	Set(ByVal Value As String)
		Me._sc6_1_tipologia = Value
	End Set
End Property
Public Property sc6_1_rendimento_sistema_controllo() As Single
	Get
		Return Me._sc6_1_rendimento_sistema_controllo
	End Get
	Set(ByVal Value As Single)
		Me._sc6_1_rendimento_sistema_controllo = Value
	End Set
End Property
Public Property combustibile() As Integer
	Get
		Return Me._combustibile
	End Get
	Set(ByVal Value As Integer)
		Me._combustibile = Value
	End Set
End Property
Public Property gen_aria_calda_singolo_basamento_non_canalizzato() As Integer
	Get
		Return Me._gen_aria_calda_singolo_basamento_non_canalizzato
	End Get
	Set(ByVal Value As Integer)
		Me._gen_aria_calda_singolo_basamento_non_canalizzato = Value
	End Set
End Property
Public Property gen_aria_calda_canalizzato() As Integer
	Get
		Return Me._gen_aria_calda_canalizzato
	End Get
	Set(ByVal Value As Integer)
		Me._gen_aria_calda_canalizzato = Value
	End Set
End Property
Public Property gen_aria_calda_singolo_pensile() As Integer
	Get
		Return Me._gen_aria_calda_singolo_pensile
	End Get
	Set(ByVal Value As Integer)
		Me._gen_aria_calda_singolo_pensile = Value
	End Set
End Property
Public Property aerotermi_acqua_pensili() As Integer
	Get
		Return Me._aerotermi_acqua_pensili
	End Get
	Set(ByVal Value As Integer)
		Me._aerotermi_acqua_pensili = Value
	End Set
End Property
Public Property aerotermi_acqua_parete() As Integer
	Get
		Return Me._aerotermi_acqua_parete
	End Get
	Set(ByVal Value As Integer)
		Me._aerotermi_acqua_parete = Value
	End Set
End Property
Public Property generatore_aria_calda_singolo_pensile_condensazione() As Integer
	Get
		Return Me._generatore_aria_calda_singolo_pensile_condensazione
	End Get
	Set(ByVal Value As Integer)
		Me._generatore_aria_calda_singolo_pensile_condensazione = Value
	End Set
End Property
Public Property strisce_radianti_acqua_vapore() As Integer
	Get
		Return Me._strisce_radianti_acqua_vapore
	End Get
	Set(ByVal Value As Integer)
		Me._strisce_radianti_acqua_vapore = Value
	End Set
End Property
Public Property strisce_radianti_fuoco_dirett() As Integer
	Get
		Return Me._strisce_radianti_fuoco_dirett
	End Get
	Set(ByVal Value As Integer)
		Me._strisce_radianti_fuoco_dirett = Value
	End Set
End Property
Public Property riscaldatore_infrarossi() As Integer
	Get
		Return Me._riscaldatore_infrarossi
	End Get
	Set(ByVal Value As Integer)
		Me._riscaldatore_infrarossi = Value
	End Set
End Property
Public Property pannelli_annegati_pavimento() As Integer
	Get
		Return Me._pannelli_annegati_pavimento
	End Get
	Set(ByVal Value As Integer)
		Me._pannelli_annegati_pavimento = Value
	End Set
End Property
Public Property pannelli_pavimento_isolati() As Integer
	Get
		Return Me._pannelli_pavimento_isolati
	End Get
	Set(ByVal Value As Integer)
		Me._pannelli_pavimento_isolati = Value
	End Set
End Property
Public Property recupero_ore() As Single
	Get
		Return Me._recupero_ore
	End Get
	Set(ByVal Value As Single)
		Me._recupero_ore = Value
	End Set
End Property
Public Property recupero_potenza() As Single
	Get
		Return Me._recupero_potenza
	End Get
	Set(ByVal Value As Single)
		Me._recupero_potenza = Value
	End Set
End Property
Public Property emissione_funzionamento() As Integer
	Get
		Return Me._emissione_funzionamento
	End Get
	Set(ByVal Value As Integer)
		Me._emissione_funzionamento = Value
	End Set
End Property
Public Property distribuzione_funzionamento() As Integer
	Get
		Return Me._distribuzione_funzionamento
	End Get
	Set(ByVal Value As Integer)
		Me._distribuzione_funzionamento = Value
	End Set
End Property
Public Property accumulo_funzionamento() As Integer
	Get
		Return Me._accumulo_funzionamento
	End Get
	Set(ByVal Value As Integer)
		Me._accumulo_funzionamento = Value
	End Set
End Property
Public Property peso_generatore() As Integer
	Get
		Return Me._peso_generatore
	End Get
	Set(ByVal Value As Integer)
		Me._peso_generatore = Value
	End Set
End Property
Public Property ubicazione_caldaia() As Integer
	Get
		Return Me._ubicazione_caldaia
	End Get
	Set(ByVal Value As Integer)
		Me._ubicazione_caldaia = Value
	End Set
End Property
Public Property tipo_circolazione() As Integer
	Get
		Return Me._tipo_circolazione
	End Get
	Set(ByVal Value As Integer)
		Me._tipo_circolazione = Value
	End Set
End Property
Public Property teta_gnav() As Single
	Get
		Return Me._teta_gnav
	End Get
	Set(ByVal Value As Single)
		Me._teta_gnav = Value
	End Set
End Property
Public Property eta_tu() As Single
	Get
		Return Me._eta_tu
	End Get
	Set(ByVal Value As Single)
		Me._eta_tu = Value
	End Set
End Property
Public Property teta_gntest_C() As Single
	Get
		Return Me._teta_gntest_C
	End Get
	Set(ByVal Value As Single)
		Me._teta_gntest_C = Value
	End Set
End Property
Public Property funzionamento_condensazione() As Boolean
	Get
		Return Me._funzionamento_condensazione
	End Get
	Set(ByVal Value As Boolean)
		Me._funzionamento_condensazione = Value
	End Set
End Property
Public Property potenza_biomassa() As Single
	Get
		Return Me._potenza_biomassa
	End Get
	Set(ByVal Value As Single)
		Me._potenza_biomassa = Value
	End Set
End Property

End Class


'***************************
'***************************
Public Class Impianti_riscaldamento
	'aggregate class
	Private _items As SortedList
	''' <summary>
	''' This is the id given to an item added with id 0. It starts at 1, so automatic assignment
	''' never uses 0 as a key. Each add raises it to one past the id just added when that is
	''' larger, so it stays above every id added so far.
	''' </summary>
	Private nextid As Integer

	''' <summary>
	''' Counts the stored records and does not depend on nextid.
	''' </summary>
	Public ReadOnly Property Totale() As Integer
		Get
			Return _items.Count
		End Get
	End Property

	''' <summary>
	''' Builds an empty record with the given id and stores it under that key. SortedList.Add throws
	''' ArgumentException if the key already exists, and nextid is then left unchanged. For example,
	''' adding 5 to an empty list sets nextid to Max(1, 6) = 6.
	''' </summary>
	Public Function Aggiungi(ByVal id As Integer) As Impianto_riscaldamento
		Dim iv As New Impianto_riscaldamento(id)
		_items.Add(id, iv)
		' id + 1 is Integer arithmetic, so for id = Integer.MaxValue this line throws
		' OverflowException after the record has already been stored.
		nextid = Math.Max(nextid, id + 1)
		Return iv
	End Function

	''' <summary>
	''' When ar.id is 0 the key comes from nextid; otherwise ar.id itself is the key. For example,
	''' after Aggiungi(5) nextid is 6, so an object with id 0 is stored under 6 and nextid becomes
	''' 7.
	''' </summary>
	Public Sub Aggiungi(ByVal ar As Impianto_riscaldamento)
		Dim idx As Integer
		If ar.id = 0 Then
			idx = nextid
			nextid += 1
			_items.Add(idx, ar)
			' Writes the key back through the list entry, which is ar itself, so the caller's
			' reference sees the new id.
			_items(idx).id = idx
		Else
			_items.Add(CInt(ar.id), ar)
			' ar.id + 1 is computed as Long before CInt, so for ar.id = Integer.MaxValue the
			' conversion throws OverflowException after the Add above has stored the record.
			nextid = Math.Max(nextid, CInt(ar.id + 1))
		End If
	End Sub

	''' <summary>
	''' Looks up by key; a missing key yields Nothing rather than an exception.
	''' </summary>
	Public Function Trova(ByVal id As Integer) As Impianto_riscaldamento
		Return CType(_items.Item(id), Impianto_riscaldamento)
	End Function

	''' <summary>
	''' The argument is a zero-based position in ascending key order, not an id; a position out of
	''' range throws ArgumentOutOfRangeException.
	''' </summary>
	Public Function TrovaIndice(ByVal id As Integer) As Impianto_riscaldamento
		Return CType(_items.GetByIndex(id), Impianto_riscaldamento)
	End Function

	''' <summary>
	''' Removes by key and does nothing if the key is absent. nextid is not lowered, so the freed
	''' key is not reused automatically.
	''' </summary>
	Public Sub Elimina(ByVal id As Integer)
		_items.Remove(id)
	End Sub

	''' <summary>
	''' Removes by position, using the same numbering as TrovaIndice.
	''' </summary>
	Public Sub EliminaIndice(ByVal id As Integer)
		_items.RemoveAt(id)
	End Sub

	''' <summary>
	''' Empties the list but keeps nextid, so the next automatic key continues from where numbering
	''' stopped.
	''' </summary>
	Public Sub Svuota()
		_items.Clear()
	End Sub

	Public Sub New()
		_items = New SortedList
		nextid = 1
	End Sub
End Class

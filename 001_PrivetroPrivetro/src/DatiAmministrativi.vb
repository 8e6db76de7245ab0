''' <summary>
''' A mutable record of text fields plus one integer Id, with no behaviour beyond storing values.
''' Every property is a plain get/set over its own private field. No setter validates, trims or
''' converts what it receives.
''' </summary>
Public Class DatiAmministrativi

	''' <summary>
	''' Id starts at 0, the same value an unassigned Integer would have, so a fresh instance cannot
	''' be told apart from one explicitly given id 0.
	''' </summary>
	Private _id As Integer = 0
	''' <summary>
	''' Most string fields start as an empty string, so reading them before any assignment yields ""
	''' rather than Nothing.
	''' </summary>
	Private _protocollo_istat As String = ""
	Private _protocollo_progr As String = ""
	''' <summary>
	''' The protocol parts are kept as text, so leading zeros and non-numeric content are stored
	''' unchanged and no number or date check happens here.
	''' </summary>
	Private _protocollo_anno As String = ""
	Private _intestatario As String = ""
	Private _indirizzo As String = ""
	Private _foglio As String = ""
	Private _parcella As String = ""
	Private _subalterno As String = ""
	Private _progettista As String = ""
	Private _direttore_lavori As String = ""
	Private _costruttore As String = ""
	Private _certificatore As String = ""
	Private _num_albo As String = ""
	''' <summary>
	''' These two fields have no initializer, so unlike the others they hold Nothing until set; code
	''' reading them must allow for Nothing on a fresh instance.
	''' </summary>
	Private _oggetto_intervento As String
	Private _tipologia_intervento As String
	Private _note As String = ""
	Private _appunti As String = ""
	Private _appunti2 As String = ""
	Private _appunti3 As String = ""
	Private _anno As String = ""

	''' <summary>
	''' The setter stores any Integer, including 0 and negative values, as given.
	''' </summary>
	Public Property Id() As Integer
		Get
			Return _id
		End Get
		Set(ByVal Value As Integer)
			_id = Value
		End Set
	End Property
	Public Property Protocollo_istat() As String
		Get
			Return _protocollo_istat
		End Get
		Set(ByVal Value As String)
			_protocollo_istat = Value
		End Set
	End Property
	Public Property Protocollo_progr() As String
		Get
			Return _protocollo_progr
		End Get
		Set(ByVal Value As String)
			_protocollo_progr = Value
		End Set
	End Property
	Public Property Protocollo_anno() As String
		Get
			Return _protocollo_anno
		End Get
		Set(ByVal Value As String)
			_protocollo_anno = Value
		End Set
	End Property
	Public Property Intestatario() As String
		Get
			Return _intestatario
		End Get
		Set(ByVal Value As String)
			_intestatario = Value
		End Set
	End Property
	Public Property Indirizzo() As String
		Get
			Return _indirizzo
		End Get
		Set(ByVal Value As String)
			_indirizzo = Value
		End Set
	End Property
	Public Property Foglio() As String
		Get
			Return _foglio
		End Get
		Set(ByVal Value As String)
			_foglio = Value
		End Set
	End Property
	Public Property Parcella() As String
		Get
			Return _parcella
		End Get
		Set(ByVal Value As String)
			_parcella = Value
		End Set
	End Property
	Public Property Subalterno() As String
		Get
			Return _subalterno
		End Get
		Set(ByVal Value As String)
			_subalterno = Value
		End Set
	End Property
	Public Property Progettista() As String
		Get
			Return _progettista
		End Get
		Set(ByVal Value As String)
			_progettista = Value
		End Set
	End Property
	Public Property Direttore_lavori() As String
		Get
			Return _direttore_lavori
		End Get
		Set(ByVal Value As String)
			_direttore_lavori = Value
		End Set
	End Property
	Public Property Costruttore() As String
		Get
			Return _costruttore
		End Get
		Set(ByVal Value As String)
			_costruttore = Value
		End Set
	End Property
	Public Property Certificatore() As String
		Get
			Return _certificatore
		End Get
		Set(ByVal Value As String)
			_certificatore = Value
		End Set
	End Property
	Public Property Num_albo() As String
		Get
			Return _num_albo
		End Get
		Set(ByVal Value As String)
			_num_albo = Value
		End Set
	End Property
	''' <summary>
	''' Returns Nothing if the property was never assigned, unlike most other text properties of
	''' this class.
	''' </summary>
	Public Property Oggetto_intervento() As String
		Get
			Return _oggetto_intervento
		End Get
		Set(ByVal Value As String)
			_oggetto_intervento = Value
		End Set
	End Property
	Public Property Tipologia_intervento() As String
		Get
			Return _tipologia_intervento
		End Get
		Set(ByVal Value As String)
			_tipologia_intervento = Value
		End Set
	End Property
	Public Property Note() As String
		Get
			Return _note
		End Get
		Set(ByVal Value As String)
			_note = Value
		End Set
	End Property
	''' <summary>
	''' Appunti, Appunti2 and Appunti3 are three independent values; nothing here copies or joins
	''' them.
	''' </summary>
	Public Property Appunti() As String
		Get
			Return _appunti
		End Get
		Set(ByVal Value As String)
			_appunti = Value
		End Set
	End Property
	Public Property Appunti2() As String
		Get
			Return _appunti2
		End Get
		Set(ByVal Value As String)
			_appunti2 = Value
		End Set
	End Property
	Public Property Appunti3() As String
		Get
			Return _appunti3
		End Get
		Set(ByVal Value As String)
			_appunti3 = Value
		End Set
	End Property
	''' <summary>
	''' Anno is a separate value from Protocollo_anno; setting one leaves the other unchanged.
	''' </summary>
	Public Property Anno() As String
		Get
			Return _anno
		End Get
		Set(ByVal Value As String)
			_anno = Value
		End Set
	End Property
End Class

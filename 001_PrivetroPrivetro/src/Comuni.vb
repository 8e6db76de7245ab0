' ----------------------------
'       Classe Comuni
'
' Questa classe contiene un elenco di comuni, cioè di
' oggetti comune. 
' ----------------------------

Public Class Comuni
    ' Sortedlist interna per raccogliere Comuni
    Private _items As Collections.SortedList

    ' -----------------------------------
    '         Proprietà Classe Comuni
    ' -----------------------------------

    ' --- Totale degli elementi nella collezione Comuni
    ReadOnly Property Totale() As Integer
        Get
            Return _items.Count
        End Get
    End Property

    ' ---- Funzioni per la manipolazione degli oggetti Comune 

    ' -- rotuine di aggiunta dati --
    ' Questa routine aggiunge un nuovo comune nell'elenco, 
    ' nella sortedlist. In input lo costruisce utilizzando
    ' in input campi che lo caratterizzano
    Function Aggiungi(ByVal id As Integer, ByVal nome As String) As Comune
        Dim cm As New Comune(id, nome)
        ' Add throws ArgumentException when the id is already present. ElencoDati instead
        ' replaces the existing entry.
        _items.Add(id, cm)
        Return cm
    End Function

    ' Questa routine aggiunge un nuovo comune nell'elenco di comuni.
    ' La chiave è sarà dato da un numerator esterno.
    ' In input per la definizione del comune, viene passato un
    ' oggetto Comune. 
    Sub Aggiungi(ByVal cm As Comune)
        Dim chiave As Integer

        ' With three entries the new key is 4. After a removal, the first free key above
        ' Count+1 is taken instead.
        chiave = _items.Count + 1
        Do While _items.ContainsKey(chiave)
            chiave += 1
        Loop
        ' Comune's id is read-only, so the stored copy is made with the key just used in place
        ' of any id the caller put in cm.
        _items.Add(chiave, New Comune(chiave, cm.Nome))
    End Sub

    ' -- rotuine di ricerca dati
    ' Questa routine restituisce le informazioni di un comune attraverso il
    ' suo codice (cioè la sua chiave primaria).
    Function Trova(ByVal id As Integer) As Comune
        ' Returns Nothing when no comune has that key.
        Return _items(id)
    End Function

    ' Questa routine restituisce le informazioni di un comune attraverso il
    ' suo indice numerico nella collezione.
    Function TrovaIndice(ByVal id As Integer) As Comune
        ' Here id is a zero-based position in key order, not the key. A position out of range
        ' throws ArgumentOutOfRangeException.
        Return _items.GetByIndex(id)
    End Function

    ' -- rotuine di eliminazione dati
    ' Questa routine punta alla funzione di eliminazione delle proprietà
    ' della sortedlist sottostante
    Sub Elimina(ByVal id As Integer)
        ' Removes by zero-based position, not by key, and the entries after it shift down by
        ' one position.
        _items.RemoveAt(id)
    End Sub

    ' -- rotuine di ininizializzazione della classe 
    Sub Svuota()
        _items.Clear()
    End Sub

    Sub New()
        _items = New Collections.SortedList
    End Sub

End Class

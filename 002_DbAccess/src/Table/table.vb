' Holds a table's column and index metadata and turns it into a MySQL CREATE TABLE statement.
' Assigning Field._type derives the size and the string, enum, text and date flags. Those flags
' decide how GetSql quotes defaults and how TableStructure.Add casts columns in its select list.
' TableStructure stores fields by name and by id. GetSql walks field ids 0 to n-1 and keys 1 to n,
' so keys of one index must be added one after another, in column order. Save writes only the
' field hashtable, using BinaryFormatter.
Imports System.Data
Imports System.IO
Namespace Table
<Serializable()> Public Class Field
	Private id As Integer
	Private [field] As String = ""
	Private type As String = ""
	Private [null] As String
	Private key As String
	Private def As String
	Private extra As String
	Private isenum As Boolean = False
	Private isstring As Boolean = False
	Private istext As Boolean
	Private isdate As Boolean
    Private size As Integer = 0
	Sub New(ByVal idfield As Integer)
		id = idfield
	End Sub
	Property _id() As Object
		Get
			Return id
		End Get
		Set(ByVal Value As Object)
			id = Value
		End Set

	End Property
	Property _field() As Object
		Get
			Return [field]
		End Get
		Set(ByVal Value As Object)
			[field] = Value
		End Set

	End Property
	Property _type() As Object
		Get
			Return type
		End Get
		Set(ByVal Value As Object)
			' If plain assignment fails, the value is read as a byte array and decoded as ASCII.
			Try
				type = Value
			Catch ex As Exception
				type = System.Text.Encoding.ASCII.GetString(Value)
			End Try
			' The size is the number between the parentheses. InStr is 1-based, so Substring(pos)
			' starts just after "(", and the length drops the final ")". For "varchar(20)", pos is
			' 8 and Substring(8, 11 - 8 - 1) gives "20". Text that is not numeric, as in
			' "decimal(10,2)", leaves size unchanged.
			Dim pos As Int16 = InStr(type, "(")
			If pos > 0 Then
                If IsNumeric(type.Substring(pos, type.Length - pos - 1)) Then
                    size = CInt(type.Substring(pos, type.Length - pos - 1))
                End If
			End If
			' The tests run in order and the first match wins. "varchar" hits "char", and
			' "datetime" and "timestamp" hit "time" before "date", so all of these count as
			' strings.
			If InStr(type, "char") > 0 Then
				isstring = True
				isenum = False
				istext = False
				isdate = False
			ElseIf InStr(type, "enum") > 0 Then
				isenum = True
				isstring = True
				istext = False
				isdate = False
			ElseIf InStr(type, "time") > 0 Then
				isstring = True
				isenum = False
				istext = False
				isdate = True
			ElseIf InStr(type, "text") > 0 Then
				isstring = False
				isenum = False
				istext = True
				isdate = False
			ElseIf InStr(type, "date") > 0 Then
				isstring = True
				isenum = False
				istext = False
				isdate = True
			Else
				isstring = False
				isenum = False
				istext = False
				isdate = False
			End If

		End Set

	End Property
	Property _null() As Object
		Get
			Return [null]
		End Get
		Set(ByVal Value As Object)
			[null] = Value
		End Set

	End Property
	Property _key() As Object
		Get
			Return key
		End Get
		Set(ByVal Value As Object)
			key = Value
		End Set

	End Property
	Property _def() As Object
		Get
			Return def
		End Get
		Set(ByVal Value As Object)
			If Value Is System.DBNull.Value Then
				def = ""
			Else
				def = Value
			End If
		End Set

	End Property
	Property _extra() As Object
		Get
			Return extra
		End Get
		Set(ByVal Value As Object)
			extra = Value
		End Set

	End Property
	Property _isenum() As Object
		Get
			Return isenum
		End Get
		Set(ByVal Value As Object)
			isenum = Value
		End Set

	End Property
	Property _isstring() As Object
		Get
			Return isstring
		End Get
		Set(ByVal Value As Object)
			isstring = Value
		End Set

	End Property
	Property _istext() As Object
		Get
			Return istext
		End Get
		Set(ByVal Value As Object)
			istext = Value
		End Set

	End Property
	Property _isdate() As Object
		Get
			Return isdate
		End Get
		Set(ByVal Value As Object)
			isdate = Value
		End Set

	End Property
	Property _size() As Integer
		Get
			Return size
		End Get
		Set(ByVal Value As Integer)
			size = Value
		End Set

	End Property
	''' <summary>
	''' An empty null marker adds NOT NULL. Defaults are quoted only for string-like types. With
	''' field "name", type "varchar(20)", an empty null and default "x", the result is "name
	''' varchar(20) NOT NULL DEFAULT 'x'". The typeDb argument is not read.
	''' </summary>
	Function GetSql(ByVal typeDb As DbAccess.Connection.TypeDb)
		Dim s = [field] & " " & type & " "
		If [null] = "" Then s = s & "NOT NULL"
		If extra <> "" Then s = s & " " & extra
		If def <> "" Then
			If isstring Then
				s = s & " DEFAULT '" & def & "'"
			Else
				s = s & " DEFAULT " & def
			End If
		End If
		Return s
	End Function

End Class
<Serializable()> Public Class Key
	Private id As Integer
	Private non_unique As String
	Private name As String
	Private seq_in_index As Integer
	Private column As String
	Private collation As String
	Private cardinality As Integer
	Property _id() As Object
		Get
			Return id
		End Get
		Set(ByVal Value As Object)
			id = Value
		End Set

	End Property
	Property _non_unique() As Object
		Get
			Return non_unique
		End Get
		Set(ByVal Value As Object)
			non_unique = Value
		End Set

	End Property
	Property _name() As Object
		Get
			Return name
		End Get
		Set(ByVal Value As Object)
			name = Value
		End Set

	End Property
	Property _seq_in_index() As Object
		Get
			Return seq_in_index
		End Get
		Set(ByVal Value As Object)
			seq_in_index = Value
		End Set

	End Property
	Property _column() As Object
		Get
			Return column
		End Get
		Set(ByVal Value As Object)
			column = Value
		End Set

	End Property
	Property _collation() As Object
		Get
			Return collation
		End Get
		Set(ByVal Value As Object)
			collation = Value
		End Set

	End Property
	Property _cardinality() As Object
		Get
			Return cardinality
		End Get
		Set(ByVal Value As Object)
			' A DBNull cardinality is stored as -1.
			If Value Is System.DBNull.Value Then
				cardinality = -1
			Else
				cardinality = Value
			End If
		End Set

	End Property
End Class
Public Class Keys
	Private items As New SortedList
	Private size As Integer = 0
	ReadOnly Property _items() As Object
		Get
			Return items.Values
		End Get
	End Property
	Function GetSize() As Integer
		Return size
	End Function
	''' <summary>
	''' Entries are numbered one past the highest id, so without deletes the ids run 1..n in
	''' insertion order, which is how TableStructure.GetSql walks them.
	''' </summary>
	Sub Add(ByVal k As Key)
		Dim nextId As Integer = 1
		' A SortedList keeps its keys sorted, so the last key is the highest id in use.
		If items.Count > 0 Then nextId = CInt(items.GetKey(items.Count - 1)) + 1
		items.Add(nextId, k)
		size = items.Count

	End Sub
	''' <summary>
	''' Remaining ids are not renumbered, so a delete leaves a gap.
	''' </summary>
	Sub Delete(ByVal id As Integer)
		items.Remove(id)
		size = items.Count
	End Sub
	Function GetItem(ByVal id As Integer) As Key
		Return items(id)
	End Function
End Class
Public Class TableStructure
	'to use as an object after collecting data regarding a special table
	Private items As New Hashtable
	Private items_ordered As New SortedList
	Private keys As New Keys
	Private name As String
	Private fieldstring As String
	Private size As Integer
	ReadOnly Property _items() As Object
		Get
			Return items.Values
		End Get
	End Property
	ReadOnly Property _items_ordered() As Object
		Get
			Return items_ordered.Values
		End Get
	End Property
	ReadOnly Property _fieldstring() As Object
		Get
			Return fieldstring
		End Get
	End Property
	ReadOnly Property _keys() As Object
		Get
			Return keys
		End Get
	End Property
	Sub New(ByVal tablename As String)
		name = tablename
		size = 0
		fieldstring = ""
	End Sub
	Function GetSize() As Integer
		Return size
	End Function
	''' <summary>
	''' Hashtable.Add throws on a duplicate field name, while a duplicate _id silently replaces the
	''' earlier entry in items_ordered. With cast True, date and time columns are selected as text.
	''' Adding id then created_at gives "id,cast(created_at as char)".
	''' </summary>
	Sub Add(ByVal fld As Field, Optional ByVal cast As Boolean = False)
		items.Add(fld._field, fld)
		items_ordered(fld._id) = fld
		If fieldstring = "" Then
			If cast And fld._isdate Then
				fieldstring = fieldstring & "cast(" & fld._field & " as char)"
			Else
				fieldstring = fieldstring & fld._field
			End If
		Else
			If cast And fld._isdate Then
				fieldstring = fieldstring & ",cast(" & fld._field & " as char)"
			Else
				fieldstring = fieldstring & "," & fld._field
			End If
		End If
		size = items.Count
	End Sub
	Sub Delete(ByVal fld As String)
		Dim fld_tmp As Field = items(fld)
		items.Remove(fld)
		items_ordered.Remove(fld_tmp._id)
		size = items.Count
	End Sub
	Function GetItem(ByVal fld As String) As Field
		Return items(fld)
	End Function
	Function GetItem(ByVal i As Integer) As Field
		Return items_ordered(i)
	End Function
	''' <summary>
	''' Fields are read by integer key from 0 upward, so field ids must run 0 to n-1 without gaps.
	''' For any type other than MYSQL, s is never assigned and Nothing is returned.
	''' </summary>
	Function GetSql(ByVal typeDb As DbAccess.Connection.TypeDb) As String
		Dim s As String
		If typeDb = DbAccess.Connection.TypeDb.MYSQL Then
            s = "create table " & name & "(" & vbCrLf
			For i = 0 To items_ordered.Count - 1
				Dim f As Field = items_ordered(i)
				s = s & f.GetSql(DbAccess.Connection.TypeDb.MYSQL)
				s = s & "," & vbCrLf
			Next
			Dim prev_index As String = ""
			Dim sindex As String = ""
			For i = 1 To keys.GetSize
				Dim k As Key = keys.GetItem(i)
				' Consecutive keys with the same name join into one column list. PRIMARY/id,
				' idx/a, idx/b gives "primary key(id)" and "index idx(a,b)".
				If prev_index = k._name Then
					sindex = sindex & "," & k._column
				Else
					If sindex <> "" Then
						s = s & sindex & ")," & vbCrLf
						sindex = ""
					End If
					If k._name = "PRIMARY" Then
						sindex = "primary key(" & k._column
					ElseIf k._non_unique Then
						sindex = "index " & k._name & "(" & k._column
					Else
						sindex = "unique key " & k._name & "(" & k._column
					End If
				End If
				prev_index = k._name
			Next
			If sindex <> "" Then
				s = s & sindex & ")," & vbCrLf
				sindex = ""
			End If
			' Drops the trailing comma and CRLF left by the last column or key line.
			s = Mid(s, 1, Len(s) - 3)
			s = s & vbCrLf & ") type=InnoDb;"
		Else

		End If
		Return s

	End Function
    ''' <summary>
    ''' Creates any missing directory, overwrites the file, and serializes only the field hashtable.
    ''' Keys, the table name and the select list are not written.
    ''' </summary>
    Sub Save(ByVal filename As String)
        Dim dir As String = System.IO.Path.GetDirectoryName(filename)
        Dim myFile As String = System.IO.Path.GetFileName(filename)
        If dir <> "" AndAlso Not Directory.Exists(dir) Then
            Directory.CreateDirectory(dir)
        End If
        Dim outFile As Stream = File.Create(filename)
        Dim serialize As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        serialize.Serialize(outFile, items)
        outFile.Close()

    End Sub
End Class
End Namespace

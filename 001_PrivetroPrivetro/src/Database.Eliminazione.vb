' Removes building records by id, each public function returning the Boolean that
' ExecuteQueryNoData gives for its delete statements. EliminaEdificio removes a building. For one
' database name it also removes the rows in twelve dependent tables that point to it through
' id_edificio, all inside a single transaction. The three single-table functions delete one row by
' its own id and touch no other table.
Imports ADODB
Imports DbAccess

Partial Public Class Database

    ''' <summary>
    ''' Handlers of this type receive the error text as a single string.
    ''' </summary>
    Public Delegate Sub OnErrorEventHandler(ByVal msg As String)

    ''' <summary>
    ''' Deletes the building with the given id and returns True only when every delete that runs
    ''' reports success. With id 42 the first statement is "delete from edifici where id=42", and
    ''' each dependent table is then filtered by id_edificio=42.
    ''' </summary>
    Public Function EliminaEdificio(ByVal id As Integer) As Boolean
        ' The cascade and the transaction apply only when the connection's database is exactly
        ' "privetro.mdb". Any other name takes the single delete at the end.
        If _dbconn._database = "privetro.mdb" Then
            ' Opens the transaction so that a failure at any later step can be undone by rollback.
            ' The result of this call is not checked.
            ExecuteQueryNoData("start transaction")
            ' The building row goes first, then the dependent tables in a fixed order. Each If
            ' runs the next delete only after the previous one reports success, so the first
            ' failure skips all the remaining tables.
            If ExecuteQueryNoData("delete from edifici where id=" & id.ToString) Then
                If ExecuteQueryNoData("delete from ambienti_riscaldati where id_edificio=" & id.ToString) Then
                    If ExecuteQueryNoData("delete from involucro_opaco where id_edificio=" & id.ToString) Then
                        If ExecuteQueryNoData("delete from involucro_trasparente where id_edificio=" & id.ToString) Then
                            If ExecuteQueryNoData("delete from dati_serra_solare where id_edificio=" & id.ToString) Then
                                If ExecuteQueryNoData("delete from impianti_acs where id_edificio=" & id.ToString) Then
                                    If ExecuteQueryNoData("delete from impianti_riscaldamento where id_edificio=" & id.ToString) Then
                                        If ExecuteQueryNoData("delete from dati_amministrativi where id_edificio=" & id.ToString) Then
                                            If ExecuteQueryNoData("delete from ristrutturazioni where id_edificio=" & id.ToString) Then
                                                If ExecuteQueryNoData("delete from Relazione_tecnica where id_edificio=" & id.ToString) Then
                                                    If ExecuteQueryNoData("delete from Verifica_trasmittanza where id_edificio=" & id.ToString) Then
                                                        If ExecuteQueryNoData("delete from Verifica_igrometrica where id_edificio=" & id.ToString) Then
                                                            If ExecuteQueryNoData("delete from Allegatoe where id_edificio=" & id.ToString) Then
                                                                ' Reached only after all thirteen deletes succeed.
                                                                ' True is returned without checking the result of
                                                                ' the commit.
                                                                ExecuteQueryNoData("commit")
                                                                Return True
                                                            Else
                                                                ' Every Else branch has the same shape: roll back
                                                                ' the deletes made so far in the transaction, then
                                                                ' report False.
                                                                ExecuteQueryNoData("rollback")
                                                                Return False
                                                            End If
                                                        Else
                                                            ExecuteQueryNoData("rollback")
                                                            Return False
                                                        End If
                                                    Else
                                                        ExecuteQueryNoData("rollback")
                                                        Return False
                                                    End If
                                                Else
                                                    ExecuteQueryNoData("rollback")
                                                    Return False
                                                End If
                                            Else
                                                ExecuteQueryNoData("rollback")
                                                Return False
                                            End If
                                        Else
                                            ExecuteQueryNoData("rollback")
                                            Return False
                                        End If
                                    Else
                                        ExecuteQueryNoData("rollback")
                                        Return False
                                    End If
                                Else
                                    ExecuteQueryNoData("rollback")
                                    Return False
                                End If
                            Else
                                ExecuteQueryNoData("rollback")
                                Return False
                            End If
                        Else
                            ExecuteQueryNoData("rollback")
                            Return False
                        End If
                    Else
                        ExecuteQueryNoData("rollback")
                        Return False
                    End If
                Else
                    ExecuteQueryNoData("rollback")
                    Return False
                End If
            Else
                ExecuteQueryNoData("rollback")
                Return False
            End If
        Else
            ' With any other database name only the building row is deleted. There is no
            ' transaction and no cleanup of the dependent tables that hold its id_edificio.
            Return ExecuteQueryNoData("delete from edifici where id=" & id.ToString)
        End If
    End Function

    ''' <summary>
    ''' Matches on the row's own id column, unlike the cascade in EliminaEdificio, which matches
    ''' dependent rows by id_edificio.
    ''' </summary>
    Public Function EliminaAmbienteRiscaldato(ByVal id As Integer) As Boolean
        Return ExecuteQueryNoData("delete from ambienti_riscaldati where id=" & id.ToString)
    End Function
    ''' <summary>
    ''' Deletes a single opaque-envelope row by its own id. The building and its other records stay
    ''' in place.
    ''' </summary>
    Public Function EliminaInvolucroOpaco(ByVal id As Integer) As Boolean
        Return ExecuteQueryNoData("delete from involucro_opaco where id=" & id.ToString)
    End Function
    ''' <summary>
    ''' Deletes a single transparent-envelope row by its own id. The same single-statement pattern
    ''' is used, with no transaction.
    ''' </summary>
    Public Function EliminaInvolucroTrasparente(ByVal id As Integer) As Boolean
        Return ExecuteQueryNoData("delete from involucro_trasparente where id=" & id.ToString)
    End Function
End Class

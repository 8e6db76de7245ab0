Imports EN_13790_v_01

' The tests share the program's modules (Module1, Module2) as the program does: one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program as Module1.main does, in a fresh folder whose privetro.mdb is made from the
''' shipped privetro.sql, and answers its message boxes and dialogs the way a user would.
''' </summary>
Public Module Programma

    Public Messaggi As New List(Of String)
    Private risposte As New Queue(Of Action(Of Form))
    Private WithEvents orologio As New Timer With {.Interval = 40}

    Public Function Avvia() As Form1
        NuovaCartella()
        mainform = New Form1
        mainform.Show()
        Application.DoEvents()
        Return mainform
    End Function

    Private Sub NuovaCartella()
        Dim cartella As String = IO.Path.Combine(IO.Path.GetTempPath(), "en13790_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(cartella)
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "privetro.sql"), IO.Path.Combine(cartella, "privetro.sql"))
        Environment.CurrentDirectory = cartella
        Messaggi.Clear()
        Dialoghi.Clear()
        Nascosti.Clear()
        If mainform IsNot Nothing Then mainform.Dispose()
    End Sub

    ''' <summary>The dialogs the harness answered, and those it found hidden while still modal (and ended).</summary>
    Public Dialoghi As New List(Of Form), Nascosti As New List(Of String)

    ''' <summary>
    ''' Starts the program with Module1.main itself (Form1 modal) and runs azione in it as the user would.
    ''' Then Form1 must be usable, with no other window left open, and every dialog the harness answered
    ''' disposed; Form1 is closed.
    ''' </summary>
    Public Sub ComeMain(ByVal azione As Action(Of Form1))
        NuovaCartella()
        Dim errore As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Dim abilitata, fatto As Boolean, aperte As New List(Of String)
        Dim avvio As New Timer With {.Interval = 40}
        AddHandler avvio.Tick, Sub()
                                   If fatto Then
                                       For Each m As Form In Application.OpenForms
                                           If m.GetType().Name = "MessageBoxForm" Then
                                               m.DialogResult = DialogResult.No
                                               Exit For
                                           End If
                                       Next
                                       Return
                                   End If
                                   fatto = True
                                   Try
                                       azione(mainform)
                                   Catch ex As Exception
                                       errore = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                                   End Try
                                   Application.DoEvents()
                                   aperte.AddRange(From x As Form In Application.OpenForms Where x IsNot mainform AndAlso x.Visible Select x.Name)
                                   abilitata = mainform.Enabled
                                   ' Mono ends Form1's modal loop on its closing flag; the exit question that follows is
                                   ' answered No on a later tick, since its Yes ends the process.
                                   GetType(Form).GetField("closing", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(mainform, True)
                               End Sub
        avvio.Start()
        Module1.main()
        avvio.Dispose()
        If errore IsNot Nothing Then errore.Throw()
        Assert.True(abilitata, "Form1 is left disabled")
        Assert.Empty(aperte)
        Assert.Empty(Nascosti)
        Assert.Empty(Dialoghi.Where(Function(d) Not d.IsDisposed).Select(Function(d) d.Name))
    End Sub

    ''' <summary>Runs azione; each dialog it opens gets the next answer, a plain OK when none is left.</summary>
    Public Sub Rispondi(ByVal azione As Action, ByVal ParamArray clic() As DialogResult)
        For Each c As DialogResult In clic
            Dim r As DialogResult = c
            risposte.Enqueue(Sub(f) f.DialogResult = r)
        Next
        Esegui(azione)
    End Sub

    ''' <summary>Runs azione; the dialogs it opens are handled in order by gestori.</summary>
    Public Sub Gestisci(ByVal azione As Action, ByVal ParamArray gestori() As Action(Of Form))
        For Each g As Action(Of Form) In gestori
            risposte.Enqueue(g)
        Next
        Esegui(azione)
    End Sub

    Private Sub Esegui(ByVal azione As Action)
        orologio.Start()
        Try
            azione()
            Application.DoEvents()
        Finally
            orologio.Stop()
            risposte.Clear()
        End Try
    End Sub

    Private Sub orologio_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles orologio.Tick
        For Each f As Form In Application.OpenForms
            If f Is mainform Then Continue For
            If f.Modal AndAlso Not f.Visible Then
                Nascosti.Add(f.Name)
                f.DialogResult = DialogResult.Cancel
                Exit For
            End If
            If f.Modal AndAlso f.Visible Then
                If f.GetType().Name = "MessageBoxForm" Then
                    Annota(f)
                ElseIf Not Dialoghi.Contains(f) Then
                    Dialoghi.Add(f)
                End If
                If risposte.Count > 0 Then
                    risposte.Dequeue()(f)
                Else
                    f.DialogResult = DialogResult.OK
                End If
                Exit For
            End If
        Next
    End Sub

    ''' <summary>Keeps the text of a message box (Mono's MessageBoxForm) in Messaggi.</summary>
    Public Sub Annota(ByVal m As Form)
        Messaggi.Add(CStr(m.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(m)))
    End Sub

    ''' <summary>Types the file's name into a file dialog and clicks its Open/Save button, as the user does
    ''' (Mono's file dialog takes a closing without that button as Cancel).</summary>
    Public Sub ScegliFile(ByVal d As Form, ByVal file As String)
        Dim tutti As New List(Of Control)
        Dim visita As Action(Of Control) = Sub(c)
                                               tutti.Add(c)
                                               For Each x As Control In c.Controls
                                                   visita(x)
                                               Next
                                           End Sub
        visita(d)
        tutti.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
        tutti.OfType(Of Button)().First(Function(c) c.Text.Replace("&", "") = "Save" Or c.Text.Replace("&", "") = "Open").PerformClick()
    End Sub

End Module

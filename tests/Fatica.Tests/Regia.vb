' Drives the program's modal windows as a user would: a timer, ticking inside whatever modal loop
' is running, hands the next step its window as soon as a window of that type is open. Every
' window still open at the end is disposed, so each test starts from new default instances.
Friend Class Regia
    Private ReadOnly Passi As New List(Of KeyValuePair(Of Type, Action(Of Form)))
    Private Errore As Exception

    Function Su(Of T As Form)(ByVal Azione As Action(Of T)) As Regia
        Passi.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) Azione(CType(f, T))))
        Return Me
    End Function

    Sub Esegue(ByVal Apri As Action)
        Dim Tempo = Stopwatch.StartNew
        Dim Orologio As New Timer With {.Interval = 100}
        AddHandler Orologio.Tick,
            Sub()
                If Passi.Count = 0 Then Return
                If Errore Is Nothing AndAlso Tempo.Elapsed.TotalSeconds < 30 Then
                    Dim Finestra = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso f.GetType Is Passi(0).Key)
                    If Finestra Is Nothing Then Return
                    Dim Passo = Passi(0)
                    Passi.RemoveAt(0)
                    Try
                        Passo.Value.Invoke(Finestra)
                        Return
                    Catch ex As Exception
                        Errore = ex
                    End Try
                End If
                For Each Aperta In Application.OpenForms.Cast(Of Form)().Reverse.ToList
                    Aperta.Close()
                Next
            End Sub
        Orologio.Start()
        Try
            Apri()
        Finally
            Orologio.Dispose()
            For Each Aperta In Application.OpenForms.Cast(Of Form)().ToList
                Aperta.Dispose()
            Next
        End Try
        If Errore IsNot Nothing Then Throw New Exception(Errore.Message, Errore)
        Assert.True(Passi.Count = 0, "Non si è aperta la finestra " & If(Passi.Count = 0, "", Passi(0).Key.Name))
    End Sub
End Class

Imports System.Reflection

' Drives the program's modal windows as a user would: a timer, ticking inside whatever modal loop
' is running, hands the next step its window as soon as a window of that type is open. Every
' window, open or hidden, is disposed at the end, so each test starts from new default instances.
Friend Class Regia
    Private ReadOnly Passi As New List(Of KeyValuePair(Of Type, Action(Of Form)))
    Private Errore As Exception

    ' The main window opens the archive by itself: the first step of each job chooses C 45 there
    ' (Rm 700, Re 490, fatigue limit 350), with DatiLavoro as a new start leaves it.
    Shared Function DallaFinestraPrincipale() As Regia
        VbAvvioFatica.DatiLavoro = New ClsDatiLavoro
        Return New Regia().Su(Of FrmScegliMateriale)(Sub(f)
                                                         f.BdsDatiMateriali.Position = f.BdsDatiMateriali.Find("CodiceDatiMateriale", 8)
                                                         f.CmdScegli.PerformClick()
                                                     End Sub)
    End Function

    ' The main window's menu item opens its window, modal; the main window closes after it.
    Function DalMenu(ByVal Voce As Func(Of FrmMdiInizio, ToolStripMenuItem)) As Regia
        Return Su(Of FrmMdiInizio)(Sub(f)
                                       Voce(f).PerformClick()
                                       f.Close()
                                   End Sub)
    End Function

    Sub EsegueDallaFinestraPrincipale()
        Esegue(Sub() Global.Fatica.My.MyProject.Forms.FrmMdiInizio.ShowDialog())
    End Sub

    Function Su(Of T As Form)(ByVal Azione As Action(Of T)) As Regia
        Passi.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) Azione(CType(f, T))))
        Return Me
    End Function

    Private Shared Sub ChiudeTutto()
        For Each Aperta In Application.OpenForms.Cast(Of Form)().Reverse.ToList
            Aperta.Close()
        Next
    End Sub

    Sub Esegue(ByVal Apri As Action)
        Dim Tempo = Stopwatch.StartNew
        Dim Orologio As New Timer With {.Interval = 100}
        AddHandler Orologio.Tick,
            Sub()
                If Errore Is Nothing AndAlso Tempo.Elapsed.TotalSeconds < 30 Then
                    If Passi.Count = 0 Then Return
                    Dim Finestra = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso f.GetType Is Passi(0).Key)
                    If Finestra Is Nothing Then Return
                    Dim Passo = Passi(0).Value
                    Passi.RemoveAt(0)
                    ' Posted, not run here: Mono's timer does not tick again while its handler runs,
                    ' and a step may open a modal window whose own step is still to come.
                    Finestra.BeginInvoke(New MethodInvoker(
                        Sub()
                            Try
                                Passo.Invoke(Finestra)
                            Catch ex As Exception
                                Errore = ex
                                ChiudeTutto()
                            End Try
                        End Sub))
                    Return
                End If
                ChiudeTutto()
            End Sub
        Orologio.Start()
        Try
            Apri()
        Finally
            Orologio.Dispose()
            For Each Aperta In Application.OpenForms.Cast(Of Form)().ToList
                Aperta.Dispose()
            Next
            Dim Predefinite = Global.Fatica.My.MyProject.Forms
            For Each Campo In Predefinite.GetType.GetFields(BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance)
                Dim Predefinita = TryCast(Campo.GetValue(Predefinite), Form)
                If Predefinita IsNot Nothing Then Predefinita.Dispose()
            Next
        End Try
        If Errore IsNot Nothing Then Throw New Exception(Errore.Message, Errore)
        Assert.True(Passi.Count = 0, "Non si è aperta la finestra " & If(Passi.Count = 0, "", Passi(0).Key.Name))
    End Sub
End Class

''' <summary>
''' Checks start-up and the main window by driving modal windows through Regia, whose steps run in
''' the order listed, each once a visible window of its type is open. The first test runs Main
''' itself: the start window shows the version, the material chooser is closed without a choice, and
''' the main window's status bar is read. The other tests start from the main window after Regia has
''' chosen C 45 there. They then read the shared DatiMateriale and DatiLavoro values that the
''' windows leave behind.
''' </summary>
Public Class AvvioTests

    <Fact>
    Sub MainMostraLaVersioneEPoiLaFinestraPrincipale()
        Dim Versione As String = "", Stato As String = "", Data As String = ""
        ' A bare Regia, not DallaFinestraPrincipale, so no choice of material is queued before
        ' these steps.
        Call New Regia().
            Su(Of FRMAvvioCalcoli)(Sub(f)
                                       Versione = f.EtiVersione.Text
                                       ' The next step waits until the material chooser is
                                       ' visible.
                                       f.CmdAvanti.PerformClick()
                                   End Sub).
            Su(Of FrmScegliMateriale)(Sub(f) f.CmdChiude.PerformClick()).
            Su(Of FrmMdiInizio)(Sub(f)
                                    Stato = f.BarraStato.Panels(0).Text
                                    ' Panel 0 is taken by position, this one by its key.
                                    Data = f.BarraStato.Panels("Data").Text
                                    ' Closing the main window lets Main return, so Esegue can
                                    ' finish.
                                    f.Close()
                                End Sub).
            Esegue(AddressOf VbAvvioFatica.Main)
        Assert.Equal("Versione  n. 1. 0", Versione)
        Assert.Equal("Pronto", Stato)
        Assert.Equal(Date.Today.ToShortDateString, Data)
    End Sub

    ' Materiali then chooses row 9, C 45 from 16 to 40 mm: the material's own code is 8.
    <Fact>
    Sub SceglieIlMaterialeDallArchivio()
        Dim Righe As Integer, Nome = "", Valori = ""
        Regia.DallaFinestraPrincipale().
            Su(Of FrmMdiInizio)(Sub(f)
                                    ' The default chooser instance is the one the first step chose
                                    ' from. It is hidden but still holds the rows it loaded.
                                    Righe = Global.Fatica.My.MyProject.Forms.FrmScegliMateriale.GrdDatiMateriali.Rows.Count
                                    Nome = f.BarraStato.Panels("NomeMateriale").Text
                                    ' Read before the archive is reopened, so these are C 45's
                                    ' values.
                                    Valori = DatiMateriale.TensioneRottura & " " & DatiMateriale.TensioneSnervamento & " " & DatiMateriale.TensioneLimitefatica
                                    ' Find searches nested containers too. The step below runs
                                    ' once the chooser this click opens is visible.
                                    CType(f.Controls.Find("CmdMateriali", True)(0), Button).PerformClick()
                                    f.Close()
                                End Sub).
            Su(Of FrmScegliMateriale)(Sub(f)
                                          ' Position moves to the row whose CodiceDatiMateriale is
                                          ' 9, which CmdScegli then takes.
                                          f.BdsDatiMateriali.Position = f.BdsDatiMateriali.Find("CodiceDatiMateriale", 9)
                                          f.CmdScegli.PerformClick()
                                      End Sub).
            EsegueDallaFinestraPrincipale()
        Assert.Equal(18, Righe)
        Assert.Equal("700 490 350", Valori)
        Assert.Equal("C 45  bonificato", Nome)
        ' Row 9 replaces C 45's 700 with 650. Its row code 9 and material code 8 differ.
        Assert.Equal(650.0F, DatiMateriale.TensioneRottura)
        Assert.Equal(9, DatiMateriale.CodiceDatiMateriale)
        Assert.Equal(8, DatiMateriale.CodiceMateriale)
    End Sub

    <Fact>
    Sub LOpzioneWohlerMostraIlTipoDiGrafico()
        Dim ConWohler, ConHaigh As Boolean
        Regia.DallaFinestraPrincipale().
            Su(Of FrmMdiInizio)(Sub(f)
                                    f.OpzWohler.Checked = True
                                    ' Visibility is read right after each option changes, so it
                                    ' shows the reaction to that change alone.
                                    ConWohler = f.GbrTipoGraficoW.Visible
                                    f.OpzHaigh.Checked = True
                                    ConHaigh = f.GbrTipoGraficoW.Visible
                                    f.Close()
                                End Sub).
            EsegueDallaFinestraPrincipale()
        Assert.True(ConWohler)
        Assert.False(ConHaigh)
    End Sub

End Class

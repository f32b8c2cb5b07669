Public Class AvvioTests

    <Fact>
    Sub MainMostraLaVersioneEPoiLaFinestraPrincipale()
        Dim Versione As String = "", Stato As String = "", Data As String = ""
        Call New Regia().
            Su(Of FRMAvvioCalcoli)(Sub(f)
                                       Versione = f.EtiVersione.Text
                                       f.CmdAvanti.PerformClick()
                                   End Sub).
            Su(Of FrmScegliMateriale)(Sub(f) f.CmdChiude.PerformClick()).
            Su(Of FrmMdiInizio)(Sub(f)
                                    Stato = f.BarraStato.Panels(0).Text
                                    Data = f.BarraStato.Panels("Data").Text
                                    f.Close()
                                End Sub).
            Esegue(AddressOf VbAvvioFatica.Main)
        Assert.Equal("Versione  n. 1. 0", Versione)
        Assert.Equal("Pronto", Stato)
        Assert.Equal(Date.Today.ToShortDateString, Data)
    End Sub

    <Fact>
    Sub SceglieIlMaterialeDallArchivio()
        Dim Righe As Integer
        Call New Regia().
            Su(Of FrmScegliMateriale)(Sub(f)
                                          Righe = f.GrdDatiMateriali.Rows.Count
                                          f.BdsDatiMateriali.Position = f.BdsDatiMateriali.Find("CodiceDatiMateriale", 8)
                                          f.CmdScegli.PerformClick()
                                      End Sub).
            Su(Of FrmMdiInizio)(Sub(f) f.Close()).
            Esegue(Sub() Global.Fatica.My.MyProject.Forms.FrmMdiInizio.ShowDialog())
        Assert.Equal(18, Righe)
        Assert.Equal(700.0F, DatiMateriale.TensioneRottura)
        Assert.Equal(490.0F, DatiMateriale.TensioneSnervamento)
        Assert.Equal(350.0F, DatiMateriale.TensioneLimitefatica)
        Assert.Equal("C 45  bonificato", Global.Fatica.My.MyProject.Forms.FrmMdiInizio.BarraStato.Panels("NomeMateriale").Text)
    End Sub

End Class

Imports System.Reflection

Public Class GoodmanTests

    ' Goodman line for tension-compression: σmax = 350 + 0,5 σm; the load line σmax = 3 σm meets it
    ' at σm 140, σmax 420, below yield 490, so the factor is 140 / 100 = 1,4.
    <Fact>
    Sub GoodmanDaIlGradoDiSicurezzaDelPuntoDiLavoro()
        Dim Grado = "", TensMax = "", TensMed = ""
        Regia.DallaFinestraPrincipale().
            DalMenu(Function(f) f.MnuGraficoGoodmann).
            Su(Of FrmGoodmann)(Sub(f)
                                   f.MtxtMediaLavoro.Text = "100"
                                   f.MtxtMassimaLavoro.Text = "300"
                                   Grado = f.EtiGradoSicurezza.Text
                                   TensMax = f.EtiTensMaxE.Text
                                   TensMed = f.EtiTensMedE.Text
                                   f.CmdChiude.PerformClick()
                               End Sub).
            EsegueDallaFinestraPrincipale()
        Assert.Equal("1,4", Grado)
        Assert.Equal("420,0", TensMax)
        Assert.Equal("140,0", TensMed)
    End Sub

    ' Materiale opens the archive over Goodman; C 25 chosen there (550, 370, 275) replaces C 45.
    <Fact>
    Sub MaterialeRidisegnaGoodmanColMaterialeScelto()
        Dim Valori = ""
        Regia.DallaFinestraPrincipale().
            DalMenu(Function(f) f.MnuGraficoGoodmann).
            Su(Of FrmGoodmann)(Sub(f) f.CmdMateriale.PerformClick()).
            Su(Of FrmScegliMateriale)(Sub(f)
                                          f.BdsDatiMateriali.Position = f.BdsDatiMateriali.Find("CodiceDatiMateriale", 5)
                                          f.CmdScegli.PerformClick()
                                      End Sub).
            Su(Of FrmGoodmann)(Sub(f)
                                   Valori = f.MtxtRottura.Text & " " & f.MtxtSnervamento.Text & " " & f.MtxtFatica.Text
                                   f.CmdChiude.PerformClick()
                               End Sub).
            EsegueDallaFinestraPrincipale()
        Assert.Equal("550 370 275", Valori)
    End Sub

    ' Ctrl+D in the Cd box: diameter 40 gives Cd = 1,324 · 40^-0,1212 = 0,85. With Applica and
    ' Effettivo the fatigue limit is 350 · 0,85 = 297,5, the Goodman slope (700 - 297,5) / 700 =
    ' 0,575, so σm = 297,5 / (3 - 0,575) = 122,7 and the factor 1,2; without Applica, Effettivo is
    ' off and the factor is 1,4 again. Aggiorna before a diameter is given stores nothing.
    <Fact>
    Sub CtrlDPortaIlCoefficienteDimensionaleNelDiagrammaRidotto()
        Dim Totale = "", Grado = "", Prima = ""
        Regia.DallaFinestraPrincipale().
            DalMenu(Function(f) f.MnuGraficoGoodmann).
            Su(Of FrmGoodmann)(Sub(f)
                                   GetType(FrmGoodmann).GetMethod("Tasto_Giu", BindingFlags.NonPublic Or BindingFlags.Instance).
                                       Invoke(f, {f.FattoreCd, New KeyEventArgs(Keys.Control Or Keys.D)})
                                   Totale = f.EtiCoefficienteRiduzione.Text
                                   f.CkCalcolaConCoefficienti.Checked = True
                                   f.CKGradoSicurezzaEffettivo.Checked = True
                                   f.MtxtMediaLavoro.Text = "100"
                                   f.MtxtMassimaLavoro.Text = "300"
                                   Grado = f.EtiGradoSicurezza.Text
                                   f.CkCalcolaConCoefficienti.Checked = False
                                   Grado &= " " & f.EtiGradoSicurezza.Text
                                   f.CmdChiude.PerformClick()
                               End Sub).
            Su(Of FrmEffettoDimensioneGrafico)(Sub(f)
                                                   f.CmdAggiorna.PerformClick()
                                                   Prima = f.EtiValoreK.Text & "|" & DatiLavoro.CoeffCd
                                                   f.TxtAsseX.Text = "40"
                                                   f.CmdAggiorna.PerformClick()
                                               End Sub).
            EsegueDallaFinestraPrincipale()
        Assert.Equal("|1", Prima)
        Assert.Equal(0.85F, DatiLavoro.CoeffCd)
        Assert.Equal("0,85", Totale)
        Assert.Equal("1,2 1,4", Grado)
    End Sub

    ' The branches of F_GradoSicurezza on the tension-compression line σmax = 350 + 0,5 σm, yield 490.
    <Fact>
    Sub GradoDiSicurezzaCaricoAlternatoRettaPiuPiattaESnervamento()
        Dim Risultati As New List(Of String)
        Dim Stato = ""
        Regia.DallaFinestraPrincipale().
            DalMenu(Function(f) f.MnuGraficoGoodmann).
            Su(Of FrmGoodmann)(Sub(f)
                                   For Each Lavoro In {({"0", "175"}), ({"250", "300"}), ({"400", "150"})}
                                       f.MtxtMediaLavoro.Text = Lavoro(0)
                                       f.MtxtMassimaLavoro.Text = Lavoro(1)
                                       Risultati.Add(f.EtiGradoSicurezza.Text & " " & f.EtiTensMedE.Text & " " & f.EtiTensMaxE.Text)
                                   Next
                                   Stato = Global.Fatica.My.MyProject.Forms.FrmMdiInizio.BarraStato.Panels(0).Text
                                   f.CmdChiude.PerformClick()
                               End Sub).
            EsegueDallaFinestraPrincipale()
        ' Alternating load: 350 / 175. Load line σmax = 1,2 σm meets the Goodman line at σmax 600,
        ' above yield: the point slides to σmax 490, σm 490 / 1,2 = 408,3, factor 490 / 300.
        ' Load line 0,375 σm, flatter than the Goodman line: no factor, and the error is shown.
        Assert.Equal({"2,0 0,0 175,0", "1,6 408,3 490,0", "  "}, Risultati)
        Assert.Equal("Errore nel calcolo del coefficiente di sicurezza", Stato)
    End Sub

End Class

Imports System.Reflection

Public Class HaighTests

    ' C 45, σm 100, σmax 300: amplitude 200. Limit line σa = 350 - 0,5 σm.
    ' σm constant: 300 / 200. R constant: σa = 2 σm meets it at σm 140, σa 280: 280 / 200.
    ' σmin constant (-100): σa = σm + 100 meets it at σm 166,7, σa 266,7: 266,7 / 200.
    <Fact>
    Sub HaighDaIlGradoDiSicurezzaNeiTreModi()
        Dim Gradi As New List(Of String)
        Dim Inizio = Regia.DallaFinestraPrincipale()
        DatiLavoro.TensioneMedia = 100
        DatiLavoro.TensioneMassima = 300
        Inizio.
            DalMenu(Function(f) f.MnuGraficoHaigh).
            Su(Of FrmHaigh)(Sub(f)
                                For Each Modo In {f.OpzMediaCostante, f.OpzRCostante, f.OpzMinCostante}
                                    Modo.Checked = True
                                    f.Grafico.Refresh()
                                    Gradi.Add(f.EtiGradoSicurezza.Text)
                                Next
                                f.CmdChiude.PerformClick()
                            End Sub).
            EsegueDallaFinestraPrincipale()
        Assert.Equal({"1,50", "1,40", "1,33"}, Gradi)
    End Sub

    ' With Kf 2 the reduced line is σa = 175 - 0,25 σm: at σm 100 it gives 150, so 150 / 200.
    ' A yield above rupture stops the drawing with the error in the status bar. Boxes cleared while
    ' typing read as 0: an empty rupture is wrong data too.
    <Fact>
    Sub HaighRidottoEDatiErrati()
        Dim Ridotto = "", Stato = ""
        Dim Inizio = Regia.DallaFinestraPrincipale()
        DatiLavoro.TensioneMedia = 100
        DatiLavoro.TensioneMassima = 300
        DatiLavoro.CoeffKf = 2
        Inizio.
            DalMenu(Function(f) f.MnuGraficoHaigh).
            Su(Of FrmHaigh)(Sub(f)
                                f.CkCalcolaConCoefficienti.Checked = True
                                f.CKGradoSicurezzaEffettivo.Checked = True
                                f.Grafico.Refresh()
                                Ridotto = f.EtiGradoSicurezza.Text
                                DatiMateriale.TensioneSnervamento = 800
                                f.Grafico.Refresh()
                                Stato = Global.Fatica.My.MyProject.Forms.FrmMdiInizio.BarraStato.Panels(0).Text
                                DatiMateriale.TensioneSnervamento = 490
                                f.TxtMassimaLavoro.Focus()
                                f.TxtMassimaLavoro.Text = ""
                                f.MtxtRottura.Focus()
                                f.MtxtRottura.Text = ""
                                Stato &= " " & Global.Fatica.My.MyProject.Forms.FrmMdiInizio.BarraStato.Panels(0).Text
                                f.CmdChiude.PerformClick()
                            End Sub).
            EsegueDallaFinestraPrincipale()
        Assert.Equal("0,75", Ridotto)
        Assert.Equal("Errore nei dati Errore nei dati", Stato)
        Assert.Equal(0.0F, DatiLavoro.TensioneMassima)
        Assert.Equal(0.0F, DatiMateriale.TensioneRottura)
    End Sub

    ' Rm 600, Re 400, fatigue limit 250: the Goodman line meets the yield line at σm 257,1, σa
    ' 142,9, and σa = 250 meets the left yield line at -150. With the factor 0,36 the reduced line
    ' 90 - 0,15 σm meets the yield lines at σm 364,7 and -269,6.
    <Fact>
    Sub ClsDatiHaighTrovaIPuntiLimite()
        DatiMateriale.TensioneRottura = 600
        DatiMateriale.TensioneSnervamento = 400
        DatiMateriale.TensioneLimitefatica = 250
        VbAvvioFatica.DatiLavoro = New ClsDatiLavoro With {.CoeffCd = 0.9, .CoeffCq = 0.8, .CoeffKf = 2}
        Dim Punti As New ClsDatiHaigh
        Dim Punto = Function(Nome As String) CSng(GetType(ClsDatiHaigh).GetField(Nome, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Punti))
        Assert.Equal(257.14F, Punto("XA"), 2)
        Assert.Equal(142.86F, Punto("YA"), 2)
        Assert.Equal(-150.0F, Punto("XB"), 2)
        Assert.Equal(257.14F, Punto("TensM10"), 2)
        Assert.Equal(364.71F, Punto("XA_comp"), 2)
        Assert.Equal(-269.57F, Punto("XC_comp"), 2)
    End Sub

End Class

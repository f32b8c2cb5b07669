''' <summary>
''' Drives the Wöhler form end to end from the main window and checks its computed amplitude, cycles
''' and coefficient. Work data are set first. The form is then opened from the menu, its labels are
''' read, and the input is switched to cycles under each scale in turn. Finally the form is reset
''' and closed. Values read inside the callback are kept in locals and asserted after the run
''' returns.
''' </summary>
Public Class WohlerTests

    ' C 45 at σm 100: Goodman amplitude 350 - 50 = 300 at 2·10^6 cycles, low-cycle limit
    ' (700 - 100) · 0,9 = 540 at 1000, so C = ln(1,8) / ln(2000) = 0,07733 and A = 300 · (2·10^6)^C
    ' = 921,27. Amplitude 200 is below 300: infinite life, cycles capped at 2.000.000.
    ' 50 kcicli give σa = 921,27 · 50000^-0,07733 = 399; 50,5 kcicli are 50.500 cycles.
    <Fact>
    Sub WohlerDaAmpiezzaECicliDaTensioneODaCicli()
        Dim DaTensione = "", Cicli = "", A = "", DaCicli = "", DopoNuovo = ""
        Dim CicliConVirgola As Single
        Dim Inizio = Regia.DallaFinestraPrincipale()
        ' The expected amplitude 200 is 300 minus 100.
        DatiLavoro.TensioneMedia = 100
        DatiLavoro.TensioneMassima = 300
        Inizio.
            DalMenu(Function(f) f.MnuWohler).
            Su(Of FrmWohler)(Sub(f)
                                 f.Grafico.Refresh()
                                 DaTensione = f.EtiTensAmpiezzaLavoro.Text
                                 Cicli = f.EtiNumCicliFaticaLavoro.Text
                                 A = f.EtiCoeffA.Text
                                 f.OptCicli.Focus()
                                 f.OptCicli.Checked = True
                                 f.TxtCicliFaticaLavoro.Focus()
                                 f.TxtCicliFaticaLavoro.Text = "50"
                                 ' Each scale is selected in turn, and the expected "399 399 399 "
                                 ' shows that the amplitude does not change with the scale.
                                 For Each Tipo In {f.OpzNormale, f.OpzSEmilogaritmico, f.OpzLogaritmico}
                                     Tipo.Checked = True
                                     DaCicli &= f.EtiTensAmpiezzaLavoro.Text & " "
                                 Next
                                 f.TxtCicliFaticaLavoro.Text = "50,5"
                                 CicliConVirgola = DatiLavoro.NumeroCicliLavoro
                                 f.CmdNuovo.PerformClick()
                                 ' The separator lets the check tell the emptied fields apart from
                                 ' the limit cycles field, which is expected to read 2 after the
                                 ' reset.
                                 DopoNuovo = f.MtxtRottura.Text & f.MtxtSnervamento.Text & f.MtxtFatica.Text & f.TxtMediaLavoro.Text & "|" & f.MTxtCicliLimiteFatica.Text
                                 f.CmdChiude.PerformClick()
                             End Sub).
            EsegueDallaFinestraPrincipale()
        Assert.Equal("200", DaTensione)
        Assert.Equal("2.000.000", Cicli)
        Assert.Equal(921.27F, CSng(A), 1)
        Assert.Equal("399 399 399 ", DaCicli)
        Assert.Equal(50500.0F, CicliConVirgola)
        Assert.Equal("|2", DopoNuovo)
    End Sub

End Class

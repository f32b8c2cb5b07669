Imports System.Drawing.Printing

' The coefficient charts as File > Effetti Riduzione opens them, for C 45 (Rm 700).
Public Class CoefficientiTests

    ' Lavorato fine is the 3,2 curve: at Rm 700 it gives 0,94. Before a finish is chosen there is
    ' no value, and Aggiorna stores nothing.
    <Fact>
    Sub RugositaSuperficialeDaFinituraERottura()
        Dim Valore = "", Prima = ""
        Regia.DallaFinestraPrincipale().
            DalMenu(Function(f) f.MnuRugositàSuperficiale).
            Su(Of FrmEffettoSuperficieGrafico)(Sub(f)
                                                   f.CmdAggiorna.PerformClick()
                                                   Prima = f.EtiValoreK.Text & "|" & DatiLavoro.CoeffCs
                                                   f.CmbTipoRugosita.SelectedIndex = 2
                                                   Valore = f.EtiValoreK.Text
                                                   f.CmdAggiorna.PerformClick()
                                               End Sub).
            EsegueDallaFinestraPrincipale()
        Assert.Equal("|1", Prima)
        Assert.Equal("0,94", Valore)
        Assert.Equal(0.94F, DatiLavoro.CoeffCs)
    End Sub

    ' A square section in rotating bending takes 0,9 from the table, and the Goodman window is
    ' told the shape. With the shape alone there is no value, and Aggiorna stores nothing.
    <Fact>
    Sub SezioneDaFormaECarico()
        Dim Valore = "", Prima = ""
        Regia.DallaFinestraPrincipale().
            DalMenu(Function(f) f.MnuSezione).
            Su(Of FrmEffettoSezioneGrafico)(Sub(f)
                                                f.OpzQuadrata.Checked = True
                                                f.CmdAggiorna.PerformClick()
                                                Prima = f.EtiValoreK.Text & "|" & DatiLavoro.CoeffCq
                                                f.OpzFleRo.Checked = True
                                                Valore = f.EtiValoreK.Text
                                                f.CmdAggiorna.PerformClick()
                                            End Sub).
            EsegueDallaFinestraPrincipale()
        Assert.Equal("|1", Prima)
        Assert.Equal("0,9", Valore)
        Assert.Equal(0.9F, DatiLavoro.CoeffCq)
    End Sub

    ' Fresh water at Rm 700: Co = 1,16484 + 0,00028947 · 700 + 1,8159·10^-6 · 700² = 2,26, and
    ' the stored coefficient is 1 / 2,26 = 0,44. Before the water is chosen there is no value, and
    ' Aggiorna stores nothing.
    <Fact>
    Sub CorrosioneDaAcquaERottura()
        Dim Co = "", Valore = "", Prima = ""
        Regia.DallaFinestraPrincipale().
            DalMenu(Function(f) f.MnuCorrosione).
            Su(Of FrmEffettoCorrosioneGrafico)(Sub(f)
                                                   f.CmdAggiorna.PerformClick()
                                                   Prima = f.EtiValoreK.Text & "|" & DatiLavoro.CoeffCc
                                                   f.CmbTipoCorrosione.SelectedIndex = 0
                                                   Co = f.EtiValoreCo.Text
                                                   Valore = f.EtiValoreK.Text
                                                   f.CmdAggiorna.PerformClick()
                                               End Sub).
            EsegueDallaFinestraPrincipale()
        Assert.Equal("|1", Prima)
        Assert.Equal("2,26", Co)
        Assert.Equal("0,44", Valore)
        Assert.Equal(0.44F, DatiLavoro.CoeffCc)
    End Sub

    ' Stampa on the size chart: the preview lists the printers, and the page its StampaDocumento
    ' draws holds the chart, with the blue reading for diameter 40.
    <Fact>
    Sub StampaMostraIlGraficoNellaPagina()
        Dim Stampanti As New List(Of String)
        Dim Pagina As Bitmap = Nothing
        Regia.DallaFinestraPrincipale().
            DalMenu(Function(f) f.MnuDimensioni).
            Su(Of FrmEffettoDimensioneGrafico)(Sub(f)
                                                   f.TxtAsseX.Text = "40"
                                                   f.CmdStampa.PerformClick()
                                                   f.CmdChiude.PerformClick()
                                               End Sub).
            Su(Of ClsPrintPreviewDialogSelectPrinter)(Sub(f)
                                                          Stampanti.AddRange(f.CmbStampanti.Items.Cast(Of String))
                                                          Dim Anteprima As New PreviewPrintController
                                                          f.Document.PrintController = Anteprima
                                                          f.Document.Print()
                                                          Pagina = New Bitmap(Anteprima.GetPreviewPageInfo()(0).Image)
                                                          f.Close()
                                                      End Sub).
            EsegueDallaFinestraPrincipale()
        Assert.Contains("PDF", Stampanti)
        Dim Blu = 0, Neri = 0
        For X = 0 To Pagina.Width - 1 Step 2
            For Y = 0 To Pagina.Height - 1 Step 2
                Dim Colore = Pagina.GetPixel(X, Y)
                If Colore.B > 200 AndAlso Colore.R < 60 AndAlso Colore.G < 60 Then Blu += 1
                If Colore.A > 200 AndAlso Colore.R < 60 AndAlso Colore.G < 60 AndAlso Colore.B < 60 Then Neri += 1
            Next
        Next
        Assert.True(Blu > 50, "linea del diametro: " & Blu)
        Assert.True(Neri > 50, "curva e scritte: " & Neri)
    End Sub

End Class

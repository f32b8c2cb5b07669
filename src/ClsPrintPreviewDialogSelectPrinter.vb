' The program's print preview: it shows the document and, in a bar of its own, lets the user pick
' the printer and print on it (Mono's own print button does not print).
Public Class ClsPrintPreviewDialogSelectPrinter
    Inherits PrintPreviewDialog

    Friend WithEvents CmbStampanti As New ComboBox
    Friend WithEvents CmdStampa As New Button With {.Text = "Stampa"}

    Public Sub New()
        Dim PnlStampante As New Panel
        PnlStampante.Dock = DockStyle.Bottom
        PnlStampante.Height = 32
        PnlStampante.Controls.Add(New Label With {.Text = "Stampante", .Location = New Point(8, 8), .AutoSize = True})
        CmbStampanti.DropDownStyle = ComboBoxStyle.DropDownList
        CmbStampanti.SetBounds(90, 4, 200, 24)
        PnlStampante.Controls.Add(CmbStampanti)
        CmdStampa.SetBounds(300, 3, 90, 26)
        PnlStampante.Controls.Add(CmdStampa)
        Me.Controls.Add(PnlStampante)
        ' Mono sizes its preview control over the whole client area, so the bar stays in front.
        PnlStampante.BringToFront()
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        CmbStampanti.Items.Clear()
        For Each NomeStampante As String In Drawing.Printing.PrinterSettings.InstalledPrinters
            CmbStampanti.Items.Add(NomeStampante)
        Next
        If Me.Document IsNot Nothing Then CmbStampanti.SelectedItem = Me.Document.PrinterSettings.PrinterName
        MyBase.OnLoad(e)
    End Sub

    Private Sub CmbStampanti_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CmbStampanti.SelectedIndexChanged
        If Me.Document IsNot Nothing AndAlso CmbStampanti.SelectedItem IsNot Nothing Then
            Me.Document.PrinterSettings.PrinterName = CStr(CmbStampanti.SelectedItem)
        End If
    End Sub

    Private Sub CmdStampa_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdStampa.Click
        ' The preview leaves its own controller on the document, which would print to the preview again.
        Me.Document.PrintController = New StampaInPunti
        Me.Document.Print()
    End Sub

    ' Mono's printer graphics draws lines in the page's hundredths of an inch but curves and text in
    ' points; drawing in points scaled to hundredths keeps every part of the chart in its place.
    Private Class StampaInPunti
        Inherits Drawing.Printing.StandardPrintController

        Public Overrides Function OnStartPage(ByVal document As Drawing.Printing.PrintDocument, ByVal e As Drawing.Printing.PrintPageEventArgs) As Graphics
            Dim Grafica As Graphics = MyBase.OnStartPage(document, e)
            Grafica.PageUnit = GraphicsUnit.Point
            Grafica.ScaleTransform(0.72F, 0.72F)
            Return Grafica
        End Function
    End Class
End Class

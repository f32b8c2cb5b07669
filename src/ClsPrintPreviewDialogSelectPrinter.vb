' The program's print preview: it shows the document and, in a bar of its own, lets the user pick
' the printer that the preview's print button then prints on.
Public Class ClsPrintPreviewDialogSelectPrinter
    Inherits PrintPreviewDialog

    Friend WithEvents CmbStampanti As New ComboBox

    Public Sub New()
        Dim PnlStampante As New Panel
        PnlStampante.Dock = DockStyle.Bottom
        PnlStampante.Height = 32
        PnlStampante.Controls.Add(New Label With {.Text = "Stampante", .Location = New Point(8, 8), .AutoSize = True})
        CmbStampanti.DropDownStyle = ComboBoxStyle.DropDownList
        CmbStampanti.SetBounds(90, 4, 320, 24)
        PnlStampante.Controls.Add(CmbStampanti)
        Me.Controls.Add(PnlStampante)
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
End Class

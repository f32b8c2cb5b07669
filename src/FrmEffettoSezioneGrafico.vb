''' <summary>
''' Lets the user pick a section shape and a load type with two groups of option buttons, and passes
''' the matching coefficient back. Each option change writes the coefficient into EtiValoreK and a
''' shape letter into FrmGoodmann.EtiForma; CmdAggiorna then stores the value in DatiLavoro.CoeffCq
''' and closes the form.
''' </summary>
Public Class FrmEffettoSezioneGrafico


    Private Sub CmdChiude_Click(sender As Object, e As EventArgs) Handles CmdChiude.Click

        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub CambiaOpzione_CheckedChanged(sender As Object, e As EventArgs) Handles OpzFleRo.CheckedChanged, OpzTraCO.CheckedChanged, OpzTorAlt.CheckedChanged, OpzCircolare.CheckedChanged, OpzQuadrata.CheckedChanged, OpzRettangolo.CheckedChanged
        Dim IndicePuntatore1 As Integer
        Dim IndicePuntatore2 As Integer

        IndicePuntatore1 = 1
        IndicePuntatore2 = 1
        If OpzCircolare.Checked = True Then
            IndicePuntatore1 = 10
            FrmGoodmann.EtiForma.Text = "C"
        ElseIf OpzQuadrata.Checked = True Then
            IndicePuntatore1 = 20
            FrmGoodmann.EtiForma.Text = "Q"
        ElseIf OpzRettangolo.Checked = True Then
            IndicePuntatore1 = 30
            FrmGoodmann.EtiForma.Text = "R"
        Else
            IndicePuntatore1 = 0
            FrmGoodmann.EtiForma.Text = ""
        End If
        If OpzFleRo.Checked = True Then
            IndicePuntatore2 = 1
        ElseIf OpzTraCO.Checked = True Then
            IndicePuntatore2 = 2
        ElseIf OpzTorAlt.Checked = True Then
            IndicePuntatore2 = 3
        Else
            IndicePuntatore2 = 0
        End If
        ' The shape gives the tens (10, 20, 30) and the load the units (1, 2, 3), so each pair has
        ' its own sum: square with OpzTraCO is 20 + 2 = 22 and shows Eti11. A group with nothing
        ' checked adds 0, so a sum such as 10 or 2 falls to Case Else.
        Select Case IndicePuntatore1 + IndicePuntatore2
            Case 11, 12, 13, 22
                EtiValoreK.Text = Eti11.Text
            Case 21, 23, 32, 33
                EtiValoreK.Text = Eti21.Text
            Case 31
                EtiValoreK.Text = Eti31.Text
            Case Else
                EtiValoreK.Text = ""
        End Select

    End Sub

    Private Sub CmdAggiorna_Click(sender As Object, e As EventArgs) Handles CmdAggiorna.Click
        ' Both a shape and a load must be chosen. Otherwise the text is empty and nothing is stored.
        If EtiValoreK.Text = "" Then Exit Sub
        ' CSng reads the label text using the current culture's number format.
        DatiLavoro.CoeffCq = CSng(EtiValoreK.Text)
        Me.Close()
        Me.Dispose()

    End Sub

End Class

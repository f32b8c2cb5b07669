' Holds the program's shared start-up state and helper routines. Main fills the naming strings,
' reads the culture's decimal separator, then shows two forms in turn. Xcor and Ycor turn data
' values into drawing coordinates, using the axis point arrays and pixel bounds that callers must
' fill first. The other routines handle errors, status bar text, data adapter commands and the
' month table.
Imports System.IO
Module VbAvvioFatica
  Friend RegApplicazioneSicurezza As String
  Friend Const AnnoIniziale As Integer = 2008
  Friend Const AltriAnniDopoIndice As Integer = 20
  Friend RegSezione As String = ""
  Friend RegApplicazione As String = ""
  Friend DsCalcoli As New DataSet
  Friend CartellaArchivi As String = ""
  Friend FlagSalvaAlluscita As String = "S"

  Public DsMateriali As DtsMateriali
  Friend DsMat As New DtsMateriali
  Friend DatoFormat As String
  Friend Sep As Integer
  Friend SepC As Integer
  Friend DatiLavoro As ClsDatiLavoro = New ClsDatiLavoro
  Friend PuntiAsseX As Single()
  Friend PuntiAsseY As Single()
  Friend XGMin As Integer
  Friend XGMax As Integer
  Friend YGMin As Integer
  Friend YGMax As Integer
  Friend DataSca As Date
  Friend Const DataErrata As Date = #1/1/1900#

  ''' <summary>
  ''' Any failure while the naming values are set ends the program. A failure in Separatore_Decimale
  ''' only warns and start-up goes on.
  ''' </summary>
  Public Sub Main()
    Try
      Dim buf2 As String
      buf2 = My.Application.Info.ProductName.ToString

      RegSezione = "ProgrammiEvdaDorNET"
      DataSca = DateSerial(2025, 1, 1)
      RegApplicazione = My.Application.Info.ProductName.ToString
      RegApplicazioneSicurezza = buf2 & "\Sicurezza"
      Dim Versione As String = CStr(My.Application.Info.Version.Major)
    Catch ex As Exception
      MostraErrore(ex, "Errore in Avvio il programma viene chiuso")
      End
    End Try

    Try
      Separatore_Decimale()
    Catch ex As Exception
      MostraErrore(ex, "Errore in Avvio il programma potrebbe non funzionare correttamente")
    End Try

    ' Both forms are modal, so FrmMdiInizio opens only after FRMAvvioCalcoli has closed.
    FRMAvvioCalcoli.ShowDialog()
    FrmMdiInizio.ShowDialog()
  End Sub

  Friend Sub Separatore_Decimale()
    ' Asc reads only the first character of the separator. A value of 46 means '.' and 44 means
    ' ','.
    Sep = Asc(System.Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator)
    If Sep = 46 Then
      SepC = 44
    ElseIf Sep = 44 Then
      SepC = 44
    End If
  End Sub


  ''' <summary>
  ''' The builder makes the update, delete and insert commands from the adapter's SelectCommand, so
  ''' that command must be set before this call.
  ''' </summary>
  Friend Sub CreaComandi(ByVal da As OleDb.OleDbDataAdapter)
    Dim UpdCmd As New OleDb.OleDbCommandBuilder(da)
    da.UpdateCommand = UpdCmd.GetUpdateCommand()
    da.DeleteCommand = UpdCmd.GetDeleteCommand()
    da.InsertCommand = UpdCmd.GetInsertCommand()
  End Sub

  ''' <summary>
  ''' Divides by 3.9, and TrasformainCentPollici multiplies by 3.9, so the two undo each other. For
  ''' example, 39 becomes 10 here and 10 becomes 39 there.
  ''' </summary>
  Friend Function TrasformainMillimetri(ByRef Numero As Single) As Single
    TrasformainMillimetri = CSng(Numero / 3.9)
  End Function
  Friend Function TrasformainCentPollici(ByRef Numero As Single) As Single
    TrasformainCentPollici = CSng(Numero * 3.9)
  End Function

  Friend Sub ShowError()
    System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default  ' Visualizza il cursore standard

    Dim Msg As String
    Msg = "Si è verificato il seguente errore:" & vbTab & vbCr & vbCr
    ' Err.Number holds the error set through VB's legacy Err object, so the text appears only when
    ' that number is positive.
    If Err.Number > 0 Then
      Msg = Msg & ErrorToString() & vbCr
    End If
    Msg = Msg & "Numero: " & Err.Number
    Beep()
    MsgBox(Msg)
  End Sub

  ''' <summary>
  ''' An empty message shows "Pronto". A flag of -1 adds a waiting suffix, and any other flag shows
  ''' the message unchanged.
  ''' </summary>
  Friend Sub MsgBar(ByRef rsMsg As String, ByRef rPauseFlag As Short)

    If Len(rsMsg) = 0 Then
      FrmMdiInizio.BarraStato.Panels(0).Text = "Pronto"
    ElseIf rPauseFlag = -1 Then
      FrmMdiInizio.BarraStato.Panels(0).Text = rsMsg & ", attendere..."
    Else
      FrmMdiInizio.BarraStato.Panels(0).Text = rsMsg
    End If

  End Sub

  Public Sub MostraErrore(ByVal ex As Exception, ByVal Posizione As String)
    If Posizione = "" Then
    End If
    MsgBox("ERRORE: " & ex.Message, MsgBoxStyle.Critical, Posizione)
  End Sub

  Public Function LeggeFileINI() As Boolean
    Dim PathIni As String
    PathIni = "Pensione.ini"
    ' The relative name is resolved against the current working directory. Only the file's
    ' presence is checked and nothing is read from it.
    If Not File.Exists(PathIni) Then
      System.Windows.Forms.MessageBox.Show("Impossibile aprire il file INI", " ", System.Windows.Forms.MessageBoxButtons.OK, _
    System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1, System.Windows.Forms.MessageBoxOptions.RightAlign, True)
      Return False

    Else
      Return True

    End If
  End Function
  ''' <summary>
  ''' DsMateriali must already hold a DatiMesi table. Rows 1 to 12 get the culture's month names,
  ''' and rows 13 and 14 get the two extra monthly payments with types "T" and "Q".
  ''' </summary>
  Public Sub CaricaDati()
    Dim rwN As DataRow
    Dim Rig As Integer
    Dim ValoreSTRConvOrMese As String

    For Rig = 1 To 14
      rwN = DsMateriali.Tables("DatiMesi").NewRow
      rwN("NumeroMese") = Rig
      If Rig < 13 Then
        ValoreSTRConvOrMese = MonthName(Rig, False)
        rwN("NomeMese") = StrConv(ValoreSTRConvOrMese, VbStrConv.ProperCase)
        rwN("TipoCalcolo") = "M"
      ElseIf Rig = 13 Then
        rwN("NomeMese") = "Tredicesima"
        rwN("TipoCalcolo") = "T"
      ElseIf Rig = 14 Then
        rwN("NomeMese") = "Quattordicesima"
        rwN("TipoCalcolo") = "Q"
      End If
      DsMateriali.Tables("DatiMesi").Rows.Add(rwN)

    Next


  End Sub
  Sub LimitaAvvio(ByVal Tipo As Integer, ByVal Mio As Object, ByVal Messaggio As String)
    Try
      Select Case Tipo
        Case 0
        Case 1
          ' UBound above 0 means at least two processes share this name, so another copy is
          ' running. Tipo 1 shows the message before quitting, Tipo 2 quits silently, and Tipo 0
          ' does nothing.
          If UBound(System.Diagnostics.Process.GetProcessesByName(System.Diagnostics.Process.GetCurrentProcess.ProcessName)) > 0 Then
            MsgBox(Messaggio)
            End
          End If
        Case Is = 2
          If UBound(System.Diagnostics.Process.GetProcessesByName(System.Diagnostics.Process.GetCurrentProcess.ProcessName)) > 0 Then
            End
          End If
      End Select
    Catch ex As Exception
      End
    End Try

  End Sub

  ''' <summary>
  ''' The value is first clamped to the range of PuntiAsseX and then mapped onto XGMin to XGMax.
  ''' With 0 to 100 pixels and axis points from 1 to 100, a value of 10 gives 50 on the log scale
  ''' and about 9 on the linear one. "L" and "S" match only in upper case here, while Ycor
  ''' upper-cases its argument and treats only "L" as logarithmic. Errors show a message and return
  ''' -1000.
  ''' </summary>
  Friend Function Xcor(ByVal ValoreCorrente As Single,
                      ByVal TipoGrafico As String) As Integer
    Dim XMin As Single
    Dim XMax As Single
    Dim ValoreC As Single
    Dim GMaxX As Integer
    XMin = PuntiAsseX.Min
    XMax = PuntiAsseX.Max
    ValoreC = ValoreCorrente
    GMaxX = XGMax - XGMin
    If ValoreC > XMax Then
      ValoreC = XMax
    ElseIf ValoreC < XMin Then
      ValoreC = XMin
    End If
    Try
      Select Case TipoGrafico
        Case "L", "S"
          Return XGMin + GMaxX * (Math.Log10(ValoreC) - Math.Log10(XMin)) / (Math.Log10(XMax) - Math.Log10(XMin))
        Case Else
          Return XGMin + GMaxX * (ValoreC - XMin) / (XMax - XMin)
      End Select
    Catch ex As Exception
      MostraErrore(ex, "Calcola Xcor")
      Return -1000
    End Try
  End Function
  Friend Function Ycor(ByVal ValoreCorrente As Single,
                      ByVal TipoGrafico As String) As Integer

    Dim YMin As Single
    Dim YMax As Single
    Dim ValoreC As Single
    Dim GMaxY As Integer

    YMin = PuntiAsseY.Min
    YMax = PuntiAsseY.Max

    ValoreC = ValoreCorrente

    GMaxY = YGMax - YGMin
    If ValoreC > YMax Then
      ValoreC = YMax
    ElseIf ValoreC < YMin Then
      ValoreC = YMin
    End If
    Try
      Select Case TipoGrafico.ToUpper
        Case "L"
          Return YGMin + GMaxY * (Math.Log10(ValoreC) - Math.Log10(YMin)) / (Math.Log10(YMax) - Math.Log10(YMin))
        Case Else
          Return YGMin + GMaxY * (ValoreC - YMin) / (YMax - YMin)
      End Select
    Catch ex As Exception
      MostraErrore(ex, "Calcola Ycor")
      Return -1000
    End Try
  End Function
End Module

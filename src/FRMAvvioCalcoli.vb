' Shows a start-up form with the program's file version and a fixed notice and disclaimer, then
' lets the user either close it to go on or end the whole program. A shared default instance is
' kept through DefInstance and the constructor, so other code can reach one form object without
' creating its own.
Option Strict Off
Option Explicit On

Friend Class FRMAvvioCalcoli
    Inherits System.Windows.Forms.Form

    Private Shared m_vb6FormDefInstance As FRMAvvioCalcoli
    Private Shared m_InitializingDefInstance As Boolean

    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            ' When DefInstance is the caller, the object it is building becomes the default
            ' instance.
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' If the entry point cannot be read, the error is swallowed and no default
                ' instance is set.
                Try
                    'Per il form di avvio, la prima istanza creata è l'istanza predefinita.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()
    End Sub

    Public Shared Property DefInstance() As FRMAvvioCalcoli
        Get
            ' A closed and disposed form is replaced with a new one, so callers never get a
            ' disposed instance.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' This flag tells the constructor to register the new object as the default.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New FRMAvvioCalcoli()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As FRMAvvioCalcoli)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub CmdAvanti_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdAvanti.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' End stops the application at once, unlike CmdAvanti, which only closes this form.
    ''' </summary>
    Private Sub cmdesci_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdEsci.Click
        End

    End Sub

    Private Sub FRMAvvioCalcoli_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            ' Str puts a leading space before positive numbers, so major 1 and minor 2 give
            ' "Versione  n. 1. 2". If reading the version fails, the label keeps its designer
            ' text.
            EtiVersione.Text = "Versione  n." & Str(System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileMajorPart) & "." & Str(System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileMinorPart)
        Catch

        End Try

        EtiNotifica.Text = "Il presente programma effettua il disegno dei  diagrammi di  " & vbCrLf
        EtiNotifica.Text = EtiNotifica.Text & "Goodmann, Haigh e  Wöhler, relativi ad un particolare acciaio. " & vbCrLf
        EtiNotifica.Text = EtiNotifica.Text & "Calcola il grado di sicurezza per determinate condizioni di lavoro. " & vbCrLf & vbCrLf
        EtiNotifica.Text = EtiNotifica.Text & "Ha solo scopo didattico, i risultati devono ritenersi solo indicativi." & vbCrLf & vbCrLf
        EtiNotifica.Text = EtiNotifica.Text & "L'autore non risponde in alcun caso per gli eventuali danni " & vbCrLf
        EtiNotifica.Text = EtiNotifica.Text & "(interruzione dell'attività, perdita di informazione o d'altra perdita economica)" & vbCrLf
        EtiNotifica.Text = EtiNotifica.Text & "conseguenti all'uso programma." & vbCrLf & vbCrLf
        EtiNotifica.Text = EtiNotifica.Text & "Versione di prova, non defintiva."
    End Sub

End Class

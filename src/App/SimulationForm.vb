' Partial form class that holds per-form state and a constructor that builds its controls; each
' string field from Definizione_Tempo to FileSorgDB starts out holding its own name as text.
Partial Public Class SimulationForm
    Private Inizializzato As Boolean
    Private FormPadre As Form
    Private InModifica As Boolean
    Private Definizione_Tempo As String = "Definizione_Tempo"
    Private Velocita_Rendering As String = "Velocita_Rendering"
    Private Definizione_Sorgenti As String = "Definizione_Sorgenti"
    Private Definizione_Sorgente_Puntiforme As String = "Definizione_Sorgente_Puntiforme"
    Private Definizione_Sorgente_Estesa As String = "Definizione_Sorgente_Estesa"
    Private Definizione_Condizioni_Meteo As String = "Definizione_Condizioni_Meteo"
    Private tSorgenteEstesa As String = "tSorgenteEstesa"
    Private Tastiera_Touch As String = "Tastiera_Touch"
    Private nCampioniLida As String = "nCampioniLida"
    Private nRipLida As String = "nRipLida"
    Private nSorg As String = "nSorg"
    Private IDOper As String = "IDOper"
    Private FileSorgDB As String = "FileSorgDB"
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so string operations on it before any
    ''' assignment get a value.
    ''' </summary>
    Private ValoreSalvTemp As String = ""
    Private Altitudine As Double
    Private Longitudine As Double
    Private Latitudine As Double
    Private Raggio As Double
    Private FileSorgSelezionato As String
    ''' <summary>
    ''' Starts True, while the other Boolean fields start False by default.
    ''' </summary>
    Private MostraMessaggio As Boolean = True
    Private ListaFileSorgEstese As String()

    ''' <summary>
    ''' InitializeComponent runs first so the form's controls exist before other code uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class

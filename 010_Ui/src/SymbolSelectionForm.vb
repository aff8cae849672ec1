Imports System.Globalization
Imports System.Security.Cryptography
''' <summary>
''' Symbol and icon picker; the designer file declares the controls, and this file holds the working
''' state and attaches the event handlers.
''' </summary>
Public Class SymbolSelectionForm

    Dim AccessoFileToIn As Integer
    Dim IndiceCarattere As Double
    ''' <summary>
    ''' Field initializers run before InitializeComponent, so creating the first form also triggers
    ''' loading of the embedded resource bytes.
    ''' </summary>
    Dim Lingua As String = EmbeddedResources.GetString(478)
    Dim LetturaLingua As String = EmbeddedResources.GetString(526)
    Dim TestoLingua As String = EmbeddedResources.GetString(840)
    Dim LetturaGroup As String = EmbeddedResources.GetString(898)
    Dim TestoGroup As String = EmbeddedResources.GetString(1330)
    Dim LetturaAnno As String = EmbeddedResources.GetString(1384)
    Dim TestoAnno As String = EmbeddedResources.GetString(1887)
    Dim LetturaComune As String = EmbeddedResources.GetString(1906)
    Dim TestoComune As String = EmbeddedResources.GetString(1931)
    Dim LetturaItem As String = EmbeddedResources.GetString(1956)
    Dim TestoItem As String = EmbeddedResources.GetString(1977)
    Dim Codice As Integer


    Dim LetturaCodice As String
    Dim TestoCodice As String
    Dim LetturaTag As String = EmbeddedResources.GetString(1990)
    Dim TestoTag As String
    Dim StringaUnicode As Bitmap
    Dim ConterTabellaV As Integer
    Dim VToInserire() As String
    Dim attuale As CultureInfo
    Dim UsaSimbolo As Rectangle
    Dim ValoreTag As String
    Dim ValoreTest As String
    Dim ConterLoop As Integer
    Dim LarghezzImg As Double
    Dim AltezzaImg As Double
    Dim MetroquadroImg As Double
    Dim PerimetroImg As Double
    Dim Punto As Short()
    Dim tabX As Double()
    Dim tabY As Double()
    Dim ItemToInsert As String()
    Dim Ritornosorgente As Boolean
    Dim ConterIcone As Integer
    Dim FlagStato As Boolean

    Public Sub New()
        InitializeComponent()
        ' Each AddHandler adds one subscription, so repeating a line would make that handler run
        ' twice per event.
        AddHandler Me.Closing, AddressOf SymbolSelectionForm_Closing
        AddHandler Me.Load, AddressOf SymbolSelectionForm_Load
        AddHandler SymbolPanel.Click, AddressOf SymbolPanel_Click
        AddHandler SymbolPanel.GotFocus, AddressOf SymbolPanel_GotFocus
        AddHandler SymbolPictureBox.Paint, AddressOf SymbolPictureBox_Paint
        AddHandler SymbolPictureBox.MouseDown, AddressOf SymbolPictureBox_MouseDown
        AddHandler SymbolPictureBox.Click, AddressOf SymbolPictureBox_Click
        AddHandler EscapeButton.Click, AddressOf EscapeButton_Click
        AddHandler ConfirmButton.Click, AddressOf ConfirmButton_Click
        AddHandler ImagePictureBox.Click, AddressOf ImagePictureBox_Click
        AddHandler IconConfirmButton.Click, AddressOf IconConfirmButton_Click
        AddHandler IconPictureBox.Click, AddressOf IconPictureBox_Click
        AddHandler IconEscapeButton.Click, AddressOf IconEscapeButton_Click
        AddHandler IconSmartGrid.Click, AddressOf IconSmartGrid_Click
        AddHandler IconSmartGrid.CellClick, AddressOf IconSmartGrid_CellClick
    End Sub

End Class

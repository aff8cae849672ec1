' Holds the per-instance state of the Info Windows Forms form: drawing objects and bitmaps,
' coordinate, colour and unit arrays, file streams with their readers and writer, and user-facing
' texts. Each text initializer calls EmbeddedData.GetString with a fixed numeric key, so those
' strings are fetched once per instance, before the constructor body runs. The constructor only
' builds the designer controls through InitializeComponent. Every other field starts at the
' initial value given here or at its language default: Nothing for arrays, objects and
' uninitialized strings, zero or False otherwise.
Imports System.IO
Partial Public Class Info
    Inherits System.Windows.Forms.Form
    Dim formLoaded As Boolean
    Dim activePanel As Panel
    Dim folderNodes() As TreeNode
    Dim fileNames() As String
    Dim selectedPath As String
    Dim drawArea As Rectangle
    ''' <summary>
    ''' The single trailing As Double types all six view coordinates, so each starts at 0.
    ''' </summary>
    Dim viewX1, viewY1, viewX2, viewY2, viewX3, viewY3 As Double
    ''' <summary>
    ''' All sixteen flags share the trailing As Boolean, so each one starts False.
    ''' </summary>
    Dim optionFlag01, optionFlag02, optionFlag03, optionFlag04, optionFlag05, optionFlag06, optionFlag07, optionFlag08, optionFlag09, optionFlag10, optionFlag11, optionFlag12, optionFlag13, optionFlag14, optionFlag15, optionFlag16 As Boolean
    ''' <summary>
    ''' Only workText3 gets the empty-string initializer; workText1 and workText2 start as Nothing,
    ''' so members such as Length called on them fail until they are assigned.
    ''' </summary>
    Dim workText1, workText2 As String, workText3 As String = ""
    '--------------- SnapGrid-------------
    Dim snapCountX As Integer = 0, snapCountY As Integer
    ''' <summary>
    ''' The snap step, offsets and bounds all start at 0.
    ''' </summary>
    Dim snapStep, snapOffsetX, snapOffsetY As Double
    Dim snapMinX, snapMinY As Double
    Dim snapMaxX, snapMaxY As Double
    '-----------------------Unità di disegno----------------lettura iniziale
    Dim unitsRead As Boolean = False
    Dim unitCount As Integer = 0
    ''' <summary>
    ''' Declared without bounds, these arrays stay Nothing until they are sized, while unitCount
    ''' starts at 0.
    ''' </summary>
    Dim unitValuesX() As Double
    Dim unitValuesY() As Double
    Dim unitValuesZ() As Double
    Dim unitCode1, unitCode2, unitCode3 As Short
    Dim unitName1, unitName2 As String
    Dim unitType As Short
    Dim unitLabel As String
    ''' <summary>
    ''' VB array bounds are upper indices, so colorTable holds 141 entries (0 to 140) and
    ''' extraColorTable holds 126 (0 to 125), each starting as Color.Empty.
    ''' </summary>
    Dim colorTable(140) As Color
    Dim extraColorTable(125) As Color
    Dim colorName As String
    Dim symbolName As String = ""
    Dim drawPen As Pen
    Dim fillBrush As SolidBrush
    Dim selectedColorIndex As Integer
    Dim drawX, drawY, drawZ As Double
    Dim drawScale As Double
    Dim pointCodes() As Short
    Dim pointsX(), pointsY() As Double
    Dim pointCount As Integer
    Dim currentColor As Color
    ''' <summary>
    ''' Encoding.Default depends on the runtime: the system ANSI code page on .NET Framework, UTF-8
    ''' on .NET Core and later.
    ''' </summary>
    Dim fileEncoding As System.Text.Encoding = System.Text.Encoding.Default
    Dim culture As Globalization.CultureInfo
    Dim cultureText As String
    Dim panelColor1, panelColor2 As Color
    Dim pageIndex As Integer
    ''' <summary>
    ''' Computed once at construction, so a later change to AppState.Scale is not picked up here.
    ''' CInt rounds halves to even: scale 1.25 gives 27.5, which is stored as 28, and scale 1.5
    ''' gives 33.
    ''' </summary>
    Dim iconSpacing As Integer = CInt(22 * AppState.Scale) ' Distanza di accensione Icona tra piu pagine
    Dim pageCount As Integer
    Dim inputStream, outputStream As FileStream
    Dim binaryWriter As BinaryWriter
    Dim binaryReader As BinaryReader
    Dim textReader As StreamReader

    Dim inputFileName As String
    Dim outputFileName As String
    Dim readAdaptedFile As Boolean = False 'legge file adattato, solo se true dopo il log iniziale
    Dim readTwinFile As Boolean = False 'legge file gemello DXF o ASCII
    Dim dataStartPosition As Long 'inizio dei dati nel file PRG
    '------------------------INFO legge Lat Long-----------------------
    Dim firstLatitude As Integer = 0 'Lat lettura della prima RDL
    Dim firstLongitude As Integer = 0 'Long lettura della prima RDL
    ''' <summary>
    ''' All three arrays stay Nothing until they are sized, and rdlCount starts at 0.
    ''' </summary>
    Dim latitudes(), longitudes(), rdlIndexes() As Integer
    Dim rdlCount As Integer
    Dim geoLimit1, geoLimit2, geoLimit3, geoLimit4, geoLimit5, geoLimit6, geoLimit7, geoLimit8 As Double
    '------------------------ Informazioni RDL in lettura
    Dim rdlRow, rdlColumn As Integer
    Dim drawGraphics As Graphics
    Dim drawBitmap As Bitmap
    Dim backBitmap As Bitmap
    Dim bitmapReady As Boolean

    Dim maxItems As Integer = 15000
    ''' <summary>
    ''' Each text is looked up by its numeric key when the instance is created, so changing a key
    ''' changes which stored string the field holds.
    ''' </summary>
    Dim messageText01 As String = EmbeddedData.GetString(7703)
    Dim messageText02 As String = EmbeddedData.GetString(7718)
    Dim messageText03 As String = EmbeddedData.GetString(7743)
    Dim messageText04 As String = EmbeddedData.GetString(7758)
    Dim messageText05 As String = EmbeddedData.GetString(7785)
    Dim messageText06 As String = EmbeddedData.GetString(7808)
    Dim messageText07 As String = EmbeddedData.GetString(7827)
    Dim messageText08 As String = EmbeddedData.GetString(3903)
    Dim messageText09 As String = EmbeddedData.GetString(7854)
    Dim messageText10 As String = EmbeddedData.GetString(7867)
    Dim messageText11 As String = EmbeddedData.GetString(4814)
    Dim messageText12 As String = EmbeddedData.GetString(7876)
    Dim messageText13 As String = EmbeddedData.GetString(7909)
    Dim messageText14 As String = EmbeddedData.GetString(7920)
    Dim messageText15 As String = EmbeddedData.GetString(954)
    Dim messageText16 As String = EmbeddedData.GetString(963)
    Dim messageText17 As String = EmbeddedData.GetString(972)
    Dim messageText18 As String = EmbeddedData.GetString(981)
    Dim messageText19 As String = EmbeddedData.GetString(992)
    Dim messageText20 As String = EmbeddedData.GetString(945)
    Dim messageText21 As String = EmbeddedData.GetString(7939)
    Dim messageText22 As String = EmbeddedData.GetString(4515)
    Dim messageText23 As String = EmbeddedData.GetString(1427)
    Dim messageText24 As String = EmbeddedData.GetString(1313)
    Dim messageText25 As String = EmbeddedData.GetString(7948)
    Dim messageText26 As String = EmbeddedData.GetString(7971)
    Dim messageText27 As String = EmbeddedData.GetString(7994)
    Dim messageMode As Integer = 1
    Dim infoText As String = EmbeddedData.GetString(5003)
    Dim infoMode As Short = 1
    Dim hintText1 As String = EmbeddedData.GetString(8023)
    Dim hintText2 As String = EmbeddedData.GetString(8076)
    Dim hintText3 As String = EmbeddedData.GetString(8129)
    Dim hintText4 As String = EmbeddedData.GetString(8194)
    Dim hintText5 As String = EmbeddedData.GetString(8249)
    '------------------------  Info Conteggio Z
    Dim zCount As Long
    ''' <summary>
    ''' Both sets of sums and limits start at 0 rather than at any sentinel value.
    ''' </summary>
    Dim zSum, zMin, zMax As Double
    Dim zSum2, zMin2, zMax2 As Double
    '------------------------  Info x Aperture
    Dim openingX1, openingY1, openingZ1 As Double
    Dim openingX2, openingY2, openingZ2 As Double
    Dim openingX3, openingY3, openingZ3 As Double
    Dim openingDistance As Double
    Dim openingText As String = ""

    Dim layerName As String = ""
    Dim layerIndex As Short = 0, symbolIndex As Short = 0
    Dim symbolSize As Double = 0.0
    ''' <summary>
    ''' Only symbolParameters is an array: symbolAngle is a plain Double, while symbolParameters(8)
    ''' allocates nine Doubles, indices 0 to 8, all starting at zero.
    ''' </summary>
    Dim symbolAngle, symbolParameters(8) As Double
    Dim statusText As String = ""
    Dim tempText1 As String
    Dim tempText2 As String

    ''' <summary>
    ''' Every field initializer in this class runs before InitializeComponent, so
    ''' EmbeddedData.GetString and AppState.Scale must already be usable when the form is constructed.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' A parameterless Sub delegate; an instance of it can be passed wherever a Delegate is
    ''' expected, for example to Control.Invoke.
    ''' </summary>
    Private Delegate Sub InvokeCallback()
End Class

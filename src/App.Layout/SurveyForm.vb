' Holds the per-instance state of a Windows Forms class as fields and builds it through its
' constructor. Most text fields are filled by calls to ResourceText.v with fixed integer arguments
' when an instance is created, and two are then joined from earlier ones, so declaration order
' matters. Binary readers, writers, file streams, number formats, coordinate extremes and result
' arrays are declared with no value and stay Nothing or zero until assigned. The constructor
' builds the designer controls only after every field initializer has run.
Imports System.IO
Imports System.Globalization

Partial Public Class SurveyForm

    ''' <summary>
    ''' Rectangle is a structure, so until assigned this equals Rectangle.Empty, with location 0,0
    ''' and zero width and height.
    ''' </summary>
    Dim P_Area As Rectangle
    ''' <summary>
    ''' These initializers run in declaration order each time an instance is constructed, before the
    ''' constructor body, so ResourceText.v is called once per field for every new form.
    ''' </summary>
    Dim P_ArgomentoPuntoComando As String = ResourceText.v(14885)
    Dim P_EtichettaArgomentoPuntoComando As String = ResourceText.v(14890)
    Dim P_ArgomentoBaseComando As String = ResourceText.v(11421)
    Dim P_EtichettaArgomentoBaseComando As String = ResourceText.v(14899)
    Dim P_ComandoPunto As String = ResourceText.v(14918)
    Dim P_ComandoBase As String = ResourceText.v(14943)
    Dim P_FornituraComando As String = ResourceText.v(14974)
    Dim P_PuntoBaseComando As String = ResourceText.v(15005)
    Dim P_BaseComando As Object = ResourceText.v(15024)
    Dim P_PuntoComando As String = ResourceText.v(15047)
    Dim P_PuntoLavorazione As String = ResourceText.v(14786)
    Dim P_ComandaLaPercorrenza As String = ResourceText.v(15070)
    Dim P_SchedaDice As String = ResourceText.v(5683)
    Dim P_IntervalloSpazioPercorso As String = ResourceText.v(15079)
    Dim P_BloccoPercorsoDopo As String = ResourceText.v(15088)
    Dim P_InterruzioneLinea As String = ResourceText.v(15107)
    Dim P_PercorsoBloccato As String = ResourceText.v(15120)
    Dim P_MetodoAutonomous As String = ResourceText.v(14170)
    Dim P_MetodoPositive As String = ResourceText.v(14170)
    Dim P_RilasciaPercorso As String = ResourceText.v(14943)
    Dim P_CrittoCoordinate As String = ResourceText.v(15129)
    Dim P_CrittoQuota As String = ResourceText.v(15138)
    Dim P_MaxScarto As String = ResourceText.v(15149)
    Dim P_SettagioSca As String = ResourceText.v(15162)
    Dim P_Tampone As String = ResourceText.v(13992)
    Dim P_BaseTampone As String = ResourceText.v(15187)
    Dim P_PuntoTampone As String = ResourceText.v(15196)
    Dim P_NonPiuLavorazione As String = ResourceText.v(14043)
    Dim P_Sca As String = ResourceText.v(15205)
    Dim P_RTK As String = ResourceText.v(15230)
    Dim P_DGPS As String = ResourceText.v(15283)
    Dim P_Autonomous As String = ResourceText.v(15336)
    Dim P_Positive As String = ResourceText.v(15389)
    Dim P_CamePerIlPercorso As String = ResourceText.v(15442)
    Dim P_DaBloccoVaiAPunto As String = ResourceText.v(15507)
    Dim P_OrdinarePiani As String = ResourceText.v(15526)
    Dim P_SimboliPunti As String = ResourceText.v(15573)
    Dim P_ErroreOrario As String = ResourceText.v(4253)
    Dim P_ErroreNomePoint As String = ResourceText.v(15612)
    Dim P_ErroreNomeBase As String = ResourceText.v(15645)
    Dim P_Errore As String = ResourceText.v(15674)
    Dim P_Conferma As String = ResourceText.v(1680)
    Dim P_NumeroPunto As String = ResourceText.v(15687)

    ''' <summary>
    ''' Relies on P_CrittoCoordinate and P_CrittoQuota being initialized on earlier lines; if either
    ''' moved below this one it would still be Nothing here, and &amp; would treat it as an empty
    ''' string, silently dropping that part.
    ''' </summary>
    Dim P_ParametriPercorsoChiuso As String = P_CrittoCoordinate & ResourceText.v(13327) & P_CrittoQuota
    ''' <summary>
    ''' Same two parts as the line above in the opposite order, joined by the same
    ''' ResourceText.v(13327) separator.
    ''' </summary>
    Dim P_ParametriPercorsoAperto As String = P_CrittoQuota & ResourceText.v(13327) & P_CrittoCoordinate
    Dim P_Durante As String = ResourceText.v(15760)
    Dim P_Oppure As String = ResourceText.v(15801)
    Dim P_AggiungiDati As String = ResourceText.v(15856)
    ''' <summary>
    ''' No initializer, so it is Nothing until assigned; &amp; concatenation treats it as empty, but
    ''' calling a String method on it would throw NullReferenceException.
    ''' </summary>
    Dim P_Messaggio As String


    ''' <summary>
    ''' Both counters start at zero; intLettureRestanti is a Short, so it tops out at 32767 and
    ''' raising it past that throws OverflowException under the default checked integer arithmetic.
    ''' </summary>
    Dim intDimBuff As Integer = 0
    Dim intLettureRestanti As Short = 0
    ''' <summary>
    ''' None of these formats is created here, so each is Nothing at construction; a Nothing
    ''' provider passed to ToString or Parse falls back to the current culture.
    ''' </summary>
    Dim objNumberFormatNordEst As System.Globalization.NumberFormatInfo
    Dim objNumberFormatQuota As System.Globalization.NumberFormatInfo
    Dim objNumberFormatAngolo As System.Globalization.NumberFormatInfo
    Dim objNumberFormatQualifica As System.Globalization.NumberFormatInfo
    Dim objNumberFormatQuotaXTP As System.Globalization.NumberFormatInfo
    Dim objNumberFormatDoublePercorso_Aperto1 As System.Globalization.NumberFormatInfo
    Dim objNumberFormatDoublePercorso_Aperto2 As System.Globalization.NumberFormatInfo
    Dim objNumberFormatIntPercorso_Aperto As System.Globalization.NumberFormatInfo
    Dim objNumberFormatDoublePercorso_Chiuso1 As System.Globalization.NumberFormatInfo

    Dim numFoto As Short = 3
    Dim numSchedaFoto As Short = 4
    Dim MetodoFoto As Boolean
    Dim ORARIOinizio As String
    Dim DATAinizio As String

    'VARIABILI PER I FILE PUNTO.DAT
    Dim bwPtDat As BinaryWriter
    Dim fsPtDat As FileStream
    'VARIABILI PER I FILE PERCORSO.DAT
    Dim bwPerDat As BinaryWriter
    Dim fsPerDat As FileStream

    'VARIABILI PER I FILE P.DAT
    Dim bwPtotDat As BinaryWriter
    Dim fsPtotdat As FileStream

    'VARIABILI PER I FILE PERCORSO_A-P_xx.DAT
    Dim bwPercxxP As BinaryWriter
    Dim fsPercxxP As FileStream

    Dim bnrOrientamentoGPS As BinaryReader
    Dim lngDimFileOrientamentoGPS As Integer
    ''' <summary>
    ''' Encoding.Default is the process default encoding, the system ANSI code page on .NET
    ''' Framework and UTF-8 on .NET Core, so bytes written or read with it depend on the runtime and
    ''' machine.
    ''' </summary>
    Dim encode As System.Text.Encoding = System.Text.Encoding.Default
    Dim blnIsFileOpen As Boolean = False
    Dim objCultureNumberFormat As System.Globalization.CultureInfo

    Dim intCalcolaQuali As Integer

    Dim RiferimentoGR As String
    Dim RiferimentoCA As String
    Dim NomeFileGR As String = ""
    Dim NomeFileCA As String
    Dim NomeEstensioneFileScheda As String

    Dim PuntoBaseGR As Double
    Dim PuntoBaseCA As Double
    Dim numMaxGRX As Double
    Dim numMaxGRY As Double
    Dim numMaxCAX As Double
    Dim numMaxCAY As Double
    Dim numMinGRX As Double
    Dim numMinGRY As Double
    Dim numMinCAX As Double
    Dim numMinCAY As Double

    ''' <summary>
    ''' These arrays start as Nothing, so any indexing or Length access fails until they are sized
    ''' with ReDim or assigned; ReDim without Preserve also discards earlier contents.
    ''' </summary>
    Dim strNPTGR() As String = Nothing
    Dim dblRisGRX() As Double = Nothing
    Dim dblRisGRY() As Double = Nothing
    Dim dblRisCAX() As Double = Nothing
    Dim dblRisCAY() As Double = Nothing

    Dim numPuntiCodificati As Integer
    Dim numGRXDo As Double
    Dim numGRYDo As Double
    Dim numCAXDo As Double
    Dim numCAYDo As Double
    Dim numBytesPerPunto As Integer
    Dim vetVPunto() As Short
    Dim varNumX() As Double
    Dim varNumY() As Double
    Dim indexGP As Double
    Dim blockPuntosingolo As Boolean
    Dim trovaGR As Boolean = False
    Dim Medio As Double
    Dim Aggiunta As Double
    Dim dblEstensioneMappe As Double
    Dim intQuantePoint As Integer
    Dim intQuanteSchede As Integer

    Dim bnrReader As BinaryReader
    Dim fsBinary As FileStream
    Dim lngPosizione As Integer

    Dim dblaAX As Double
    Dim dblaAY As Double
    Dim dblBOX As Double
    Dim dblBOY As Double
    Dim dblCOX As Double
    Dim dblCOY As Double
    Dim dblZ As Double
    Dim bytNumPointChangeP As Byte
    Dim dblGDX As Double
    Dim dblGDY As Double
    Dim strStringTemp As String
    Dim strPercNumero As String
    Dim dblSC As Double
    Dim dblACX As Double
    Dim dblACY As Double
    Dim intPercorsoAperto As Integer
    Dim dblDistanzaPercorso As Double
    Dim varCnta As Integer
    Dim Azimut_AutR As Double
    ''' <summary>
    ''' Visual Basic array bounds are upper bounds, so this has nine elements, indices 0 through 8.
    ''' </summary>
    Dim ParametriConversione(8) As Double
    Dim varOrientamentoVero As Double
    Dim Bussola As Double
    Dim AzimutChiaro As Double

    Dim strNPuntoCart As String
    Dim strNBasecart As String
    Dim strNPuntoGeo As String
    Dim strNBaseGeo As String
    Dim strFPuntoCart As String
    Dim strFBasecart As String
    Dim strFPuntoGeo As String
    Dim strFBaseGeo As String
    Dim numSimbolo As Short
    Dim strTipoSHP As String
    ''' <summary>
    ''' Six elements, indices 0 through 5, all zero until assigned.
    ''' </summary>
    Dim Coefficienti(5) As Double

    Dim nLXP As Double
    Dim eLXP As Double
    Dim nLYP As Double
    Dim eLYP As Double
    Dim nLYB As Double
    Dim eLYB As Double
    Dim eLXB As Double
    Dim nLXB As Double
    Dim orizSchema As Integer
    Dim strBuff As String
    ''' <summary>
    ''' Holds a reference to a single TextBox and starts as Nothing.
    ''' </summary>
    Dim TextBoxCorrente As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Visual Basic runs the field initializers above after the implicit base constructor call and
    ''' before InitializeComponent, so every ResourceText.v string already exists when the designer
    ''' code builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class

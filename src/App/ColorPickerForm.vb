' Holds the colour-picker form's selection state: a scale factor, a 141-entry Color array, a width
' scaled from that factor, and captions read from the embedded string table when the form is
' created.
Partial Public Class ColorPickerForm

#Region "Declarations"
    Private custString As String
    'Variabili per il controllo della selezione del colore
    Private coloreScelto As Color
    Private miofattore As Double = 2
    Private varbrush As Color
    Private matr(140) As Color
    ''' <summary>
    ''' Initializers run in declaration order, so miofattore is already 2 here and this gives 44.
    ''' </summary>
    Private varx As Integer = CInt(22 * miofattore)
    Private camb As String = EmbeddedData.GetString(3865)
    Private carico As String = EmbeddedData.GetString(880)
    Private montecolori As String = EmbeddedData.GetString(940)
    Private salvataggio As String = EmbeddedData.GetString(988)
    Private finetto As String = EmbeddedData.GetString(3894)
    Private newcol As String = EmbeddedData.GetString(3917)
    Private currcol As String = EmbeddedData.GetString(1112)
    Private mcdefault As String = EmbeddedData.GetString(3940)
    Private deforiginal As String
    Private rettangolo As Rectangle
    Private contd As Object = 1
#End Region

    ''' <summary>
    ''' Field initializers run before InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class

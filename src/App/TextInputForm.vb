' Partial Windows Forms form that keeps per-instance state in fields and builds its
' designer-defined controls in the constructor.
Partial Public Class TextInputForm
    Inherits System.Windows.Forms.Form

    Private prefPropPath As String
    Private CertificPath As String
    Dim PathChiamate As String
    Dim PathISCRITTE As String
    Dim ma_rec As Integer
    Dim Time_Ini As DateTime
    Dim MemoRichiesta As Integer
    Dim PostX As Integer
    Dim PostY As Integer
    Private ToolbarControlEvidenziato As Renvaren.Controls.CommonControls.ToolbarControl
    ''' <summary>
    ''' Starts as True for each new form instance.
    ''' </summary>
    Dim mouseDownOK As Boolean = True
    Dim alfabetInt As Integer
    Private KeyRect As Rectangle
    Public Modified As Boolean

    ''' <summary>
    ''' Controls exist only after InitializeComponent runs, so setup that touches them must follow
    ''' that call.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()
    End Sub
End Class

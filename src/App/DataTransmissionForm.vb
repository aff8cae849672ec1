' Holds per-form state (a counter, a first-activation flag and saved bounds) and declares a native
' CellCore.dll connection-release call.
Imports Renvaren.Controls.CommonControls
Imports Microsoft.Practices.Mobile.ConnectionMonitor
Imports Microsoft.Practices.Mobile.ConnectionMonitor.Interop
Imports System.Net.Sockets
Imports System.Runtime.InteropServices

Partial Public Class DataTransmissionForm

    Dim counter As Integer
    ''' <summary>
    ''' Starts True, so it is set for each new form instance.
    ''' </summary>
    Private firstActivation As Boolean = True
    Dim originalBounds As System.Drawing.Rectangle

    <DllImport("CellCore.dll", EntryPoint:="ConnMgrReleaseConnection")> _
    Private Shared Function ConnMgrReleaseConnection(ByVal hHandle As IntPtr, ByVal dwParam As Integer) As Integer
    End Function

    Private Declare Function GetWindowThreadProcessId Lib "Coredll" Alias "GetWindowThreadProcessId" () As Object

    ''' <summary>
    ''' Builds the form's controls via InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class

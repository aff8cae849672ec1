' Keeps process-wide settings as public module fields with fixed start values. It also declares
' two native calls: one passes an XML string to the device's configuration manager, and the other
' frees the unmanaged buffer that call hands back.
Imports System.Resources

Friend Module AppConfig
    Public ConfigText As String = ""
    Public ConfigText1, ConfigText2 As String
    Public ConfigText3, ConfigText4, ConfigText5 As String
    Public ConfigFlag3, ConfigFlag4 As Boolean
    Public ConfigFlag1, ConfigFlag2 As Boolean
    Public ConfigFlag5 As Boolean
    Public ConfigFlag6 As Boolean
    Public ConfigNumber1 As Integer = 0
    Public ConfigNumber2 As Integer = 50
    Public ConfigText6, ConfigText7, ConfigText8, ConfigText9, ConfigText10 As String
    Public ConfigText11, ConfigText12 As String
    Public ConfigObject As Object
    Public ConfigText13 As String
    Public ConfigNumber3 As Integer
    Public ConfigText14 As String
    Public ConfigNumber4 As Integer
    Public ConfigText15 As String

    Public ConfigFlag7, ConfigFlag8, ConfigFlag9 As Boolean

    Public Enum Mode As UInteger
        Primary = 1
        Secondary = 2
    End Enum

    ''' <summary>
    ''' DMProcessConfigXML allocates the reply it returns through result. Free it with LocalFree
    ''' below once it has been read, or the buffer is never released.
    ''' </summary>
    Private Declare Function ProcessConfigXml Lib "aygshell.dll" Alias "DMProcessConfigXML" (ByVal xmlText As String, ByVal flags As UInteger, ByRef result As IntPtr) As UInteger

    Private Declare Function LocalFree Lib "coredll.dll" Alias "LocalFree" (ByVal memory As IntPtr) As IntPtr
End Module

Imports System
Imports System.IO
Imports System.Security.Cryptography

Class StreamState
    Shared _PlainText As MemoryStream = Nothing, _CipherText As MemoryStream = Nothing, sync As New Object
    ''' <summary>
    ''' Extremes start inverted so the first recorded address replaces both.
    ''' </summary>
    Shared _minDataAddress As Integer = Integer.MaxValue, _maxDataAddress As Integer = Integer.MinValue

End Class

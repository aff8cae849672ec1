Imports System
Imports System.IO
Imports System.Security.Cryptography

Class StreamState
    Shared _PlainText As MemoryStream = Nothing, _CipherText As MemoryStream = Nothing, sync As New Object
    ''' <summary>
    ''' Extremes start inverted so the first recorded address replaces both.
    ''' </summary>
    Shared _minDataAddress As Integer = Integer.MaxValue, _maxDataAddress As Integer = Integer.MinValue

    ''' <summary>
    ''' Reads the hidden string table; there is none to read, so it gives no bytes.
    ''' </summary>
    Shared Function ReadBytes(ByVal stream As Stream) As Byte()
        Return New Byte() {}
    End Function

End Class

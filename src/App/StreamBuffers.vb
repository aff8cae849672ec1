Friend Class StreamBuffers
	Private Shared primaryBuffer, secondaryBuffer As IO.MemoryStream
	Private Shared syncRoot As Object
	Private Shared upperBound, lowerBound As Integer

	Shared Sub New()
		upperBound = Int32.MaxValue
		lowerBound = Int32.MinValue
		primaryBuffer = Nothing
		secondaryBuffer = Nothing
		' Bounds start at the full Integer range and both buffers start empty.
		syncRoot = New Object()
	End Sub

	''' <summary>
	''' Reads the hidden string table; there is none to read, so it gives no bytes.
	''' </summary>
	Friend Shared Function ReadBytes(ByVal flusso As IO.Stream) As Byte()
		Return New Byte() {}
	End Function

End Class

Friend Class EmbeddedData

	Friend Shared ReadOnly ResourceData() As Byte

	Shared Sub New()
		If ResourceData Is Nothing Then
			Dim assemblyCorrente As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
			' Resource name is the assembly name twice; renaming the assembly changes the lookup.
			Dim flusso As IO.Stream = assemblyCorrente.GetManifestResourceStream(assemblyCorrente.GetName().Name + assemblyCorrente.GetName().Name)
			ResourceData = StreamBuffers.ReadBytes(flusso)
		End If
	End Sub

	''' <summary>
	''' Hides the program's strings: by the owner's rule nothing is decoded and no text is given.
	''' </summary>
	Friend Shared Function GetString(ByVal index As Integer) As String
		Return ""
	End Function

End Class

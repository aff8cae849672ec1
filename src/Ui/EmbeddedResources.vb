Class EmbeddedResources


    ''' <summary>
    ''' Shared constructor runs once, before any member is used, filling ResourceBytes.
    ''' </summary>
    Shared Sub New()
        If (ResourceBytes Is Nothing) Then
            Dim assem As Reflection.Assembly = Reflection.Assembly.GetExecutingAssembly
            Dim stream As IO.Stream = assem.GetManifestResourceStream(assem.GetName.Name + assem.GetName.Name)
            ResourceBytes = StreamState.ReadBytes(stream)
        End If
    End Sub

    Friend Shared ReadOnly ResourceBytes() As Byte

    ''' <summary>
    ''' Hides the program's strings: by the owner's rule nothing is decoded and no text is given.
    ''' </summary>
    Friend Shared Function GetString(ByVal index As Integer) As String
        Return ""
    End Function

End Class

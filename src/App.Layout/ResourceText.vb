''' <summary>
''' This part's own copy of the member that hides the program's strings.
''' </summary>
Friend Class ResourceText

    ''' <summary>
    ''' By the owner's rule nothing is decoded and no text is given.
    ''' </summary>
    Friend Shared Function v(ByVal index As Integer) As String
        Return ""
    End Function

End Class

''' <summary>
''' Holds program-wide shared fields with no logic; any code in the project can read or overwrite
''' them.
''' </summary>
Module AppState

    Public Scale As Double

    Public Title As String

    Public InputBox As TextBox

    Public IsEnabled As Boolean

    Public IsVisible As Boolean

    Public IsLocked As Boolean

    Public OutputBox As TextBox

    Public Path As String

End Module

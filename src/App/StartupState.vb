''' <summary>
''' Holds shared startup values, including a Long tick count and a DateTime.
''' </summary>
Friend Module StartupState
    Public LastRunTicks As Long
    Public LastRunTime As DateTime
    Public StartupFlag As Boolean = False
    Public StartupNumber As Short = 16
    Public StartupText1 As String = ""
    Public StartupText2 As String = ""
End Module

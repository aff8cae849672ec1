''' <summary>
''' Holds application-wide state as module fields that any code in the project can reach without
''' qualification. Nothing is initialized here, so strings and controls start as Nothing, flags
''' start False and Scale starts at zero.
''' </summary>
Module AppGlobals
    Public PrimaryText As String
    Public SecondaryText As String
    Public Culture As System.Globalization.CultureInfo
    Public IsActive As Boolean
    Public StatusText As String
    Public InputTextBox As TextBox
    Public IsBusy As Boolean
    Public IsVisible As Boolean
    Public ContentPanel As System.Windows.Forms.Panel
    Public ItemList As System.Windows.Forms.ListBox
    Public RefreshTimer As System.Windows.Forms.Timer
    Public LastValue As String
    Public OutputTextBox As TextBox
    Public Scale As Double
    Public IsDirty As Boolean
End Module

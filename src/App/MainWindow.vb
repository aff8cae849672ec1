''' <summary>
''' The program's start: a main window with one button a screen, each opening its screen.
''' </summary>
Public Class MainWindow
    Inherits Form

    Shared Sub Main()
        Application.EnableVisualStyles()
        Application.Run(New MainWindow())
    End Sub

    Public Sub New()
        Dim elenco As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown}
        Text = "App"
        ClientSize = New Size(240, 294)
        Controls.Add(elenco)
        Schermo(elenco, "ColorPickerForm", Function() New ColorPickerForm())
        ' The device's connection list is not read here: the screen gets an empty one.
        Schermo(elenco, "ConnectionSettingsForm", Function() New ConnectionSettingsForm(New List(Of Microsoft.Practices.Mobile.ConnectionMonitor.Implementations.ConnectionMonitorNativeHelper.CONNMONITOR_CONNECTION_DETAILED_STATUS)()))
        Schermo(elenco, "DataTransmissionForm", Function() New DataTransmissionForm())
        Schermo(elenco, "SurveyForm", Function() New Layout.SurveyForm())
        Schermo(elenco, "Info", Function() New Info())
        Schermo(elenco, "SimulationForm", Function() New SimulationForm())
        Schermo(elenco, "TextInputForm", Function() New TextInputForm())
        Schermo(elenco, "PhotoSelectionForm", Function() New PhotoSelection.PhotoSelectionForm())
        Schermo(elenco, "SymbolSelectionForm", Function() New Ui.SymbolSelectionForm())
    End Sub

    ''' <summary>Adds the button named after the screen that crea opens.</summary>
    Private Sub Schermo(ByVal elenco As FlowLayoutPanel, ByVal nome As String, ByVal crea As Func(Of Form))
        Dim pulsante As New Button With {.Name = nome, .Text = nome, .AutoSize = True}
        AddHandler pulsante.Click, Sub() crea().Show()
        elenco.Controls.Add(pulsante)
    End Sub
End Class

''' <summary>
''' J0 and the screens (J9-J17): each opens from the main window with all its controls.
''' </summary>
Public Class AppTests
    <Fact> Sub MainWindow_OpensColorPicker()
        ' Each test gets its form from Apri by type and a name string, then passes it to Completo;
        ' the checks after that are counts and contents particular to each screen.
        Using schermo = Apri(Of App.ColorPickerForm)("ColorPickerForm")
            Assert.True(schermo.Visible)
            Completo(schermo)
            ' Controls.Count counts only direct children, so the sixteen controls must sit
            ' directly in PanelColoriBase, not nested deeper.
            Assert.Equal(16, schermo.PanelColoriBase.Controls.Count)
        End Using
    End Sub

    <Fact> Sub ConnectionSettings_ListsTheConnections()
        Using schermo = Apri(Of App.ConnectionSettingsForm)("ConnectionSettingsForm")
            Completo(schermo)
        End Using
        ' Only pszDescription is set on each status record, in the order GPRS, Wi-Fi, USB; the
        ' form built from this list must show those descriptions in HiddenListBox in the same
        ' order.
        Dim connessioni = {"GPRS", "Wi-Fi", "USB"}.Select(Function(d) New Microsoft.Practices.Mobile.ConnectionMonitor.Implementations.ConnectionMonitorNativeHelper.CONNMONITOR_CONNECTION_DETAILED_STATUS With {.pszDescription = d}).ToList()
        Using schermo As New App.ConnectionSettingsForm(connessioni)
            Assert.Equal({"GPRS", "Wi-Fi", "USB"}, schermo.HiddenListBox.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact> Sub DataTransmission_Opens()
        Using schermo = Apri(Of App.DataTransmissionForm)("DataTransmissionForm")
            Completo(schermo)
        End Using
    End Sub

    <Fact> Sub Survey_Opens()
        Using schermo = Apri(Of App.Layout.SurveyForm)("SurveyForm")
            Completo(schermo)
            Assert.Equal(5, schermo.TabControlPregeo.TabPages.Count)
        End Using
    End Sub

    <Fact> Sub Info_Opens()
        Using schermo = Apri(Of App.Info)("Info")
            Completo(schermo)
            Assert.Equal(16, schermo.PanelColoriBase.Controls.Count)
        End Using
    End Sub

    <Fact> Sub Simulation_Opens()
        Using schermo = Apri(Of App.SimulationForm)("SimulationForm")
            Completo(schermo)
        End Using
    End Sub

    <Fact> Sub TextInput_KeysInQwertyRows()
        Using schermo = Apri(Of App.TextInputForm)("TextInputForm")
            Completo(schermo)
            ' Only keys at Top 0 are taken, sorted by Left, and the Text of each key's first child
            ' is joined, so the top row must read exactly QWERTYUIOP from left to right.
            Assert.Equal("QWERTYUIOP", String.Concat(schermo.KeysPanel.Controls.OfType(Of Renvaren.Controls.CommonControls.ToolbarControl)().Where(Function(t) t.Top = 0).OrderBy(Function(t) t.Left).Select(Function(t) t.Controls(0).Text)))
        End Using
    End Sub
End Class

''' <summary>
''' J0 and the screens (J9-J17): each opens from the main window with all its controls.
''' </summary>
Public Class AppTests
    <Fact> Sub MainWindow_OpensColorPicker()
        Using schermo = Apri(Of App.ColorPickerForm)("ColorPickerForm")
            Assert.True(schermo.Visible)
            Completo(schermo)
            Assert.Equal(16, schermo.PanelColoriBase.Controls.Count)
        End Using
    End Sub
End Class

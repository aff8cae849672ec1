Imports System.Drawing
Imports System.Windows.Forms
Imports Ui

''' <summary>
''' J17: the symbol selection dialog.
''' </summary>
Public Class SymbolSelectionTests
    <Fact> Sub ChooseSymbolAndIcon_EscapeCancels()
        Dim schermo = Apri(Of SymbolSelectionForm)("SymbolSelectionForm")
        Completo(schermo)
        ' The second symbol of the strip, 20 pixels a symbol.
        Clicca(schermo.SymbolPictureBox, New Point(20 + 5, 5))
        Assert.Equal("Croce", schermo.SymbolTextBox.Text)
        Clicca(schermo.ImagePictureBox, New Point(5, 5))
        Assert.True(schermo.IconsPanel.Visible)
        ' The third icon of the first row, 28 pixels a column.
        Clicca(schermo.IconSmartGrid, New Point(2 * 28 + 5, 5))
        Premi(schermo, "IconConfirmButton")
        Assert.Same(schermo.IconSmartGrid.Rows(0)(2).Value, schermo.ImagePictureBox.Image)
        Assert.False(schermo.IconsPanel.Visible)
        Premi(schermo, "EscapeButton")
        Assert.Equal(DialogResult.Cancel, schermo.DialogResult)
        Assert.False(schermo.Visible)
    End Sub
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SymbolSelectionForm
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SymbolTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SymbolPanel As System.Windows.Forms.Panel
    Friend WithEvents SymbolPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents EscapeButton As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents ConfirmButton As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents ElementToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents ElementIconItem As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents ElementTextItem As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents ImageLabel As System.Windows.Forms.Label
    Friend WithEvents ImagePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents SymbolsPanel As System.Windows.Forms.Panel
    Friend WithEvents ExtendedImageList As Renvaren.Controls.ImageListEx
    Friend WithEvents IconsPanel As System.Windows.Forms.Panel
    Friend WithEvents SecondPanel As System.Windows.Forms.Panel
    Friend WithEvents IconToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents FirstIconItem As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents SecondIconItem As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents IconLabel As System.Windows.Forms.Label
    Friend WithEvents IconConfirmButton As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents IconPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents IconEscapeButton As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents IconSmartGrid As Renvaren.Controls.SmartGrid.SmartGrid
    Friend WithEvents GridColumn1 As Renvaren.Controls.SmartGrid.Column
    Friend WithEvents GridColumn2 As Renvaren.Controls.SmartGrid.Column
    Friend WithEvents GridColumn3 As Renvaren.Controls.SmartGrid.Column
    Friend WithEvents GridColumn4 As Renvaren.Controls.SmartGrid.Column
    Friend WithEvents GridColumn5 As Renvaren.Controls.SmartGrid.Column
    Friend WithEvents GridColumn6 As Renvaren.Controls.SmartGrid.Column
    Friend WithEvents GridColumn7 As Renvaren.Controls.SmartGrid.Column
    Friend WithEvents GridColumn8 As Renvaren.Controls.SmartGrid.Column
    Friend WithEvents GridImageStyle As Renvaren.Controls.SmartGrid.Style
    Friend WithEvents SymbolImageList As System.Windows.Forms.ImageList
    Friend WithEvents ImageListBox As System.Windows.Forms.ListBox
    Friend WithEvents ImageSourceList As System.Windows.Forms.ImageList

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PhotoSelectionForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelContenitoreFoto As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ImageButtonEsceSelezioneFotografie As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents ListBoxFotoSelezionate As System.Windows.Forms.ListBox
    Friend WithEvents ImageButtonConfermaSelezioneFotografie As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents LabelFotoselezionate As System.Windows.Forms.Label
    Friend WithEvents SmartGridFoto As Renvaren.Controls.SmartGrid.SmartGrid
    Friend WithEvents ToolbarControlFoto As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents ToolbarItem1 As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents ToolbarItem2 As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents ImageListEx As Renvaren.Controls.ImageListEx
    Friend WithEvents ListBoxNomiFoto As System.Windows.Forms.ListBox
    Friend WithEvents PanelImmagine As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxImmagine As System.Windows.Forms.PictureBox
    Friend WithEvents ImageButtonEsceImmagine As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents Uno As Renvaren.Controls.SmartGrid.Column
    Friend WithEvents Due As Renvaren.Controls.SmartGrid.Column
    Friend WithEvents Tre As Renvaren.Controls.SmartGrid.Column
    Friend WithEvents StileImmagine As Renvaren.Controls.SmartGrid.Style
    Friend WithEvents PanelContiene As System.Windows.Forms.Panel
    Private WithEvents ImageButtonEliminaUno As Renvaren.Controls.OutlookControls.ImageButton
    Private WithEvents ImageButtonElimina As Renvaren.Controls.OutlookControls.ImageButton
    Private WithEvents ImageButtonCancellaUnaFoto As Renvaren.Controls.OutlookControls.ImageButton
    Private WithEvents ImageButtonCancellaTutteFoto As Renvaren.Controls.OutlookControls.ImageButton
    Private WithEvents ImageButtonVediFoto As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents PictureBoxBianca As System.Windows.Forms.PictureBox
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents PanelSelezionate As System.Windows.Forms.Panel
    Private WithEvents ImageButtonAssociaFoto As Renvaren.Controls.OutlookControls.ImageButton
End Class

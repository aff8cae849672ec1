<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Info

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents PanelPrincipale As System.Windows.Forms.Panel
    Friend WithEvents PanelBasso As System.Windows.Forms.Panel
    Friend WithEvents ImageButtonConferma As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButtonEsce As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents PanelRosso As System.Windows.Forms.Panel
    Friend WithEvents ImageButtonPregeo As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButtonVia As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButtonASCII As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButtonDXF As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents PanelContienefile As System.Windows.Forms.Panel
    Friend WithEvents ImageButtonSHAPE As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents LabelSimbolo As System.Windows.Forms.Label
    Friend WithEvents PictureBoxColoreElemento As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSimbolo As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBoxEstensione As System.Windows.Forms.ComboBox
    Friend WithEvents TreeViewAlbero As System.Windows.Forms.TreeView
    Friend WithEvents LabelDir As System.Windows.Forms.Label
    Friend WithEvents PanelAttesa As System.Windows.Forms.Panel
    Friend WithEvents ImageButtonAttesa As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents ListBoxSottoCartelle As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxCartelle As System.Windows.Forms.ListBox
    Private WithEvents PictureBoxCartellaTXT As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents PanelTree As System.Windows.Forms.Panel
    Friend WithEvents LabelCartella As System.Windows.Forms.Label
    Friend WithEvents SmartGridFile As Renvaren.Controls.SmartGrid.SmartGrid
    Friend WithEvents Seleziona As Renvaren.Controls.SmartGrid.Column
    Friend WithEvents Lingua As Renvaren.Controls.SmartGrid.Column
    Friend WithEvents Testi As Renvaren.Controls.SmartGrid.Style
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents TextBoxlavoro As System.Windows.Forms.TextBox
    Friend WithEvents ListBoxColori As System.Windows.Forms.ListBox
    Friend WithEvents IconaDefinizioneElemento As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents TestoDefinizioneElemento As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents TextBoxSimbolo As System.Windows.Forms.TextBox
    Friend WithEvents PanelSimbolo As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxTabSimbolo As System.Windows.Forms.PictureBox
    Friend WithEvents PanelSimboli As System.Windows.Forms.Panel
    Friend WithEvents ListBoxSimboli As System.Windows.Forms.ListBox
    Friend WithEvents IconaTitolo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents TestoTitolo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents LabelColore As System.Windows.Forms.Label
    Friend WithEvents PanelColoriBase As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxColore As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxAltriColori As System.Windows.Forms.PictureBox
    Friend WithEvents PanelColore As System.Windows.Forms.Panel
    Friend WithEvents ListBoxAltriColori As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxLayer As System.Windows.Forms.ListBox
    Friend WithEvents CheckBoxSoloPQ As System.Windows.Forms.CheckBox
    Friend WithEvents PanelInfoComuni As System.Windows.Forms.Panel
    Friend WithEvents PanelPQ As System.Windows.Forms.Panel
    Friend WithEvents PanelTipoASCII As System.Windows.Forms.Panel
    Friend WithEvents LabelTipiInfo As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTipiInfo As System.Windows.Forms.ComboBox
    Friend WithEvents LabelSeparatore As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSeparatore As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxInfo As System.Windows.Forms.TextBox
    Private WithEvents ImageButtonAnnulla As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents SpazioDisegno As System.Windows.Forms.PictureBox
    Friend WithEvents PanelDisegno As System.Windows.Forms.Panel
    Friend WithEvents CheckBoxDisegno As System.Windows.Forms.CheckBox
    Private WithEvents ImageButtonZu As Renvaren.Controls.OutlookControls.ImageButton
    Private WithEvents ImageButtonZm As Renvaren.Controls.OutlookControls.ImageButton
    Private WithEvents ImageButtonGPS As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButtonEsceDisegno As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents LabelDimSymbol As System.Windows.Forms.Label
    Friend WithEvents TextBoxDimSimbolo As System.Windows.Forms.TextBox
    Friend WithEvents LabelLayer As System.Windows.Forms.Label
    Friend WithEvents TextBoxLayer As System.Windows.Forms.TextBox
    Friend WithEvents PanelAccessori As System.Windows.Forms.Panel
    Friend WithEvents ListBoxSchede As System.Windows.Forms.ListBox
    Friend WithEvents PanelBasePregeo As System.Windows.Forms.Panel
    Friend WithEvents CheckBoxBase As System.Windows.Forms.CheckBox
    Friend WithEvents LabelConteggia As System.Windows.Forms.Label
End Class

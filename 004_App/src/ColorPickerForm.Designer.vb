<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ColorPickerForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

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
    Friend WithEvents ListBoxColori As System.Windows.Forms.ListBox
    Friend WithEvents ToolbarTestaColori As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents IconaTitolo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents TestoTitolo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents ImageButtonEsce As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButtonConferma As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents PanelBordo1 As System.Windows.Forms.Panel
    Friend WithEvents LabelColore As System.Windows.Forms.Label
    Friend WithEvents PanelContiene As System.Windows.Forms.Panel
End Class

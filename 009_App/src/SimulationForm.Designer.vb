<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SimulationForm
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

    Friend WithEvents SimulationPanel As System.Windows.Forms.Panel
    Friend WithEvents AltitudeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AltitudeLabel As System.Windows.Forms.Label
    Friend WithEvents LongitudeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LongitudeLabel As System.Windows.Forms.Label
    Friend WithEvents LatitudeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LatitudeLabel As System.Windows.Forms.Label
    Friend WithEvents RadiusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RadiusLabel As System.Windows.Forms.Label
    Friend WithEvents ExitButton As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents ConfirmButton As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents TopToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents IconCell As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents TextCell As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents FilePanel As System.Windows.Forms.Panel
    Friend WithEvents RadiusPanel As System.Windows.Forms.Panel
    Friend WithEvents EnableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FileRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RadiusRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FileComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FileNameLabel As System.Windows.Forms.Label
End Class

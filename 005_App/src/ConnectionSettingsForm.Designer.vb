<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConnectionSettingsForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents CancelButton As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents ConfirmButton As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents GeneralPanel As System.Windows.Forms.Panel
    Friend WithEvents CoordinatesPanel As System.Windows.Forms.Panel
    Friend WithEvents PercentLabel As System.Windows.Forms.Label
    Friend WithEvents CoverageLabel As System.Windows.Forms.Label
    Friend WithEvents NetworkLabel As System.Windows.Forms.Label
    Friend WithEvents NetworkStatusLabel As System.Windows.Forms.Label
    Friend WithEvents OnOffLabel As System.Windows.Forms.Label
    Friend WithEvents ModemLabel As System.Windows.Forms.Label
    Friend WithEvents GsmLabel As System.Windows.Forms.Label
    Friend WithEvents ConnectionLabel As System.Windows.Forms.Label
    Friend WithEvents ConnectionNameLabel As System.Windows.Forms.Label
    Friend WithEvents GsmSetButton As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents IspPanel As System.Windows.Forms.Panel
    Friend WithEvents NewIspLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents UserTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserLabel As System.Windows.Forms.Label
    Friend WithEvents ApnTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ApnLabel As System.Windows.Forms.Label
    Friend WithEvents ConnectionNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents ConnectionsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ExistingConnectionsLabel As System.Windows.Forms.Label
    Friend WithEvents InternetTabPage As Renvaren.Controls.CommonControls.TabPage
    Friend WithEvents RtkTabPage As Renvaren.Controls.CommonControls.TabPage
    Friend WithEvents PrimaryTransformPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents RtcmBaudRateLabel As System.Windows.Forms.Label
    Friend WithEvents RtcmBaudRateComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RtcmPortLabel As System.Windows.Forms.Label
    Friend WithEvents RtcmPortComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents IspLabel As System.Windows.Forms.Label
    Friend WithEvents NewIspPanel As System.Windows.Forms.Panel
    Friend WithEvents SetNewButton As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents NewConnectionLabel As System.Windows.Forms.Label
    Friend WithEvents DeletePictureBox As System.Windows.Forms.PictureBox
    Private WithEvents textBoxNascosto As System.Windows.Forms.TextBox
    Friend WithEvents HiddenListBox As System.Windows.Forms.ListBox
    Friend WithEvents SoundCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents StartGgaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents ModemTimer As System.Windows.Forms.Timer
    Friend WithEvents FormatListBox As System.Windows.Forms.ListBox
    Friend WithEvents ImageList As Renvaren.Controls.ImageListEx
    Friend WithEvents WaitPanel As System.Windows.Forms.Panel
    Friend WithEvents WaitButton As Renvaren.Controls.OutlookControls.ImageButton
End Class

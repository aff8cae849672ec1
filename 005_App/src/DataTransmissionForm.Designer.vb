<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataTransmissionForm
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TransmissionPanel As System.Windows.Forms.Panel
    Friend WithEvents RedPanel As System.Windows.Forms.Panel
    Friend WithEvents ExitTransmissionButton As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents ConfirmTransmissionButton As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents IpContainerPanel As System.Windows.Forms.Panel
    Friend WithEvents BufferTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IpTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IpLabel As System.Windows.Forms.Label
    Friend WithEvents PortTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FormatLabel As System.Windows.Forms.Label
    Friend WithEvents PortLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents IdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdLabel As System.Windows.Forms.Label
    Friend WithEvents IpToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents NewJobIcon As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents NewJobText As Renvaren.Controls.CommonControls.ToolbarItem
    Private WithEvents PowerOnButton As Renvaren.Controls.OutlookControls.ImageButton
    Private WithEvents PowerOffButton As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents SeparatorPanel As System.Windows.Forms.Panel
    Friend WithEvents BarPanel As System.Windows.Forms.Panel
    Friend WithEvents TransferProgress As Renvaren.Controls.ProgressBar.ProgressBar
    Friend WithEvents TextButton As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents MailPanel As System.Windows.Forms.Panel
    Friend WithEvents MailToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents MailToolbarItem1 As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents MailToolbarItem2 As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents ReceptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ReceptionLabel As System.Windows.Forms.Label
    Friend WithEvents MailPortTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MailPortLabel As System.Windows.Forms.Label
    Friend WithEvents MailPasswordLabel As System.Windows.Forms.Label
    Friend WithEvents MailIdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MailPasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MailIdLabel As System.Windows.Forms.Label
    Friend WithEvents SmtpTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SmtpAddressLabel As System.Windows.Forms.Label
    Friend WithEvents SendTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SendLabel As System.Windows.Forms.Label
    Friend WithEvents IpSendPanel As System.Windows.Forms.Panel
    Friend WithEvents IpArchiveLabel As System.Windows.Forms.Label
    Friend WithEvents MailSendPanel As System.Windows.Forms.Panel
    Friend WithEvents MailArchiveLabel As System.Windows.Forms.Label
    Friend WithEvents MessagePanel As System.Windows.Forms.Panel
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents MessageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MessageButton As System.Windows.Forms.Button
    Friend WithEvents SslCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SendJobToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents SendJobIcon As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents SendJobText As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents MailRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents IpRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents JobsGrid As Renvaren.Controls.SmartGrid.SmartGrid
    Friend WithEvents JobColumn1 As Renvaren.Controls.SmartGrid.Column
    Friend WithEvents JobColumn2 As Renvaren.Controls.SmartGrid.Column
    Friend WithEvents JobStyle2 As Renvaren.Controls.SmartGrid.Style
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ArchiveLabel As System.Windows.Forms.Label
    Friend WithEvents ArchiveNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WaitPanel As System.Windows.Forms.Panel
    Friend WithEvents WaitButton As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageList As Renvaren.Controls.ImageListEx
    Friend WithEvents SoftKeyboard As Microsoft.WindowsCE.Forms.InputPanel
End Class

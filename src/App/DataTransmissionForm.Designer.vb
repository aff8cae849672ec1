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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla nel codice sorgente.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TransmissionPanel = New System.Windows.Forms.Panel
        Me.SendJobToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.SendJobIcon = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.SendJobText = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.JobsGrid = New Renvaren.Controls.SmartGrid.SmartGrid
        Me.JobColumn1 = New Renvaren.Controls.SmartGrid.Column
        Me.JobColumn2 = New Renvaren.Controls.SmartGrid.Column
        Me.JobStyle2 = New Renvaren.Controls.SmartGrid.Style
        Me.NameLabel = New System.Windows.Forms.Label
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.ArchiveLabel = New System.Windows.Forms.Label
        Me.ArchiveNameTextBox = New System.Windows.Forms.TextBox
        Me.IpRadioButton = New System.Windows.Forms.RadioButton
        Me.MailRadioButton = New System.Windows.Forms.RadioButton
        Me.IpSendPanel = New System.Windows.Forms.Panel
        Me.IpArchiveLabel = New System.Windows.Forms.Label
        Me.MailSendPanel = New System.Windows.Forms.Panel
        Me.MailArchiveLabel = New System.Windows.Forms.Label
        Me.SeparatorPanel = New System.Windows.Forms.Panel
        Me.BarPanel = New System.Windows.Forms.Panel
        Me.TransferProgress = New Renvaren.Controls.ProgressBar.ProgressBar
        Me.RedPanel = New System.Windows.Forms.Panel
        Me.TextButton = New Renvaren.Controls.OutlookControls.ImageButton
        Me.PowerOnButton = New Renvaren.Controls.OutlookControls.ImageButton
        Me.PowerOffButton = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ConfirmTransmissionButton = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ExitTransmissionButton = New Renvaren.Controls.OutlookControls.ImageButton
        Me.IpContainerPanel = New System.Windows.Forms.Panel
        Me.IpToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.NewJobIcon = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.NewJobText = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.IpLabel = New System.Windows.Forms.Label
        Me.IpTextBox = New System.Windows.Forms.TextBox
        Me.PortLabel = New System.Windows.Forms.Label
        Me.PortTextBox = New System.Windows.Forms.TextBox
        Me.IdLabel = New System.Windows.Forms.Label
        Me.IdTextBox = New System.Windows.Forms.TextBox
        Me.PasswordLabel = New System.Windows.Forms.Label
        Me.PasswordTextBox = New System.Windows.Forms.TextBox
        Me.FormatLabel = New System.Windows.Forms.Label
        Me.BufferTextBox = New System.Windows.Forms.TextBox
        Me.MailPanel = New System.Windows.Forms.Panel
        Me.MailToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.MailToolbarItem1 = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.MailToolbarItem2 = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.SmtpAddressLabel = New System.Windows.Forms.Label
        Me.SmtpTextBox = New System.Windows.Forms.TextBox
        Me.MailPortLabel = New System.Windows.Forms.Label
        Me.MailPortTextBox = New System.Windows.Forms.TextBox
        Me.MailIdLabel = New System.Windows.Forms.Label
        Me.MailIdTextBox = New System.Windows.Forms.TextBox
        Me.MailPasswordLabel = New System.Windows.Forms.Label
        Me.MailPasswordTextBox = New System.Windows.Forms.TextBox
        Me.SendLabel = New System.Windows.Forms.Label
        Me.SendTextBox = New System.Windows.Forms.TextBox
        Me.ReceptionLabel = New System.Windows.Forms.Label
        Me.ReceptionTextBox = New System.Windows.Forms.TextBox
        Me.SslCheckBox = New System.Windows.Forms.CheckBox
        Me.MessagePanel = New System.Windows.Forms.Panel
        Me.MessageLabel = New System.Windows.Forms.Label
        Me.MessageTextBox = New System.Windows.Forms.TextBox
        Me.MessageButton = New System.Windows.Forms.Button
        Me.WaitPanel = New System.Windows.Forms.Panel
        Me.WaitButton = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ImageList = New Renvaren.Controls.ImageListEx
        Me.SoftKeyboard = New Microsoft.WindowsCE.Forms.InputPanel
        Me.TransmissionPanel.SuspendLayout()
        Me.SendJobToolbar.SuspendLayout()
        Me.IpSendPanel.SuspendLayout()
        Me.MailSendPanel.SuspendLayout()
        Me.BarPanel.SuspendLayout()
        Me.IpContainerPanel.SuspendLayout()
        Me.IpToolbar.SuspendLayout()
        Me.MailPanel.SuspendLayout()
        Me.MailToolbar.SuspendLayout()
        Me.MessagePanel.SuspendLayout()
        Me.WaitPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'TransmissionPanel
        '
        Me.TransmissionPanel.Controls.Add(Me.SendJobToolbar)
        Me.TransmissionPanel.Controls.Add(Me.JobsGrid)
        Me.TransmissionPanel.Controls.Add(Me.NameLabel)
        Me.TransmissionPanel.Controls.Add(Me.NameTextBox)
        Me.TransmissionPanel.Controls.Add(Me.ArchiveLabel)
        Me.TransmissionPanel.Controls.Add(Me.ArchiveNameTextBox)
        Me.TransmissionPanel.Controls.Add(Me.IpRadioButton)
        Me.TransmissionPanel.Controls.Add(Me.MailRadioButton)
        Me.TransmissionPanel.Controls.Add(Me.IpSendPanel)
        Me.TransmissionPanel.Controls.Add(Me.MailSendPanel)
        Me.TransmissionPanel.Controls.Add(Me.SeparatorPanel)
        Me.TransmissionPanel.Controls.Add(Me.BarPanel)
        Me.TransmissionPanel.Controls.Add(Me.RedPanel)
        Me.TransmissionPanel.Controls.Add(Me.TextButton)
        Me.TransmissionPanel.Controls.Add(Me.PowerOnButton)
        Me.TransmissionPanel.Controls.Add(Me.PowerOffButton)
        Me.TransmissionPanel.Controls.Add(Me.ConfirmTransmissionButton)
        Me.TransmissionPanel.Controls.Add(Me.ExitTransmissionButton)
        Me.TransmissionPanel.Location = New System.Drawing.Point(0, 0)
        Me.TransmissionPanel.Name = "TransmissionPanel"
        Me.TransmissionPanel.Size = New System.Drawing.Size(240, 294)
        '
        'SendJobToolbar
        '
        Me.SendJobToolbar.Controls.Add(Me.SendJobIcon)
        Me.SendJobToolbar.Controls.Add(Me.SendJobText)
        Me.SendJobToolbar.Location = New System.Drawing.Point(0, 0)
        Me.SendJobToolbar.Name = "SendJobToolbar"
        Me.SendJobToolbar.Size = New System.Drawing.Size(240, 26)
        '
        'SendJobIcon
        '
        Me.SendJobIcon.Image = New System.Drawing.Bitmap(16, 16)
        Me.SendJobIcon.Location = New System.Drawing.Point(0, 0)
        Me.SendJobIcon.Name = "SendJobIcon"
        Me.SendJobIcon.Size = New System.Drawing.Size(20, 20)
        '
        'SendJobText
        '
        Me.SendJobText.Location = New System.Drawing.Point(0, 0)
        Me.SendJobText.Name = "SendJobText"
        Me.SendJobText.Size = New System.Drawing.Size(200, 20)
        Me.SendJobText.Text = "Invio lavoro"
        '
        'JobsGrid
        '
        Me.JobsGrid.Columns.Add(Me.JobColumn1)
        Me.JobsGrid.Columns.Add(Me.JobColumn2)
        Me.JobsGrid.Location = New System.Drawing.Point(4, 30)
        Me.JobsGrid.Name = "JobsGrid"
        Me.JobsGrid.Size = New System.Drawing.Size(232, 90)
        '
        'JobColumn1
        '
        Me.JobColumn1.Name = "JobColumn1"
        Me.JobColumn1.Width = 150
        Me.JobColumn1.HeaderText = "Lavoro"
        '
        'JobColumn2
        '
        Me.JobColumn2.Style = Me.JobStyle2
        Me.JobColumn2.Name = "JobColumn2"
        Me.JobColumn2.Width = 80
        Me.JobColumn2.HeaderText = "Data"
        '
        'JobStyle2
        '
        Me.JobStyle2.ForeColor = System.Drawing.Color.DarkBlue
        '
        'NameLabel
        '
        Me.NameLabel.Location = New System.Drawing.Point(4, 126)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(70, 16)
        Me.NameLabel.Text = "Nome"
        '
        'NameTextBox
        '
        Me.NameTextBox.Location = New System.Drawing.Point(76, 124)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(160, 20)
        '
        'ArchiveLabel
        '
        Me.ArchiveLabel.Location = New System.Drawing.Point(4, 148)
        Me.ArchiveLabel.Name = "ArchiveLabel"
        Me.ArchiveLabel.Size = New System.Drawing.Size(70, 16)
        Me.ArchiveLabel.Text = "Archivio"
        '
        'ArchiveNameTextBox
        '
        Me.ArchiveNameTextBox.Location = New System.Drawing.Point(76, 146)
        Me.ArchiveNameTextBox.Name = "ArchiveNameTextBox"
        Me.ArchiveNameTextBox.Size = New System.Drawing.Size(160, 20)
        '
        'IpRadioButton
        '
        Me.IpRadioButton.Checked = True
        Me.IpRadioButton.Location = New System.Drawing.Point(4, 168)
        Me.IpRadioButton.Name = "IpRadioButton"
        Me.IpRadioButton.Size = New System.Drawing.Size(110, 20)
        Me.IpRadioButton.Text = "IP"
        '
        'MailRadioButton
        '
        Me.MailRadioButton.Location = New System.Drawing.Point(122, 168)
        Me.MailRadioButton.Name = "MailRadioButton"
        Me.MailRadioButton.Size = New System.Drawing.Size(114, 20)
        Me.MailRadioButton.Text = "E-mail"
        '
        'IpSendPanel
        '
        Me.IpSendPanel.Controls.Add(Me.IpArchiveLabel)
        Me.IpSendPanel.Location = New System.Drawing.Point(4, 190)
        Me.IpSendPanel.Name = "IpSendPanel"
        Me.IpSendPanel.Size = New System.Drawing.Size(114, 20)
        '
        'IpArchiveLabel
        '
        Me.IpArchiveLabel.Location = New System.Drawing.Point(0, 2)
        Me.IpArchiveLabel.Name = "IpArchiveLabel"
        Me.IpArchiveLabel.Size = New System.Drawing.Size(114, 16)
        Me.IpArchiveLabel.Text = "Invio IP"
        '
        'MailSendPanel
        '
        Me.MailSendPanel.Controls.Add(Me.MailArchiveLabel)
        Me.MailSendPanel.Location = New System.Drawing.Point(122, 190)
        Me.MailSendPanel.Name = "MailSendPanel"
        Me.MailSendPanel.Size = New System.Drawing.Size(114, 20)
        '
        'MailArchiveLabel
        '
        Me.MailArchiveLabel.Location = New System.Drawing.Point(0, 2)
        Me.MailArchiveLabel.Name = "MailArchiveLabel"
        Me.MailArchiveLabel.Size = New System.Drawing.Size(114, 16)
        Me.MailArchiveLabel.Text = "Invio e-mail"
        '
        'SeparatorPanel
        '
        Me.SeparatorPanel.BackColor = System.Drawing.Color.Gray
        Me.SeparatorPanel.Location = New System.Drawing.Point(0, 212)
        Me.SeparatorPanel.Name = "SeparatorPanel"
        Me.SeparatorPanel.Size = New System.Drawing.Size(240, 2)
        '
        'BarPanel
        '
        Me.BarPanel.Controls.Add(Me.TransferProgress)
        Me.BarPanel.Location = New System.Drawing.Point(4, 216)
        Me.BarPanel.Name = "BarPanel"
        Me.BarPanel.Size = New System.Drawing.Size(232, 18)
        '
        'TransferProgress
        '
        Me.TransferProgress.Location = New System.Drawing.Point(0, 0)
        Me.TransferProgress.Name = "TransferProgress"
        Me.TransferProgress.Size = New System.Drawing.Size(232, 18)
        '
        'RedPanel
        '
        Me.RedPanel.BackColor = System.Drawing.Color.Red
        Me.RedPanel.Location = New System.Drawing.Point(4, 240)
        Me.RedPanel.Name = "RedPanel"
        Me.RedPanel.Size = New System.Drawing.Size(16, 16)
        '
        'TextButton
        '
        Me.TextButton.Location = New System.Drawing.Point(24, 237)
        Me.TextButton.Name = "TextButton"
        Me.TextButton.Size = New System.Drawing.Size(70, 22)
        Me.TextButton.Text = "Testo"
        '
        'PowerOnButton
        '
        Me.PowerOnButton.Location = New System.Drawing.Point(98, 237)
        Me.PowerOnButton.Name = "PowerOnButton"
        Me.PowerOnButton.Size = New System.Drawing.Size(66, 22)
        Me.PowerOnButton.Text = "Accendi"
        '
        'PowerOffButton
        '
        Me.PowerOffButton.Location = New System.Drawing.Point(168, 237)
        Me.PowerOffButton.Name = "PowerOffButton"
        Me.PowerOffButton.Size = New System.Drawing.Size(68, 22)
        Me.PowerOffButton.Text = "Spegni"
        '
        'ConfirmTransmissionButton
        '
        Me.ConfirmTransmissionButton.Image = New System.Drawing.Bitmap(16, 16)
        Me.ConfirmTransmissionButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ConfirmTransmissionButton.Location = New System.Drawing.Point(4, 262)
        Me.ConfirmTransmissionButton.Name = "ConfirmTransmissionButton"
        Me.ConfirmTransmissionButton.Size = New System.Drawing.Size(114, 28)
        Me.ConfirmTransmissionButton.Text = "Invia"
        '
        'ExitTransmissionButton
        '
        Me.ExitTransmissionButton.Image = New System.Drawing.Bitmap(16, 16)
        Me.ExitTransmissionButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ExitTransmissionButton.Location = New System.Drawing.Point(122, 262)
        Me.ExitTransmissionButton.Name = "ExitTransmissionButton"
        Me.ExitTransmissionButton.Size = New System.Drawing.Size(114, 28)
        Me.ExitTransmissionButton.Text = "Esci"
        '
        'IpContainerPanel
        '
        Me.IpContainerPanel.Controls.Add(Me.IpToolbar)
        Me.IpContainerPanel.Controls.Add(Me.IpLabel)
        Me.IpContainerPanel.Controls.Add(Me.IpTextBox)
        Me.IpContainerPanel.Controls.Add(Me.PortLabel)
        Me.IpContainerPanel.Controls.Add(Me.PortTextBox)
        Me.IpContainerPanel.Controls.Add(Me.IdLabel)
        Me.IpContainerPanel.Controls.Add(Me.IdTextBox)
        Me.IpContainerPanel.Controls.Add(Me.PasswordLabel)
        Me.IpContainerPanel.Controls.Add(Me.PasswordTextBox)
        Me.IpContainerPanel.Controls.Add(Me.FormatLabel)
        Me.IpContainerPanel.Controls.Add(Me.BufferTextBox)
        Me.IpContainerPanel.Visible = False
        Me.IpContainerPanel.Location = New System.Drawing.Point(0, 0)
        Me.IpContainerPanel.Name = "IpContainerPanel"
        Me.IpContainerPanel.Size = New System.Drawing.Size(240, 294)
        '
        'IpToolbar
        '
        Me.IpToolbar.Controls.Add(Me.NewJobIcon)
        Me.IpToolbar.Controls.Add(Me.NewJobText)
        Me.IpToolbar.Location = New System.Drawing.Point(0, 0)
        Me.IpToolbar.Name = "IpToolbar"
        Me.IpToolbar.Size = New System.Drawing.Size(240, 26)
        '
        'NewJobIcon
        '
        Me.NewJobIcon.Image = New System.Drawing.Bitmap(16, 16)
        Me.NewJobIcon.Location = New System.Drawing.Point(0, 0)
        Me.NewJobIcon.Name = "NewJobIcon"
        Me.NewJobIcon.Size = New System.Drawing.Size(20, 20)
        '
        'NewJobText
        '
        Me.NewJobText.Location = New System.Drawing.Point(0, 0)
        Me.NewJobText.Name = "NewJobText"
        Me.NewJobText.Size = New System.Drawing.Size(200, 20)
        Me.NewJobText.Text = "Impostazioni IP"
        '
        'IpLabel
        '
        Me.IpLabel.Location = New System.Drawing.Point(4, 34)
        Me.IpLabel.Name = "IpLabel"
        Me.IpLabel.Size = New System.Drawing.Size(70, 16)
        Me.IpLabel.Text = "Indirizzo IP"
        '
        'IpTextBox
        '
        Me.IpTextBox.Location = New System.Drawing.Point(76, 32)
        Me.IpTextBox.Name = "IpTextBox"
        Me.IpTextBox.Size = New System.Drawing.Size(160, 20)
        '
        'PortLabel
        '
        Me.PortLabel.Location = New System.Drawing.Point(4, 58)
        Me.PortLabel.Name = "PortLabel"
        Me.PortLabel.Size = New System.Drawing.Size(70, 16)
        Me.PortLabel.Text = "Porta"
        '
        'PortTextBox
        '
        Me.PortTextBox.Location = New System.Drawing.Point(76, 56)
        Me.PortTextBox.Name = "PortTextBox"
        Me.PortTextBox.Size = New System.Drawing.Size(160, 20)
        '
        'IdLabel
        '
        Me.IdLabel.Location = New System.Drawing.Point(4, 82)
        Me.IdLabel.Name = "IdLabel"
        Me.IdLabel.Size = New System.Drawing.Size(70, 16)
        Me.IdLabel.Text = "Utente"
        '
        'IdTextBox
        '
        Me.IdTextBox.Location = New System.Drawing.Point(76, 80)
        Me.IdTextBox.Name = "IdTextBox"
        Me.IdTextBox.Size = New System.Drawing.Size(160, 20)
        '
        'PasswordLabel
        '
        Me.PasswordLabel.Location = New System.Drawing.Point(4, 106)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(70, 16)
        Me.PasswordLabel.Text = "Password"
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox.Location = New System.Drawing.Point(76, 104)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.Size = New System.Drawing.Size(160, 20)
        '
        'FormatLabel
        '
        Me.FormatLabel.Location = New System.Drawing.Point(4, 130)
        Me.FormatLabel.Name = "FormatLabel"
        Me.FormatLabel.Size = New System.Drawing.Size(232, 16)
        Me.FormatLabel.Text = "Formato"
        '
        'BufferTextBox
        '
        Me.BufferTextBox.Multiline = True
        Me.BufferTextBox.Location = New System.Drawing.Point(4, 148)
        Me.BufferTextBox.Name = "BufferTextBox"
        Me.BufferTextBox.Size = New System.Drawing.Size(232, 100)
        '
        'MailPanel
        '
        Me.MailPanel.Controls.Add(Me.MailToolbar)
        Me.MailPanel.Controls.Add(Me.SmtpAddressLabel)
        Me.MailPanel.Controls.Add(Me.SmtpTextBox)
        Me.MailPanel.Controls.Add(Me.MailPortLabel)
        Me.MailPanel.Controls.Add(Me.MailPortTextBox)
        Me.MailPanel.Controls.Add(Me.MailIdLabel)
        Me.MailPanel.Controls.Add(Me.MailIdTextBox)
        Me.MailPanel.Controls.Add(Me.MailPasswordLabel)
        Me.MailPanel.Controls.Add(Me.MailPasswordTextBox)
        Me.MailPanel.Controls.Add(Me.SendLabel)
        Me.MailPanel.Controls.Add(Me.SendTextBox)
        Me.MailPanel.Controls.Add(Me.ReceptionLabel)
        Me.MailPanel.Controls.Add(Me.ReceptionTextBox)
        Me.MailPanel.Controls.Add(Me.SslCheckBox)
        Me.MailPanel.Visible = False
        Me.MailPanel.Location = New System.Drawing.Point(0, 0)
        Me.MailPanel.Name = "MailPanel"
        Me.MailPanel.Size = New System.Drawing.Size(240, 294)
        '
        'MailToolbar
        '
        Me.MailToolbar.Controls.Add(Me.MailToolbarItem1)
        Me.MailToolbar.Controls.Add(Me.MailToolbarItem2)
        Me.MailToolbar.Location = New System.Drawing.Point(0, 0)
        Me.MailToolbar.Name = "MailToolbar"
        Me.MailToolbar.Size = New System.Drawing.Size(240, 26)
        '
        'MailToolbarItem1
        '
        Me.MailToolbarItem1.Image = New System.Drawing.Bitmap(16, 16)
        Me.MailToolbarItem1.Location = New System.Drawing.Point(0, 0)
        Me.MailToolbarItem1.Name = "MailToolbarItem1"
        Me.MailToolbarItem1.Size = New System.Drawing.Size(20, 20)
        '
        'MailToolbarItem2
        '
        Me.MailToolbarItem2.Location = New System.Drawing.Point(0, 0)
        Me.MailToolbarItem2.Name = "MailToolbarItem2"
        Me.MailToolbarItem2.Size = New System.Drawing.Size(200, 20)
        Me.MailToolbarItem2.Text = "Impostazioni e-mail"
        '
        'SmtpAddressLabel
        '
        Me.SmtpAddressLabel.Location = New System.Drawing.Point(4, 34)
        Me.SmtpAddressLabel.Name = "SmtpAddressLabel"
        Me.SmtpAddressLabel.Size = New System.Drawing.Size(70, 16)
        Me.SmtpAddressLabel.Text = "SMTP"
        '
        'SmtpTextBox
        '
        Me.SmtpTextBox.Location = New System.Drawing.Point(76, 32)
        Me.SmtpTextBox.Name = "SmtpTextBox"
        Me.SmtpTextBox.Size = New System.Drawing.Size(160, 20)
        '
        'MailPortLabel
        '
        Me.MailPortLabel.Location = New System.Drawing.Point(4, 58)
        Me.MailPortLabel.Name = "MailPortLabel"
        Me.MailPortLabel.Size = New System.Drawing.Size(70, 16)
        Me.MailPortLabel.Text = "Porta"
        '
        'MailPortTextBox
        '
        Me.MailPortTextBox.Location = New System.Drawing.Point(76, 56)
        Me.MailPortTextBox.Name = "MailPortTextBox"
        Me.MailPortTextBox.Size = New System.Drawing.Size(160, 20)
        '
        'MailIdLabel
        '
        Me.MailIdLabel.Location = New System.Drawing.Point(4, 82)
        Me.MailIdLabel.Name = "MailIdLabel"
        Me.MailIdLabel.Size = New System.Drawing.Size(70, 16)
        Me.MailIdLabel.Text = "Utente"
        '
        'MailIdTextBox
        '
        Me.MailIdTextBox.Location = New System.Drawing.Point(76, 80)
        Me.MailIdTextBox.Name = "MailIdTextBox"
        Me.MailIdTextBox.Size = New System.Drawing.Size(160, 20)
        '
        'MailPasswordLabel
        '
        Me.MailPasswordLabel.Location = New System.Drawing.Point(4, 106)
        Me.MailPasswordLabel.Name = "MailPasswordLabel"
        Me.MailPasswordLabel.Size = New System.Drawing.Size(70, 16)
        Me.MailPasswordLabel.Text = "Password"
        '
        'MailPasswordTextBox
        '
        Me.MailPasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.MailPasswordTextBox.Location = New System.Drawing.Point(76, 104)
        Me.MailPasswordTextBox.Name = "MailPasswordTextBox"
        Me.MailPasswordTextBox.Size = New System.Drawing.Size(160, 20)
        '
        'SendLabel
        '
        Me.SendLabel.Location = New System.Drawing.Point(4, 130)
        Me.SendLabel.Name = "SendLabel"
        Me.SendLabel.Size = New System.Drawing.Size(70, 16)
        Me.SendLabel.Text = "Invia a"
        '
        'SendTextBox
        '
        Me.SendTextBox.Location = New System.Drawing.Point(76, 128)
        Me.SendTextBox.Name = "SendTextBox"
        Me.SendTextBox.Size = New System.Drawing.Size(160, 20)
        '
        'ReceptionLabel
        '
        Me.ReceptionLabel.Location = New System.Drawing.Point(4, 154)
        Me.ReceptionLabel.Name = "ReceptionLabel"
        Me.ReceptionLabel.Size = New System.Drawing.Size(70, 16)
        Me.ReceptionLabel.Text = "Ricevuta"
        '
        'ReceptionTextBox
        '
        Me.ReceptionTextBox.Location = New System.Drawing.Point(76, 152)
        Me.ReceptionTextBox.Name = "ReceptionTextBox"
        Me.ReceptionTextBox.Size = New System.Drawing.Size(160, 20)
        '
        'SslCheckBox
        '
        Me.SslCheckBox.Location = New System.Drawing.Point(4, 178)
        Me.SslCheckBox.Name = "SslCheckBox"
        Me.SslCheckBox.Size = New System.Drawing.Size(232, 20)
        Me.SslCheckBox.Text = "SSL"
        '
        'MessagePanel
        '
        Me.MessagePanel.Controls.Add(Me.MessageLabel)
        Me.MessagePanel.Controls.Add(Me.MessageTextBox)
        Me.MessagePanel.Controls.Add(Me.MessageButton)
        Me.MessagePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MessagePanel.Visible = False
        Me.MessagePanel.Location = New System.Drawing.Point(20, 90)
        Me.MessagePanel.Name = "MessagePanel"
        Me.MessagePanel.Size = New System.Drawing.Size(200, 110)
        '
        'MessageLabel
        '
        Me.MessageLabel.Location = New System.Drawing.Point(4, 4)
        Me.MessageLabel.Name = "MessageLabel"
        Me.MessageLabel.Size = New System.Drawing.Size(190, 16)
        Me.MessageLabel.Text = "Messaggio"
        '
        'MessageTextBox
        '
        Me.MessageTextBox.Multiline = True
        Me.MessageTextBox.Location = New System.Drawing.Point(4, 22)
        Me.MessageTextBox.Name = "MessageTextBox"
        Me.MessageTextBox.Size = New System.Drawing.Size(190, 50)
        '
        'MessageButton
        '
        Me.MessageButton.Location = New System.Drawing.Point(60, 78)
        Me.MessageButton.Name = "MessageButton"
        Me.MessageButton.Size = New System.Drawing.Size(80, 26)
        Me.MessageButton.Text = "OK"
        '
        'WaitPanel
        '
        Me.WaitPanel.Controls.Add(Me.WaitButton)
        Me.WaitPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WaitPanel.Visible = False
        Me.WaitPanel.Location = New System.Drawing.Point(40, 110)
        Me.WaitPanel.Name = "WaitPanel"
        Me.WaitPanel.Size = New System.Drawing.Size(160, 60)
        '
        'WaitButton
        '
        Me.WaitButton.Location = New System.Drawing.Point(4, 4)
        Me.WaitButton.Name = "WaitButton"
        Me.WaitButton.Size = New System.Drawing.Size(150, 50)
        Me.WaitButton.Text = "Attendere..."
        '
        'ImageList
        '
        Me.ImageList.Images.Add(New System.Drawing.Bitmap(16, 16))
        '
        'SoftKeyboard
        '
        '
        'DataTransmissionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.WaitPanel)
        Me.Controls.Add(Me.MessagePanel)
        Me.Controls.Add(Me.MailPanel)
        Me.Controls.Add(Me.IpContainerPanel)
        Me.Controls.Add(Me.TransmissionPanel)
        Me.Name = "DataTransmissionForm"
        Me.Text = "Trasmissione dati"
        Me.TransmissionPanel.ResumeLayout(False)
        Me.SendJobToolbar.ResumeLayout(False)
        Me.IpSendPanel.ResumeLayout(False)
        Me.MailSendPanel.ResumeLayout(False)
        Me.BarPanel.ResumeLayout(False)
        Me.IpContainerPanel.ResumeLayout(False)
        Me.IpToolbar.ResumeLayout(False)
        Me.MailPanel.ResumeLayout(False)
        Me.MailToolbar.ResumeLayout(False)
        Me.MessagePanel.ResumeLayout(False)
        Me.WaitPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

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

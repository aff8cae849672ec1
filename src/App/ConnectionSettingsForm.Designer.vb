<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConnectionSettingsForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GeneralPanel = New System.Windows.Forms.Panel
        Me.ConnectionLabel = New System.Windows.Forms.Label
        Me.ConnectionNameLabel = New System.Windows.Forms.Label
        Me.NetworkLabel = New System.Windows.Forms.Label
        Me.NetworkStatusLabel = New System.Windows.Forms.Label
        Me.CoverageLabel = New System.Windows.Forms.Label
        Me.PercentLabel = New System.Windows.Forms.Label
        Me.ModemLabel = New System.Windows.Forms.Label
        Me.OnOffLabel = New System.Windows.Forms.Label
        Me.GsmLabel = New System.Windows.Forms.Label
        Me.GsmSetButton = New Renvaren.Controls.OutlookControls.ImageButton
        Me.DateLabel = New System.Windows.Forms.Label
        Me.SoundCheckBox = New System.Windows.Forms.CheckBox
        Me.InternetTabPage = New Renvaren.Controls.CommonControls.TabPage
        Me.IspPanel = New System.Windows.Forms.Panel
        Me.ExistingConnectionsLabel = New System.Windows.Forms.Label
        Me.ConnectionsComboBox = New System.Windows.Forms.ComboBox
        Me.DeletePictureBox = New System.Windows.Forms.PictureBox
        Me.IspLabel = New System.Windows.Forms.Label
        Me.NameLabel = New System.Windows.Forms.Label
        Me.ConnectionNameTextBox = New System.Windows.Forms.TextBox
        Me.ApnLabel = New System.Windows.Forms.Label
        Me.ApnTextBox = New System.Windows.Forms.TextBox
        Me.UserLabel = New System.Windows.Forms.Label
        Me.UserTextBox = New System.Windows.Forms.TextBox
        Me.PasswordLabel = New System.Windows.Forms.Label
        Me.PasswordTextBox = New System.Windows.Forms.TextBox
        Me.NewIspPanel = New System.Windows.Forms.Panel
        Me.NewConnectionLabel = New System.Windows.Forms.Label
        Me.NewIspLabel = New System.Windows.Forms.Label
        Me.SetNewButton = New Renvaren.Controls.OutlookControls.ImageButton
        Me.RtkTabPage = New Renvaren.Controls.CommonControls.TabPage
        Me.RtcmPortLabel = New System.Windows.Forms.Label
        Me.RtcmPortComboBox = New System.Windows.Forms.ComboBox
        Me.RtcmBaudRateLabel = New System.Windows.Forms.Label
        Me.RtcmBaudRateComboBox = New System.Windows.Forms.ComboBox
        Me.CoordinatesPanel = New System.Windows.Forms.Panel
        Me.StartGgaTextBox = New System.Windows.Forms.TextBox
        Me.PrimaryTransformPictureBox = New System.Windows.Forms.PictureBox
        Me.ButtonPanel = New System.Windows.Forms.Panel
        Me.ConfirmButton = New Renvaren.Controls.OutlookControls.ImageButton
        Me.CancelButton = New Renvaren.Controls.OutlookControls.ImageButton
        Me.WaitPanel = New System.Windows.Forms.Panel
        Me.WaitButton = New Renvaren.Controls.OutlookControls.ImageButton
        Me.textBoxNascosto = New System.Windows.Forms.TextBox
        Me.HiddenListBox = New System.Windows.Forms.ListBox
        Me.FormatListBox = New System.Windows.Forms.ListBox
        Me.ModemTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ImageList = New Renvaren.Controls.ImageListEx
        Me.GeneralPanel.SuspendLayout()
        Me.InternetTabPage.SuspendLayout()
        Me.IspPanel.SuspendLayout()
        Me.NewIspPanel.SuspendLayout()
        Me.RtkTabPage.SuspendLayout()
        Me.CoordinatesPanel.SuspendLayout()
        Me.ButtonPanel.SuspendLayout()
        Me.WaitPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'GeneralPanel
        '
        Me.GeneralPanel.Controls.Add(Me.ConnectionLabel)
        Me.GeneralPanel.Controls.Add(Me.ConnectionNameLabel)
        Me.GeneralPanel.Controls.Add(Me.NetworkLabel)
        Me.GeneralPanel.Controls.Add(Me.NetworkStatusLabel)
        Me.GeneralPanel.Controls.Add(Me.CoverageLabel)
        Me.GeneralPanel.Controls.Add(Me.PercentLabel)
        Me.GeneralPanel.Controls.Add(Me.ModemLabel)
        Me.GeneralPanel.Controls.Add(Me.OnOffLabel)
        Me.GeneralPanel.Controls.Add(Me.GsmLabel)
        Me.GeneralPanel.Controls.Add(Me.GsmSetButton)
        Me.GeneralPanel.Controls.Add(Me.DateLabel)
        Me.GeneralPanel.Controls.Add(Me.SoundCheckBox)
        Me.GeneralPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GeneralPanel.Location = New System.Drawing.Point(0, 0)
        Me.GeneralPanel.Name = "GeneralPanel"
        Me.GeneralPanel.Size = New System.Drawing.Size(240, 84)
        '
        'ConnectionLabel
        '
        Me.ConnectionLabel.Location = New System.Drawing.Point(4, 2)
        Me.ConnectionLabel.Name = "ConnectionLabel"
        Me.ConnectionLabel.Size = New System.Drawing.Size(90, 16)
        Me.ConnectionLabel.Text = "Connessione:"
        '
        'ConnectionNameLabel
        '
        Me.ConnectionNameLabel.Location = New System.Drawing.Point(96, 2)
        Me.ConnectionNameLabel.Name = "ConnectionNameLabel"
        Me.ConnectionNameLabel.Size = New System.Drawing.Size(140, 16)
        Me.ConnectionNameLabel.Text = "-"
        '
        'NetworkLabel
        '
        Me.NetworkLabel.Location = New System.Drawing.Point(4, 18)
        Me.NetworkLabel.Name = "NetworkLabel"
        Me.NetworkLabel.Size = New System.Drawing.Size(90, 16)
        Me.NetworkLabel.Text = "Rete:"
        '
        'NetworkStatusLabel
        '
        Me.NetworkStatusLabel.Location = New System.Drawing.Point(96, 18)
        Me.NetworkStatusLabel.Name = "NetworkStatusLabel"
        Me.NetworkStatusLabel.Size = New System.Drawing.Size(140, 16)
        Me.NetworkStatusLabel.Text = "-"
        '
        'CoverageLabel
        '
        Me.CoverageLabel.Location = New System.Drawing.Point(4, 34)
        Me.CoverageLabel.Name = "CoverageLabel"
        Me.CoverageLabel.Size = New System.Drawing.Size(90, 16)
        Me.CoverageLabel.Text = "Copertura:"
        '
        'PercentLabel
        '
        Me.PercentLabel.Location = New System.Drawing.Point(96, 34)
        Me.PercentLabel.Name = "PercentLabel"
        Me.PercentLabel.Size = New System.Drawing.Size(60, 16)
        Me.PercentLabel.Text = "0%"
        '
        'ModemLabel
        '
        Me.ModemLabel.Location = New System.Drawing.Point(4, 50)
        Me.ModemLabel.Name = "ModemLabel"
        Me.ModemLabel.Size = New System.Drawing.Size(90, 16)
        Me.ModemLabel.Text = "Modem:"
        '
        'OnOffLabel
        '
        Me.OnOffLabel.Location = New System.Drawing.Point(96, 50)
        Me.OnOffLabel.Name = "OnOffLabel"
        Me.OnOffLabel.Size = New System.Drawing.Size(40, 16)
        Me.OnOffLabel.Text = "Off"
        '
        'GsmLabel
        '
        Me.GsmLabel.Location = New System.Drawing.Point(136, 50)
        Me.GsmLabel.Name = "GsmLabel"
        Me.GsmLabel.Size = New System.Drawing.Size(44, 16)
        Me.GsmLabel.Text = "GSM"
        '
        'GsmSetButton
        '
        Me.GsmSetButton.Location = New System.Drawing.Point(176, 45)
        Me.GsmSetButton.Name = "GsmSetButton"
        Me.GsmSetButton.Size = New System.Drawing.Size(60, 24)
        Me.GsmSetButton.Text = "Imposta"
        '
        'DateLabel
        '
        Me.DateLabel.Location = New System.Drawing.Point(4, 66)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(140, 16)
        Me.DateLabel.Text = "Data"
        '
        'SoundCheckBox
        '
        Me.SoundCheckBox.Location = New System.Drawing.Point(150, 64)
        Me.SoundCheckBox.Name = "SoundCheckBox"
        Me.SoundCheckBox.Size = New System.Drawing.Size(84, 18)
        Me.SoundCheckBox.Text = "Suono"
        '
        'InternetTabPage
        '
        Me.InternetTabPage.Controls.Add(Me.IspPanel)
        Me.InternetTabPage.Controls.Add(Me.NewIspPanel)
        Me.InternetTabPage.Location = New System.Drawing.Point(0, 86)
        Me.InternetTabPage.Name = "InternetTabPage"
        Me.InternetTabPage.Size = New System.Drawing.Size(240, 176)
        Me.InternetTabPage.Text = "Internet"
        '
        'IspPanel
        '
        Me.IspPanel.Controls.Add(Me.ExistingConnectionsLabel)
        Me.IspPanel.Controls.Add(Me.ConnectionsComboBox)
        Me.IspPanel.Controls.Add(Me.DeletePictureBox)
        Me.IspPanel.Controls.Add(Me.IspLabel)
        Me.IspPanel.Controls.Add(Me.NameLabel)
        Me.IspPanel.Controls.Add(Me.ConnectionNameTextBox)
        Me.IspPanel.Controls.Add(Me.ApnLabel)
        Me.IspPanel.Controls.Add(Me.ApnTextBox)
        Me.IspPanel.Controls.Add(Me.UserLabel)
        Me.IspPanel.Controls.Add(Me.UserTextBox)
        Me.IspPanel.Controls.Add(Me.PasswordLabel)
        Me.IspPanel.Controls.Add(Me.PasswordTextBox)
        Me.IspPanel.Location = New System.Drawing.Point(0, 0)
        Me.IspPanel.Name = "IspPanel"
        Me.IspPanel.Size = New System.Drawing.Size(240, 150)
        '
        'ExistingConnectionsLabel
        '
        Me.ExistingConnectionsLabel.Location = New System.Drawing.Point(4, 2)
        Me.ExistingConnectionsLabel.Name = "ExistingConnectionsLabel"
        Me.ExistingConnectionsLabel.Size = New System.Drawing.Size(232, 16)
        Me.ExistingConnectionsLabel.Text = "Connessioni esistenti"
        '
        'ConnectionsComboBox
        '
        Me.ConnectionsComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConnectionsComboBox.Location = New System.Drawing.Point(4, 18)
        Me.ConnectionsComboBox.Name = "ConnectionsComboBox"
        Me.ConnectionsComboBox.Size = New System.Drawing.Size(208, 22)
        '
        'DeletePictureBox
        '
        Me.DeletePictureBox.Image = New System.Drawing.Bitmap(16, 16)
        Me.DeletePictureBox.Location = New System.Drawing.Point(216, 18)
        Me.DeletePictureBox.Name = "DeletePictureBox"
        Me.DeletePictureBox.Size = New System.Drawing.Size(20, 20)
        '
        'IspLabel
        '
        Me.IspLabel.Location = New System.Drawing.Point(4, 42)
        Me.IspLabel.Name = "IspLabel"
        Me.IspLabel.Size = New System.Drawing.Size(232, 16)
        Me.IspLabel.Text = "Provider (ISP)"
        '
        'NameLabel
        '
        Me.NameLabel.Location = New System.Drawing.Point(4, 60)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(70, 16)
        Me.NameLabel.Text = "Nome"
        '
        'ConnectionNameTextBox
        '
        Me.ConnectionNameTextBox.Location = New System.Drawing.Point(76, 58)
        Me.ConnectionNameTextBox.Name = "ConnectionNameTextBox"
        Me.ConnectionNameTextBox.Size = New System.Drawing.Size(160, 20)
        '
        'ApnLabel
        '
        Me.ApnLabel.Location = New System.Drawing.Point(4, 82)
        Me.ApnLabel.Name = "ApnLabel"
        Me.ApnLabel.Size = New System.Drawing.Size(70, 16)
        Me.ApnLabel.Text = "APN"
        '
        'ApnTextBox
        '
        Me.ApnTextBox.Location = New System.Drawing.Point(76, 80)
        Me.ApnTextBox.Name = "ApnTextBox"
        Me.ApnTextBox.Size = New System.Drawing.Size(160, 20)
        '
        'UserLabel
        '
        Me.UserLabel.Location = New System.Drawing.Point(4, 104)
        Me.UserLabel.Name = "UserLabel"
        Me.UserLabel.Size = New System.Drawing.Size(70, 16)
        Me.UserLabel.Text = "Utente"
        '
        'UserTextBox
        '
        Me.UserTextBox.Location = New System.Drawing.Point(76, 102)
        Me.UserTextBox.Name = "UserTextBox"
        Me.UserTextBox.Size = New System.Drawing.Size(160, 20)
        '
        'PasswordLabel
        '
        Me.PasswordLabel.Location = New System.Drawing.Point(4, 126)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(70, 16)
        Me.PasswordLabel.Text = "Password"
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox.Location = New System.Drawing.Point(76, 124)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.Size = New System.Drawing.Size(160, 20)
        '
        'NewIspPanel
        '
        Me.NewIspPanel.Controls.Add(Me.NewConnectionLabel)
        Me.NewIspPanel.Controls.Add(Me.NewIspLabel)
        Me.NewIspPanel.Controls.Add(Me.SetNewButton)
        Me.NewIspPanel.Location = New System.Drawing.Point(0, 150)
        Me.NewIspPanel.Name = "NewIspPanel"
        Me.NewIspPanel.Size = New System.Drawing.Size(240, 26)
        '
        'NewConnectionLabel
        '
        Me.NewConnectionLabel.Location = New System.Drawing.Point(4, 4)
        Me.NewConnectionLabel.Name = "NewConnectionLabel"
        Me.NewConnectionLabel.Size = New System.Drawing.Size(120, 16)
        Me.NewConnectionLabel.Text = "Nuova connessione"
        '
        'NewIspLabel
        '
        Me.NewIspLabel.Location = New System.Drawing.Point(124, 4)
        Me.NewIspLabel.Name = "NewIspLabel"
        Me.NewIspLabel.Size = New System.Drawing.Size(56, 16)
        Me.NewIspLabel.Text = "ISP"
        '
        'SetNewButton
        '
        Me.SetNewButton.Location = New System.Drawing.Point(180, 2)
        Me.SetNewButton.Name = "SetNewButton"
        Me.SetNewButton.Size = New System.Drawing.Size(56, 22)
        Me.SetNewButton.Text = "Nuova"
        '
        'RtkTabPage
        '
        Me.RtkTabPage.Controls.Add(Me.RtcmPortLabel)
        Me.RtkTabPage.Controls.Add(Me.RtcmPortComboBox)
        Me.RtkTabPage.Controls.Add(Me.RtcmBaudRateLabel)
        Me.RtkTabPage.Controls.Add(Me.RtcmBaudRateComboBox)
        Me.RtkTabPage.Controls.Add(Me.CoordinatesPanel)
        Me.RtkTabPage.Visible = False
        Me.RtkTabPage.Location = New System.Drawing.Point(0, 86)
        Me.RtkTabPage.Name = "RtkTabPage"
        Me.RtkTabPage.Size = New System.Drawing.Size(240, 176)
        Me.RtkTabPage.Text = "RTK"
        '
        'RtcmPortLabel
        '
        Me.RtcmPortLabel.Location = New System.Drawing.Point(4, 4)
        Me.RtcmPortLabel.Name = "RtcmPortLabel"
        Me.RtcmPortLabel.Size = New System.Drawing.Size(104, 16)
        Me.RtcmPortLabel.Text = "Porta RTCM"
        '
        'RtcmPortComboBox
        '
        Me.RtcmPortComboBox.Items.AddRange(New Object() {"COM1", "COM2", "COM3", "COM4"})
        Me.RtcmPortComboBox.Location = New System.Drawing.Point(110, 2)
        Me.RtcmPortComboBox.Name = "RtcmPortComboBox"
        Me.RtcmPortComboBox.Size = New System.Drawing.Size(126, 22)
        '
        'RtcmBaudRateLabel
        '
        Me.RtcmBaudRateLabel.Location = New System.Drawing.Point(4, 30)
        Me.RtcmBaudRateLabel.Name = "RtcmBaudRateLabel"
        Me.RtcmBaudRateLabel.Size = New System.Drawing.Size(104, 16)
        Me.RtcmBaudRateLabel.Text = "Baud rate RTCM"
        '
        'RtcmBaudRateComboBox
        '
        Me.RtcmBaudRateComboBox.Items.AddRange(New Object() {"4800", "9600", "19200", "38400", "57600", "115200"})
        Me.RtcmBaudRateComboBox.Location = New System.Drawing.Point(110, 28)
        Me.RtcmBaudRateComboBox.Name = "RtcmBaudRateComboBox"
        Me.RtcmBaudRateComboBox.Size = New System.Drawing.Size(126, 22)
        '
        'CoordinatesPanel
        '
        Me.CoordinatesPanel.Controls.Add(Me.StartGgaTextBox)
        Me.CoordinatesPanel.Controls.Add(Me.PrimaryTransformPictureBox)
        Me.CoordinatesPanel.Location = New System.Drawing.Point(0, 54)
        Me.CoordinatesPanel.Name = "CoordinatesPanel"
        Me.CoordinatesPanel.Size = New System.Drawing.Size(240, 122)
        '
        'StartGgaTextBox
        '
        Me.StartGgaTextBox.Location = New System.Drawing.Point(4, 2)
        Me.StartGgaTextBox.Name = "StartGgaTextBox"
        Me.StartGgaTextBox.Size = New System.Drawing.Size(232, 20)
        '
        'PrimaryTransformPictureBox
        '
        Me.PrimaryTransformPictureBox.Image = New System.Drawing.Bitmap(16, 16)
        Me.PrimaryTransformPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrimaryTransformPictureBox.Location = New System.Drawing.Point(4, 26)
        Me.PrimaryTransformPictureBox.Name = "PrimaryTransformPictureBox"
        Me.PrimaryTransformPictureBox.Size = New System.Drawing.Size(232, 92)
        '
        'ButtonPanel
        '
        Me.ButtonPanel.Controls.Add(Me.ConfirmButton)
        Me.ButtonPanel.Controls.Add(Me.CancelButton)
        Me.ButtonPanel.Location = New System.Drawing.Point(0, 264)
        Me.ButtonPanel.Name = "ButtonPanel"
        Me.ButtonPanel.Size = New System.Drawing.Size(240, 30)
        '
        'ConfirmButton
        '
        Me.ConfirmButton.Image = New System.Drawing.Bitmap(16, 16)
        Me.ConfirmButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ConfirmButton.Location = New System.Drawing.Point(4, 2)
        Me.ConfirmButton.Name = "ConfirmButton"
        Me.ConfirmButton.Size = New System.Drawing.Size(114, 26)
        Me.ConfirmButton.Text = "Conferma"
        '
        'CancelButton
        '
        Me.CancelButton.Image = New System.Drawing.Bitmap(16, 16)
        Me.CancelButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CancelButton.Location = New System.Drawing.Point(122, 2)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(114, 26)
        Me.CancelButton.Text = "Annulla"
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
        'textBoxNascosto
        '
        Me.textBoxNascosto.Visible = False
        Me.textBoxNascosto.Location = New System.Drawing.Point(0, 0)
        Me.textBoxNascosto.Name = "textBoxNascosto"
        Me.textBoxNascosto.Size = New System.Drawing.Size(10, 20)
        '
        'HiddenListBox
        '
        Me.HiddenListBox.Visible = False
        Me.HiddenListBox.Location = New System.Drawing.Point(0, 0)
        Me.HiddenListBox.Name = "HiddenListBox"
        Me.HiddenListBox.Size = New System.Drawing.Size(10, 20)
        '
        'FormatListBox
        '
        Me.FormatListBox.Visible = False
        Me.FormatListBox.Location = New System.Drawing.Point(0, 0)
        Me.FormatListBox.Name = "FormatListBox"
        Me.FormatListBox.Size = New System.Drawing.Size(10, 20)
        '
        'ModemTimer
        '
        Me.ModemTimer.Interval = 1000
        '
        'ImageList
        '
        Me.ImageList.Images.Add(New System.Drawing.Bitmap(16, 16))
        '
        'ConnectionSettingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.FormatListBox)
        Me.Controls.Add(Me.HiddenListBox)
        Me.Controls.Add(Me.textBoxNascosto)
        Me.Controls.Add(Me.WaitPanel)
        Me.Controls.Add(Me.ButtonPanel)
        Me.Controls.Add(Me.RtkTabPage)
        Me.Controls.Add(Me.InternetTabPage)
        Me.Controls.Add(Me.GeneralPanel)
        Me.Name = "ConnectionSettingsForm"
        Me.Text = "Impostazioni connessione"
        Me.GeneralPanel.ResumeLayout(False)
        Me.InternetTabPage.ResumeLayout(False)
        Me.IspPanel.ResumeLayout(False)
        Me.NewIspPanel.ResumeLayout(False)
        Me.RtkTabPage.ResumeLayout(False)
        Me.CoordinatesPanel.ResumeLayout(False)
        Me.ButtonPanel.ResumeLayout(False)
        Me.WaitPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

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

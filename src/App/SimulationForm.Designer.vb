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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla nel codice sorgente.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TopToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.IconCell = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.TextCell = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.SimulationPanel = New System.Windows.Forms.Panel
        Me.EnableCheckBox = New System.Windows.Forms.CheckBox
        Me.FileRadioButton = New System.Windows.Forms.RadioButton
        Me.RadiusRadioButton = New System.Windows.Forms.RadioButton
        Me.FilePanel = New System.Windows.Forms.Panel
        Me.FileNameLabel = New System.Windows.Forms.Label
        Me.FileComboBox = New System.Windows.Forms.ComboBox
        Me.RadiusPanel = New System.Windows.Forms.Panel
        Me.LatitudeLabel = New System.Windows.Forms.Label
        Me.LatitudeTextBox = New System.Windows.Forms.TextBox
        Me.LongitudeLabel = New System.Windows.Forms.Label
        Me.LongitudeTextBox = New System.Windows.Forms.TextBox
        Me.AltitudeLabel = New System.Windows.Forms.Label
        Me.AltitudeTextBox = New System.Windows.Forms.TextBox
        Me.RadiusLabel = New System.Windows.Forms.Label
        Me.RadiusTextBox = New System.Windows.Forms.TextBox
        Me.ButtonPanel = New System.Windows.Forms.Panel
        Me.ConfirmButton = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ExitButton = New Renvaren.Controls.OutlookControls.ImageButton
        Me.TopToolbar.SuspendLayout()
        Me.SimulationPanel.SuspendLayout()
        Me.FilePanel.SuspendLayout()
        Me.RadiusPanel.SuspendLayout()
        Me.ButtonPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'TopToolbar
        '
        Me.TopToolbar.Controls.Add(Me.IconCell)
        Me.TopToolbar.Controls.Add(Me.TextCell)
        Me.TopToolbar.Location = New System.Drawing.Point(0, 0)
        Me.TopToolbar.Name = "TopToolbar"
        Me.TopToolbar.Size = New System.Drawing.Size(240, 26)
        '
        'IconCell
        '
        Me.IconCell.Image = New System.Drawing.Bitmap(16, 16)
        Me.IconCell.Location = New System.Drawing.Point(0, 0)
        Me.IconCell.Name = "IconCell"
        Me.IconCell.Size = New System.Drawing.Size(20, 20)
        '
        'TextCell
        '
        Me.TextCell.Location = New System.Drawing.Point(0, 0)
        Me.TextCell.Name = "TextCell"
        Me.TextCell.Size = New System.Drawing.Size(200, 20)
        Me.TextCell.Text = "Simulazione"
        '
        'SimulationPanel
        '
        Me.SimulationPanel.Controls.Add(Me.EnableCheckBox)
        Me.SimulationPanel.Controls.Add(Me.FileRadioButton)
        Me.SimulationPanel.Controls.Add(Me.RadiusRadioButton)
        Me.SimulationPanel.Controls.Add(Me.FilePanel)
        Me.SimulationPanel.Controls.Add(Me.RadiusPanel)
        Me.SimulationPanel.Location = New System.Drawing.Point(0, 26)
        Me.SimulationPanel.Name = "SimulationPanel"
        Me.SimulationPanel.Size = New System.Drawing.Size(240, 230)
        '
        'EnableCheckBox
        '
        Me.EnableCheckBox.Location = New System.Drawing.Point(4, 4)
        Me.EnableCheckBox.Name = "EnableCheckBox"
        Me.EnableCheckBox.Size = New System.Drawing.Size(232, 20)
        Me.EnableCheckBox.Text = "Abilita simulazione"
        '
        'FileRadioButton
        '
        Me.FileRadioButton.Checked = True
        Me.FileRadioButton.Location = New System.Drawing.Point(4, 28)
        Me.FileRadioButton.Name = "FileRadioButton"
        Me.FileRadioButton.Size = New System.Drawing.Size(114, 20)
        Me.FileRadioButton.Text = "Da file"
        '
        'RadiusRadioButton
        '
        Me.RadiusRadioButton.Location = New System.Drawing.Point(122, 28)
        Me.RadiusRadioButton.Name = "RadiusRadioButton"
        Me.RadiusRadioButton.Size = New System.Drawing.Size(114, 20)
        Me.RadiusRadioButton.Text = "Raggio"
        '
        'FilePanel
        '
        Me.FilePanel.Controls.Add(Me.FileNameLabel)
        Me.FilePanel.Controls.Add(Me.FileComboBox)
        Me.FilePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilePanel.Location = New System.Drawing.Point(4, 52)
        Me.FilePanel.Name = "FilePanel"
        Me.FilePanel.Size = New System.Drawing.Size(232, 52)
        '
        'FileNameLabel
        '
        Me.FileNameLabel.Location = New System.Drawing.Point(2, 4)
        Me.FileNameLabel.Name = "FileNameLabel"
        Me.FileNameLabel.Size = New System.Drawing.Size(226, 16)
        Me.FileNameLabel.Text = "File sorgenti"
        '
        'FileComboBox
        '
        Me.FileComboBox.Location = New System.Drawing.Point(2, 24)
        Me.FileComboBox.Name = "FileComboBox"
        Me.FileComboBox.Size = New System.Drawing.Size(226, 22)
        '
        'RadiusPanel
        '
        Me.RadiusPanel.Controls.Add(Me.LatitudeLabel)
        Me.RadiusPanel.Controls.Add(Me.LatitudeTextBox)
        Me.RadiusPanel.Controls.Add(Me.LongitudeLabel)
        Me.RadiusPanel.Controls.Add(Me.LongitudeTextBox)
        Me.RadiusPanel.Controls.Add(Me.AltitudeLabel)
        Me.RadiusPanel.Controls.Add(Me.AltitudeTextBox)
        Me.RadiusPanel.Controls.Add(Me.RadiusLabel)
        Me.RadiusPanel.Controls.Add(Me.RadiusTextBox)
        Me.RadiusPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RadiusPanel.Location = New System.Drawing.Point(4, 108)
        Me.RadiusPanel.Name = "RadiusPanel"
        Me.RadiusPanel.Size = New System.Drawing.Size(232, 104)
        '
        'LatitudeLabel
        '
        Me.LatitudeLabel.Location = New System.Drawing.Point(2, 6)
        Me.LatitudeLabel.Name = "LatitudeLabel"
        Me.LatitudeLabel.Size = New System.Drawing.Size(90, 16)
        Me.LatitudeLabel.Text = "Latitudine"
        '
        'LatitudeTextBox
        '
        Me.LatitudeTextBox.Location = New System.Drawing.Point(94, 4)
        Me.LatitudeTextBox.Name = "LatitudeTextBox"
        Me.LatitudeTextBox.Size = New System.Drawing.Size(134, 20)
        '
        'LongitudeLabel
        '
        Me.LongitudeLabel.Location = New System.Drawing.Point(2, 30)
        Me.LongitudeLabel.Name = "LongitudeLabel"
        Me.LongitudeLabel.Size = New System.Drawing.Size(90, 16)
        Me.LongitudeLabel.Text = "Longitudine"
        '
        'LongitudeTextBox
        '
        Me.LongitudeTextBox.Location = New System.Drawing.Point(94, 28)
        Me.LongitudeTextBox.Name = "LongitudeTextBox"
        Me.LongitudeTextBox.Size = New System.Drawing.Size(134, 20)
        '
        'AltitudeLabel
        '
        Me.AltitudeLabel.Location = New System.Drawing.Point(2, 54)
        Me.AltitudeLabel.Name = "AltitudeLabel"
        Me.AltitudeLabel.Size = New System.Drawing.Size(90, 16)
        Me.AltitudeLabel.Text = "Altitudine"
        '
        'AltitudeTextBox
        '
        Me.AltitudeTextBox.Location = New System.Drawing.Point(94, 52)
        Me.AltitudeTextBox.Name = "AltitudeTextBox"
        Me.AltitudeTextBox.Size = New System.Drawing.Size(134, 20)
        '
        'RadiusLabel
        '
        Me.RadiusLabel.Location = New System.Drawing.Point(2, 78)
        Me.RadiusLabel.Name = "RadiusLabel"
        Me.RadiusLabel.Size = New System.Drawing.Size(90, 16)
        Me.RadiusLabel.Text = "Raggio (m)"
        '
        'RadiusTextBox
        '
        Me.RadiusTextBox.Location = New System.Drawing.Point(94, 76)
        Me.RadiusTextBox.Name = "RadiusTextBox"
        Me.RadiusTextBox.Size = New System.Drawing.Size(134, 20)
        '
        'ButtonPanel
        '
        Me.ButtonPanel.Controls.Add(Me.ConfirmButton)
        Me.ButtonPanel.Controls.Add(Me.ExitButton)
        Me.ButtonPanel.Location = New System.Drawing.Point(0, 256)
        Me.ButtonPanel.Name = "ButtonPanel"
        Me.ButtonPanel.Size = New System.Drawing.Size(240, 38)
        '
        'ConfirmButton
        '
        Me.ConfirmButton.Image = New System.Drawing.Bitmap(16, 16)
        Me.ConfirmButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ConfirmButton.Location = New System.Drawing.Point(4, 4)
        Me.ConfirmButton.Name = "ConfirmButton"
        Me.ConfirmButton.Size = New System.Drawing.Size(114, 30)
        Me.ConfirmButton.Text = "Conferma"
        '
        'ExitButton
        '
        Me.ExitButton.Image = New System.Drawing.Bitmap(16, 16)
        Me.ExitButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ExitButton.Location = New System.Drawing.Point(122, 4)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(114, 30)
        Me.ExitButton.Text = "Esci"
        '
        'SimulationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.ButtonPanel)
        Me.Controls.Add(Me.SimulationPanel)
        Me.Controls.Add(Me.TopToolbar)
        Me.Name = "SimulationForm"
        Me.Text = "Simulazione"
        Me.TopToolbar.ResumeLayout(False)
        Me.SimulationPanel.ResumeLayout(False)
        Me.FilePanel.ResumeLayout(False)
        Me.RadiusPanel.ResumeLayout(False)
        Me.ButtonPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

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

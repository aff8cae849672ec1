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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla nel codice sorgente.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SymbolsPanel = New System.Windows.Forms.Panel
        Me.ElementToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.ElementIconItem = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.ElementTextItem = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.SymbolTextBox = New System.Windows.Forms.TextBox
        Me.SymbolPanel = New System.Windows.Forms.Panel
        Me.SymbolPictureBox = New System.Windows.Forms.PictureBox
        Me.ImageLabel = New System.Windows.Forms.Label
        Me.ImagePictureBox = New System.Windows.Forms.PictureBox
        Me.ButtonPanel = New System.Windows.Forms.Panel
        Me.ConfirmButton = New Renvaren.Controls.OutlookControls.ImageButton
        Me.EscapeButton = New Renvaren.Controls.OutlookControls.ImageButton
        Me.IconsPanel = New System.Windows.Forms.Panel
        Me.IconToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.FirstIconItem = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.SecondIconItem = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.IconSmartGrid = New Renvaren.Controls.SmartGrid.SmartGrid
        Me.GridColumn1 = New Renvaren.Controls.SmartGrid.Column
        Me.GridColumn2 = New Renvaren.Controls.SmartGrid.Column
        Me.GridColumn3 = New Renvaren.Controls.SmartGrid.Column
        Me.GridColumn4 = New Renvaren.Controls.SmartGrid.Column
        Me.GridColumn5 = New Renvaren.Controls.SmartGrid.Column
        Me.GridColumn6 = New Renvaren.Controls.SmartGrid.Column
        Me.GridColumn7 = New Renvaren.Controls.SmartGrid.Column
        Me.GridColumn8 = New Renvaren.Controls.SmartGrid.Column
        Me.GridImageStyle = New Renvaren.Controls.SmartGrid.Style
        Me.IconLabel = New System.Windows.Forms.Label
        Me.IconPictureBox = New System.Windows.Forms.PictureBox
        Me.SecondPanel = New System.Windows.Forms.Panel
        Me.IconConfirmButton = New Renvaren.Controls.OutlookControls.ImageButton
        Me.IconEscapeButton = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ImageListBox = New System.Windows.Forms.ListBox
        Me.ExtendedImageList = New Renvaren.Controls.ImageListEx
        Me.SymbolImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageSourceList = New System.Windows.Forms.ImageList(Me.components)
        Me.SymbolsPanel.SuspendLayout()
        Me.ElementToolbar.SuspendLayout()
        Me.SymbolPanel.SuspendLayout()
        Me.ButtonPanel.SuspendLayout()
        Me.IconsPanel.SuspendLayout()
        Me.IconToolbar.SuspendLayout()
        Me.SecondPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'SymbolsPanel
        '
        Me.SymbolsPanel.Controls.Add(Me.ElementToolbar)
        Me.SymbolsPanel.Controls.Add(Me.SymbolTextBox)
        Me.SymbolsPanel.Controls.Add(Me.SymbolPanel)
        Me.SymbolsPanel.Controls.Add(Me.ImageLabel)
        Me.SymbolsPanel.Controls.Add(Me.ImagePictureBox)
        Me.SymbolsPanel.Controls.Add(Me.ButtonPanel)
        Me.SymbolsPanel.Location = New System.Drawing.Point(0, 0)
        Me.SymbolsPanel.Name = "SymbolsPanel"
        Me.SymbolsPanel.Size = New System.Drawing.Size(240, 294)
        '
        'ElementToolbar
        '
        Me.ElementToolbar.Controls.Add(Me.ElementIconItem)
        Me.ElementToolbar.Controls.Add(Me.ElementTextItem)
        Me.ElementToolbar.Location = New System.Drawing.Point(0, 0)
        Me.ElementToolbar.Name = "ElementToolbar"
        Me.ElementToolbar.Size = New System.Drawing.Size(240, 24)
        '
        'ElementIconItem
        '
        Me.ElementIconItem.Image = New System.Drawing.Bitmap(16, 16)
        Me.ElementIconItem.Location = New System.Drawing.Point(0, 0)
        Me.ElementIconItem.Name = "ElementIconItem"
        Me.ElementIconItem.Size = New System.Drawing.Size(20, 20)
        '
        'ElementTextItem
        '
        Me.ElementTextItem.Location = New System.Drawing.Point(0, 0)
        Me.ElementTextItem.Name = "ElementTextItem"
        Me.ElementTextItem.Size = New System.Drawing.Size(200, 20)
        Me.ElementTextItem.Text = "Simbolo e immagine"
        '
        'SymbolTextBox
        '
        Me.SymbolTextBox.Location = New System.Drawing.Point(4, 28)
        Me.SymbolTextBox.Name = "SymbolTextBox"
        Me.SymbolTextBox.Size = New System.Drawing.Size(232, 20)
        '
        'SymbolPanel
        '
        Me.SymbolPanel.Controls.Add(Me.SymbolPictureBox)
        Me.SymbolPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SymbolPanel.AutoScroll = True
        Me.SymbolPanel.Location = New System.Drawing.Point(4, 52)
        Me.SymbolPanel.Name = "SymbolPanel"
        Me.SymbolPanel.Size = New System.Drawing.Size(232, 28)
        '
        'SymbolPictureBox
        '
        Me.SymbolPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.SymbolPictureBox.Name = "SymbolPictureBox"
        Me.SymbolPictureBox.Size = New System.Drawing.Size(228, 24)
        '
        'ImageLabel
        '
        Me.ImageLabel.Location = New System.Drawing.Point(4, 86)
        Me.ImageLabel.Name = "ImageLabel"
        Me.ImageLabel.Size = New System.Drawing.Size(150, 16)
        Me.ImageLabel.Text = "Immagine"
        '
        'ImagePictureBox
        '
        Me.ImagePictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ImagePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImagePictureBox.Location = New System.Drawing.Point(4, 104)
        Me.ImagePictureBox.Name = "ImagePictureBox"
        Me.ImagePictureBox.Size = New System.Drawing.Size(64, 64)
        '
        'ButtonPanel
        '
        Me.ButtonPanel.Controls.Add(Me.ConfirmButton)
        Me.ButtonPanel.Controls.Add(Me.EscapeButton)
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
        'EscapeButton
        '
        Me.EscapeButton.Image = New System.Drawing.Bitmap(16, 16)
        Me.EscapeButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EscapeButton.Location = New System.Drawing.Point(122, 4)
        Me.EscapeButton.Name = "EscapeButton"
        Me.EscapeButton.Size = New System.Drawing.Size(114, 30)
        Me.EscapeButton.Text = "Esci"
        '
        'IconsPanel
        '
        Me.IconsPanel.Controls.Add(Me.IconToolbar)
        Me.IconsPanel.Controls.Add(Me.IconSmartGrid)
        Me.IconsPanel.Controls.Add(Me.IconLabel)
        Me.IconsPanel.Controls.Add(Me.IconPictureBox)
        Me.IconsPanel.Controls.Add(Me.SecondPanel)
        Me.IconsPanel.Visible = False
        Me.IconsPanel.Location = New System.Drawing.Point(0, 0)
        Me.IconsPanel.Name = "IconsPanel"
        Me.IconsPanel.Size = New System.Drawing.Size(240, 294)
        '
        'IconToolbar
        '
        Me.IconToolbar.Controls.Add(Me.FirstIconItem)
        Me.IconToolbar.Controls.Add(Me.SecondIconItem)
        Me.IconToolbar.Location = New System.Drawing.Point(0, 0)
        Me.IconToolbar.Name = "IconToolbar"
        Me.IconToolbar.Size = New System.Drawing.Size(240, 24)
        '
        'FirstIconItem
        '
        Me.FirstIconItem.Image = New System.Drawing.Bitmap(16, 16)
        Me.FirstIconItem.Location = New System.Drawing.Point(0, 0)
        Me.FirstIconItem.Name = "FirstIconItem"
        Me.FirstIconItem.Size = New System.Drawing.Size(20, 20)
        '
        'SecondIconItem
        '
        Me.SecondIconItem.Location = New System.Drawing.Point(0, 0)
        Me.SecondIconItem.Name = "SecondIconItem"
        Me.SecondIconItem.Size = New System.Drawing.Size(200, 20)
        Me.SecondIconItem.Text = "Icone"
        '
        'IconSmartGrid
        '
        Me.IconSmartGrid.Columns.Add(Me.GridColumn1)
        Me.IconSmartGrid.Columns.Add(Me.GridColumn2)
        Me.IconSmartGrid.Columns.Add(Me.GridColumn3)
        Me.IconSmartGrid.Columns.Add(Me.GridColumn4)
        Me.IconSmartGrid.Columns.Add(Me.GridColumn5)
        Me.IconSmartGrid.Columns.Add(Me.GridColumn6)
        Me.IconSmartGrid.Columns.Add(Me.GridColumn7)
        Me.IconSmartGrid.Columns.Add(Me.GridColumn8)
        Me.IconSmartGrid.ShowHeader = False
        Me.IconSmartGrid.RowHeight = 28
        Me.IconSmartGrid.Location = New System.Drawing.Point(0, 24)
        Me.IconSmartGrid.Name = "IconSmartGrid"
        Me.IconSmartGrid.Size = New System.Drawing.Size(240, 150)
        '
        'GridColumn1
        '
        Me.GridColumn1.Style = Me.GridImageStyle
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Width = 28
        Me.GridColumn1.HeaderText = "1"
        '
        'GridColumn2
        '
        Me.GridColumn2.Style = Me.GridImageStyle
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Width = 28
        Me.GridColumn2.HeaderText = "2"
        '
        'GridColumn3
        '
        Me.GridColumn3.Style = Me.GridImageStyle
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Width = 28
        Me.GridColumn3.HeaderText = "3"
        '
        'GridColumn4
        '
        Me.GridColumn4.Style = Me.GridImageStyle
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Width = 28
        Me.GridColumn4.HeaderText = "4"
        '
        'GridColumn5
        '
        Me.GridColumn5.Style = Me.GridImageStyle
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Width = 28
        Me.GridColumn5.HeaderText = "5"
        '
        'GridColumn6
        '
        Me.GridColumn6.Style = Me.GridImageStyle
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Width = 28
        Me.GridColumn6.HeaderText = "6"
        '
        'GridColumn7
        '
        Me.GridColumn7.Style = Me.GridImageStyle
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Width = 28
        Me.GridColumn7.HeaderText = "7"
        '
        'GridColumn8
        '
        Me.GridColumn8.Style = Me.GridImageStyle
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Width = 28
        Me.GridColumn8.HeaderText = "8"
        '
        'GridImageStyle
        '
        Me.GridImageStyle.BackColor = System.Drawing.Color.White
        '
        'IconLabel
        '
        Me.IconLabel.Location = New System.Drawing.Point(4, 180)
        Me.IconLabel.Name = "IconLabel"
        Me.IconLabel.Size = New System.Drawing.Size(150, 16)
        Me.IconLabel.Text = "Icona scelta"
        '
        'IconPictureBox
        '
        Me.IconPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IconPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.IconPictureBox.Location = New System.Drawing.Point(4, 198)
        Me.IconPictureBox.Name = "IconPictureBox"
        Me.IconPictureBox.Size = New System.Drawing.Size(52, 52)
        '
        'SecondPanel
        '
        Me.SecondPanel.Controls.Add(Me.IconConfirmButton)
        Me.SecondPanel.Controls.Add(Me.IconEscapeButton)
        Me.SecondPanel.Location = New System.Drawing.Point(0, 256)
        Me.SecondPanel.Name = "SecondPanel"
        Me.SecondPanel.Size = New System.Drawing.Size(240, 38)
        '
        'IconConfirmButton
        '
        Me.IconConfirmButton.Image = New System.Drawing.Bitmap(16, 16)
        Me.IconConfirmButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IconConfirmButton.Location = New System.Drawing.Point(4, 4)
        Me.IconConfirmButton.Name = "IconConfirmButton"
        Me.IconConfirmButton.Size = New System.Drawing.Size(114, 30)
        Me.IconConfirmButton.Text = "Conferma"
        '
        'IconEscapeButton
        '
        Me.IconEscapeButton.Image = New System.Drawing.Bitmap(16, 16)
        Me.IconEscapeButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IconEscapeButton.Location = New System.Drawing.Point(122, 4)
        Me.IconEscapeButton.Name = "IconEscapeButton"
        Me.IconEscapeButton.Size = New System.Drawing.Size(114, 30)
        Me.IconEscapeButton.Text = "Esci"
        '
        'ImageListBox
        '
        Me.ImageListBox.Visible = False
        Me.ImageListBox.Location = New System.Drawing.Point(0, 0)
        Me.ImageListBox.Name = "ImageListBox"
        Me.ImageListBox.Size = New System.Drawing.Size(10, 20)
        '
        'ExtendedImageList
        '
        Me.ExtendedImageList.Images.Add(New System.Drawing.Bitmap(16, 16))
        '
        'SymbolImageList
        '
        Me.SymbolImageList.Images.Add("Punto", New System.Drawing.Bitmap(16, 16))
        Me.SymbolImageList.Images.Add("Croce", New System.Drawing.Bitmap(16, 16))
        Me.SymbolImageList.Images.Add("Cerchio", New System.Drawing.Bitmap(16, 16))
        Me.SymbolImageList.Images.Add("Quadrato", New System.Drawing.Bitmap(16, 16))
        Me.SymbolImageList.Images.Add("Triangolo", New System.Drawing.Bitmap(16, 16))
        '
        'ImageSourceList
        '
        Me.ImageSourceList.ImageSize = New System.Drawing.Size(24, 24)
        Me.ImageSourceList.Images.Add("Icona1", New System.Drawing.Bitmap(24, 24))
        Me.ImageSourceList.Images.Add("Icona2", New System.Drawing.Bitmap(24, 24))
        Me.ImageSourceList.Images.Add("Icona3", New System.Drawing.Bitmap(24, 24))
        Me.ImageSourceList.Images.Add("Icona4", New System.Drawing.Bitmap(24, 24))
        Me.ImageSourceList.Images.Add("Icona5", New System.Drawing.Bitmap(24, 24))
        Me.ImageSourceList.Images.Add("Icona6", New System.Drawing.Bitmap(24, 24))
        Me.ImageSourceList.Images.Add("Icona7", New System.Drawing.Bitmap(24, 24))
        Me.ImageSourceList.Images.Add("Icona8", New System.Drawing.Bitmap(24, 24))
        Me.ImageSourceList.Images.Add("Icona9", New System.Drawing.Bitmap(24, 24))
        Me.ImageSourceList.Images.Add("Icona10", New System.Drawing.Bitmap(24, 24))
        '
        'SymbolSelectionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.ImageListBox)
        Me.Controls.Add(Me.IconsPanel)
        Me.Controls.Add(Me.SymbolsPanel)
        Me.Name = "SymbolSelectionForm"
        Me.Text = "Simboli"
        Me.SymbolsPanel.ResumeLayout(False)
        Me.ElementToolbar.ResumeLayout(False)
        Me.SymbolPanel.ResumeLayout(False)
        Me.ButtonPanel.ResumeLayout(False)
        Me.IconsPanel.ResumeLayout(False)
        Me.IconToolbar.ResumeLayout(False)
        Me.SecondPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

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

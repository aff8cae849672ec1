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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelContenitoreFoto = New System.Windows.Forms.Panel
        Me.ToolbarControlFoto = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.ToolbarItem1 = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.ToolbarItem2 = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.PanelContiene = New System.Windows.Forms.Panel
        Me.SmartGridFoto = New Renvaren.Controls.SmartGrid.SmartGrid
        Me.Uno = New Renvaren.Controls.SmartGrid.Column
        Me.Due = New Renvaren.Controls.SmartGrid.Column
        Me.Tre = New Renvaren.Controls.SmartGrid.Column
        Me.StileImmagine = New Renvaren.Controls.SmartGrid.Style
        Me.PictureBoxBianca = New System.Windows.Forms.PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ImageButtonAssociaFoto = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ImageButtonVediFoto = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ImageButtonCancellaUnaFoto = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ImageButtonCancellaTutteFoto = New Renvaren.Controls.OutlookControls.ImageButton
        Me.PanelSelezionate = New System.Windows.Forms.Panel
        Me.LabelFotoselezionate = New System.Windows.Forms.Label
        Me.ListBoxFotoSelezionate = New System.Windows.Forms.ListBox
        Me.ImageButtonEliminaUno = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ImageButtonElimina = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ImageButtonConfermaSelezioneFotografie = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ImageButtonEsceSelezioneFotografie = New Renvaren.Controls.OutlookControls.ImageButton
        Me.PanelImmagine = New System.Windows.Forms.Panel
        Me.PictureBoxImmagine = New System.Windows.Forms.PictureBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.ImageButtonEsceImmagine = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ListBoxNomiFoto = New System.Windows.Forms.ListBox
        Me.ImageListEx = New Renvaren.Controls.ImageListEx
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
        Me.PanelContenitoreFoto.SuspendLayout()
        Me.ToolbarControlFoto.SuspendLayout()
        Me.PanelContiene.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.PanelSelezionate.SuspendLayout()
        Me.PanelImmagine.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelContenitoreFoto
        '
        Me.PanelContenitoreFoto.Controls.Add(Me.ToolbarControlFoto)
        Me.PanelContenitoreFoto.Controls.Add(Me.PanelContiene)
        Me.PanelContenitoreFoto.Controls.Add(Me.Panel2)
        Me.PanelContenitoreFoto.Controls.Add(Me.PanelSelezionate)
        Me.PanelContenitoreFoto.Controls.Add(Me.ImageButtonConfermaSelezioneFotografie)
        Me.PanelContenitoreFoto.Controls.Add(Me.ImageButtonEsceSelezioneFotografie)
        Me.PanelContenitoreFoto.Location = New System.Drawing.Point(0, 0)
        Me.PanelContenitoreFoto.Name = "PanelContenitoreFoto"
        Me.PanelContenitoreFoto.Size = New System.Drawing.Size(240, 294)
        '
        'ToolbarControlFoto
        '
        Me.ToolbarControlFoto.Controls.Add(Me.ToolbarItem1)
        Me.ToolbarControlFoto.Controls.Add(Me.ToolbarItem2)
        Me.ToolbarControlFoto.Location = New System.Drawing.Point(0, 0)
        Me.ToolbarControlFoto.Name = "ToolbarControlFoto"
        Me.ToolbarControlFoto.Size = New System.Drawing.Size(240, 24)
        '
        'ToolbarItem1
        '
        Me.ToolbarItem1.Image = New System.Drawing.Bitmap(16, 16)
        Me.ToolbarItem1.Location = New System.Drawing.Point(0, 0)
        Me.ToolbarItem1.Name = "ToolbarItem1"
        Me.ToolbarItem1.Size = New System.Drawing.Size(20, 20)
        '
        'ToolbarItem2
        '
        Me.ToolbarItem2.Location = New System.Drawing.Point(0, 0)
        Me.ToolbarItem2.Name = "ToolbarItem2"
        Me.ToolbarItem2.Size = New System.Drawing.Size(200, 20)
        Me.ToolbarItem2.Text = "Selezione fotografie"
        '
        'PanelContiene
        '
        Me.PanelContiene.Controls.Add(Me.SmartGridFoto)
        Me.PanelContiene.Controls.Add(Me.PictureBoxBianca)
        Me.PanelContiene.Location = New System.Drawing.Point(0, 24)
        Me.PanelContiene.Name = "PanelContiene"
        Me.PanelContiene.Size = New System.Drawing.Size(240, 140)
        '
        'SmartGridFoto
        '
        Me.SmartGridFoto.Columns.Add(Me.Uno)
        Me.SmartGridFoto.Columns.Add(Me.Due)
        Me.SmartGridFoto.Columns.Add(Me.Tre)
        Me.SmartGridFoto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SmartGridFoto.ShowHeader = False
        Me.SmartGridFoto.RowHeight = 60
        Me.SmartGridFoto.Location = New System.Drawing.Point(0, 0)
        Me.SmartGridFoto.Name = "SmartGridFoto"
        Me.SmartGridFoto.Size = New System.Drawing.Size(240, 140)
        '
        'Uno
        '
        Me.Uno.Style = Me.StileImmagine
        Me.Uno.Name = "Uno"
        Me.Uno.Width = 74
        Me.Uno.HeaderText = "Uno"
        '
        'Due
        '
        Me.Due.Style = Me.StileImmagine
        Me.Due.Name = "Due"
        Me.Due.Width = 74
        Me.Due.HeaderText = "Due"
        '
        'Tre
        '
        Me.Tre.Style = Me.StileImmagine
        Me.Tre.Name = "Tre"
        Me.Tre.Width = 74
        Me.Tre.HeaderText = "Tre"
        '
        'StileImmagine
        '
        Me.StileImmagine.BackColor = System.Drawing.Color.White
        '
        'PictureBoxBianca
        '
        Me.PictureBoxBianca.BackColor = System.Drawing.Color.White
        Me.PictureBoxBianca.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxBianca.Name = "PictureBoxBianca"
        Me.PictureBoxBianca.Size = New System.Drawing.Size(240, 140)
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ImageButtonAssociaFoto)
        Me.Panel2.Controls.Add(Me.ImageButtonVediFoto)
        Me.Panel2.Controls.Add(Me.ImageButtonCancellaUnaFoto)
        Me.Panel2.Controls.Add(Me.ImageButtonCancellaTutteFoto)
        Me.Panel2.Location = New System.Drawing.Point(0, 166)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(240, 28)
        '
        'ImageButtonAssociaFoto
        '
        Me.ImageButtonAssociaFoto.Location = New System.Drawing.Point(2, 2)
        Me.ImageButtonAssociaFoto.Name = "ImageButtonAssociaFoto"
        Me.ImageButtonAssociaFoto.Size = New System.Drawing.Size(52, 24)
        Me.ImageButtonAssociaFoto.Text = "Associa"
        '
        'ImageButtonVediFoto
        '
        Me.ImageButtonVediFoto.Location = New System.Drawing.Point(56, 2)
        Me.ImageButtonVediFoto.Name = "ImageButtonVediFoto"
        Me.ImageButtonVediFoto.Size = New System.Drawing.Size(40, 24)
        Me.ImageButtonVediFoto.Text = "Vedi"
        '
        'ImageButtonCancellaUnaFoto
        '
        Me.ImageButtonCancellaUnaFoto.Location = New System.Drawing.Point(98, 2)
        Me.ImageButtonCancellaUnaFoto.Name = "ImageButtonCancellaUnaFoto"
        Me.ImageButtonCancellaUnaFoto.Size = New System.Drawing.Size(62, 24)
        Me.ImageButtonCancellaUnaFoto.Text = "Cancella"
        '
        'ImageButtonCancellaTutteFoto
        '
        Me.ImageButtonCancellaTutteFoto.Location = New System.Drawing.Point(162, 2)
        Me.ImageButtonCancellaTutteFoto.Name = "ImageButtonCancellaTutteFoto"
        Me.ImageButtonCancellaTutteFoto.Size = New System.Drawing.Size(76, 24)
        Me.ImageButtonCancellaTutteFoto.Text = "Canc. tutte"
        '
        'PanelSelezionate
        '
        Me.PanelSelezionate.Controls.Add(Me.LabelFotoselezionate)
        Me.PanelSelezionate.Controls.Add(Me.ListBoxFotoSelezionate)
        Me.PanelSelezionate.Controls.Add(Me.ImageButtonEliminaUno)
        Me.PanelSelezionate.Controls.Add(Me.ImageButtonElimina)
        Me.PanelSelezionate.Location = New System.Drawing.Point(0, 194)
        Me.PanelSelezionate.Name = "PanelSelezionate"
        Me.PanelSelezionate.Size = New System.Drawing.Size(240, 66)
        '
        'LabelFotoselezionate
        '
        Me.LabelFotoselezionate.Location = New System.Drawing.Point(4, 0)
        Me.LabelFotoselezionate.Name = "LabelFotoselezionate"
        Me.LabelFotoselezionate.Size = New System.Drawing.Size(160, 16)
        Me.LabelFotoselezionate.Text = "Foto selezionate"
        '
        'ListBoxFotoSelezionate
        '
        Me.ListBoxFotoSelezionate.Location = New System.Drawing.Point(4, 16)
        Me.ListBoxFotoSelezionate.Name = "ListBoxFotoSelezionate"
        Me.ListBoxFotoSelezionate.Size = New System.Drawing.Size(160, 48)
        '
        'ImageButtonEliminaUno
        '
        Me.ImageButtonEliminaUno.Location = New System.Drawing.Point(168, 16)
        Me.ImageButtonEliminaUno.Name = "ImageButtonEliminaUno"
        Me.ImageButtonEliminaUno.Size = New System.Drawing.Size(68, 22)
        Me.ImageButtonEliminaUno.Text = "Elimina"
        '
        'ImageButtonElimina
        '
        Me.ImageButtonElimina.Location = New System.Drawing.Point(168, 42)
        Me.ImageButtonElimina.Name = "ImageButtonElimina"
        Me.ImageButtonElimina.Size = New System.Drawing.Size(68, 22)
        Me.ImageButtonElimina.Text = "Svuota"
        '
        'ImageButtonConfermaSelezioneFotografie
        '
        Me.ImageButtonConfermaSelezioneFotografie.Image = New System.Drawing.Bitmap(16, 16)
        Me.ImageButtonConfermaSelezioneFotografie.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButtonConfermaSelezioneFotografie.Location = New System.Drawing.Point(4, 262)
        Me.ImageButtonConfermaSelezioneFotografie.Name = "ImageButtonConfermaSelezioneFotografie"
        Me.ImageButtonConfermaSelezioneFotografie.Size = New System.Drawing.Size(114, 28)
        Me.ImageButtonConfermaSelezioneFotografie.Text = "Conferma"
        '
        'ImageButtonEsceSelezioneFotografie
        '
        Me.ImageButtonEsceSelezioneFotografie.Image = New System.Drawing.Bitmap(16, 16)
        Me.ImageButtonEsceSelezioneFotografie.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButtonEsceSelezioneFotografie.Location = New System.Drawing.Point(122, 262)
        Me.ImageButtonEsceSelezioneFotografie.Name = "ImageButtonEsceSelezioneFotografie"
        Me.ImageButtonEsceSelezioneFotografie.Size = New System.Drawing.Size(114, 28)
        Me.ImageButtonEsceSelezioneFotografie.Text = "Esci"
        '
        'PanelImmagine
        '
        Me.PanelImmagine.Controls.Add(Me.PictureBoxImmagine)
        Me.PanelImmagine.Controls.Add(Me.Panel3)
        Me.PanelImmagine.Visible = False
        Me.PanelImmagine.Location = New System.Drawing.Point(0, 0)
        Me.PanelImmagine.Name = "PanelImmagine"
        Me.PanelImmagine.Size = New System.Drawing.Size(240, 294)
        '
        'PictureBoxImmagine
        '
        Me.PictureBoxImmagine.BackColor = System.Drawing.Color.Black
        Me.PictureBoxImmagine.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxImmagine.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxImmagine.Name = "PictureBoxImmagine"
        Me.PictureBoxImmagine.Size = New System.Drawing.Size(240, 262)
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.ImageButtonEsceImmagine)
        Me.Panel3.Location = New System.Drawing.Point(0, 262)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(240, 32)
        '
        'ImageButtonEsceImmagine
        '
        Me.ImageButtonEsceImmagine.Image = New System.Drawing.Bitmap(16, 16)
        Me.ImageButtonEsceImmagine.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButtonEsceImmagine.Location = New System.Drawing.Point(122, 2)
        Me.ImageButtonEsceImmagine.Name = "ImageButtonEsceImmagine"
        Me.ImageButtonEsceImmagine.Size = New System.Drawing.Size(114, 28)
        Me.ImageButtonEsceImmagine.Text = "Esci"
        '
        'ListBoxNomiFoto
        '
        Me.ListBoxNomiFoto.Visible = False
        Me.ListBoxNomiFoto.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxNomiFoto.Name = "ListBoxNomiFoto"
        Me.ListBoxNomiFoto.Size = New System.Drawing.Size(10, 20)
        '
        'ImageListEx
        '
        Me.ImageListEx.Images.Add(New System.Drawing.Bitmap(16, 16))
        '
        'InputPanel1
        '
        '
        'PhotoSelectionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.ListBoxNomiFoto)
        Me.Controls.Add(Me.PanelImmagine)
        Me.Controls.Add(Me.PanelContenitoreFoto)
        Me.Name = "PhotoSelectionForm"
        Me.Text = "Fotografie"
        Me.PanelContenitoreFoto.ResumeLayout(False)
        Me.ToolbarControlFoto.ResumeLayout(False)
        Me.PanelContiene.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.PanelSelezionate.ResumeLayout(False)
        Me.PanelImmagine.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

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

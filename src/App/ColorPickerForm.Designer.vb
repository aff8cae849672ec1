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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ToolbarTestaColori = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.IconaTitolo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.TestoTitolo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.PanelContiene = New System.Windows.Forms.Panel
        Me.PanelColoriBase = New System.Windows.Forms.Panel
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBoxAltriColori = New System.Windows.Forms.PictureBox
        Me.PanelBordo1 = New System.Windows.Forms.Panel
        Me.PictureBoxColore = New System.Windows.Forms.PictureBox
        Me.LabelColore = New System.Windows.Forms.Label
        Me.ListBoxColori = New System.Windows.Forms.ListBox
        Me.ImageButtonConferma = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ImageButtonEsce = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ToolbarTestaColori.SuspendLayout()
        Me.PanelContiene.SuspendLayout()
        Me.PanelColoriBase.SuspendLayout()
        Me.PanelBordo1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolbarTestaColori
        '
        Me.ToolbarTestaColori.Controls.Add(Me.IconaTitolo)
        Me.ToolbarTestaColori.Controls.Add(Me.TestoTitolo)
        Me.ToolbarTestaColori.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolbarTestaColori.Location = New System.Drawing.Point(0, 0)
        Me.ToolbarTestaColori.Name = "ToolbarTestaColori"
        Me.ToolbarTestaColori.Size = New System.Drawing.Size(240, 26)
        '
        'IconaTitolo
        '
        Me.IconaTitolo.Image = New System.Drawing.Bitmap(16, 16)
        Me.IconaTitolo.Name = "IconaTitolo"
        Me.IconaTitolo.Size = New System.Drawing.Size(20, 20)
        '
        'TestoTitolo
        '
        Me.TestoTitolo.Name = "TestoTitolo"
        Me.TestoTitolo.Size = New System.Drawing.Size(200, 20)
        Me.TestoTitolo.Text = "Colori"
        '
        'PanelContiene
        '
        Me.PanelContiene.Controls.Add(Me.PanelColoriBase)
        Me.PanelContiene.Controls.Add(Me.PictureBoxAltriColori)
        Me.PanelContiene.Controls.Add(Me.PanelBordo1)
        Me.PanelContiene.Controls.Add(Me.LabelColore)
        Me.PanelContiene.Controls.Add(Me.ListBoxColori)
        Me.PanelContiene.Controls.Add(Me.ImageButtonConferma)
        Me.PanelContiene.Controls.Add(Me.ImageButtonEsce)
        Me.PanelContiene.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelContiene.Location = New System.Drawing.Point(0, 26)
        Me.PanelContiene.Name = "PanelContiene"
        Me.PanelContiene.Size = New System.Drawing.Size(240, 268)
        '
        'PanelColoriBase
        '
        Me.PanelColoriBase.Controls.Add(Me.Panel1)
        Me.PanelColoriBase.Controls.Add(Me.Panel2)
        Me.PanelColoriBase.Controls.Add(Me.Panel3)
        Me.PanelColoriBase.Controls.Add(Me.Panel4)
        Me.PanelColoriBase.Controls.Add(Me.Panel5)
        Me.PanelColoriBase.Controls.Add(Me.Panel6)
        Me.PanelColoriBase.Controls.Add(Me.Panel7)
        Me.PanelColoriBase.Controls.Add(Me.Panel8)
        Me.PanelColoriBase.Controls.Add(Me.Panel9)
        Me.PanelColoriBase.Controls.Add(Me.Panel10)
        Me.PanelColoriBase.Controls.Add(Me.Panel11)
        Me.PanelColoriBase.Controls.Add(Me.Panel12)
        Me.PanelColoriBase.Controls.Add(Me.Panel13)
        Me.PanelColoriBase.Controls.Add(Me.Panel14)
        Me.PanelColoriBase.Controls.Add(Me.Panel15)
        Me.PanelColoriBase.Controls.Add(Me.Panel16)
        Me.PanelColoriBase.Location = New System.Drawing.Point(4, 4)
        Me.PanelColoriBase.Name = "PanelColoriBase"
        Me.PanelColoriBase.Size = New System.Drawing.Size(232, 116)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(2, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(54, 24)
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gray
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(60, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(54, 24)
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Maroon
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(118, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(54, 24)
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Olive
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(176, 2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(54, 24)
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Green
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(2, 30)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(54, 24)
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Teal
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Location = New System.Drawing.Point(60, 30)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(54, 24)
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Navy
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Location = New System.Drawing.Point(118, 30)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(54, 24)
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Purple
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Location = New System.Drawing.Point(176, 30)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(54, 24)
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Location = New System.Drawing.Point(2, 58)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(54, 24)
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Silver
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Location = New System.Drawing.Point(60, 58)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(54, 24)
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Red
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Location = New System.Drawing.Point(118, 58)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(54, 24)
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Yellow
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Location = New System.Drawing.Point(176, 58)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(54, 24)
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Lime
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Location = New System.Drawing.Point(2, 86)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(54, 24)
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Cyan
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Location = New System.Drawing.Point(60, 86)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(54, 24)
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Blue
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Location = New System.Drawing.Point(118, 86)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(54, 24)
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Magenta
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Location = New System.Drawing.Point(176, 86)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(54, 24)
        '
        'PictureBoxAltriColori
        '
        Me.PictureBoxAltriColori.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxAltriColori.Location = New System.Drawing.Point(4, 124)
        Me.PictureBoxAltriColori.Name = "PictureBoxAltriColori"
        Me.PictureBoxAltriColori.Size = New System.Drawing.Size(232, 60)
        '
        'PanelBordo1
        '
        Me.PanelBordo1.BackColor = System.Drawing.Color.Black
        Me.PanelBordo1.Controls.Add(Me.PictureBoxColore)
        Me.PanelBordo1.Location = New System.Drawing.Point(4, 190)
        Me.PanelBordo1.Name = "PanelBordo1"
        Me.PanelBordo1.Size = New System.Drawing.Size(64, 36)
        '
        'PictureBoxColore
        '
        Me.PictureBoxColore.BackColor = System.Drawing.Color.White
        Me.PictureBoxColore.Location = New System.Drawing.Point(2, 2)
        Me.PictureBoxColore.Name = "PictureBoxColore"
        Me.PictureBoxColore.Size = New System.Drawing.Size(60, 32)
        '
        'LabelColore
        '
        Me.LabelColore.Location = New System.Drawing.Point(74, 200)
        Me.LabelColore.Name = "LabelColore"
        Me.LabelColore.Size = New System.Drawing.Size(160, 20)
        Me.LabelColore.Text = "Colore scelto"
        '
        'ListBoxColori
        '
        Me.ListBoxColori.Location = New System.Drawing.Point(4, 190)
        Me.ListBoxColori.Name = "ListBoxColori"
        Me.ListBoxColori.Size = New System.Drawing.Size(100, 30)
        Me.ListBoxColori.Visible = False
        '
        'ImageButtonConferma
        '
        Me.ImageButtonConferma.Image = New System.Drawing.Bitmap(16, 16)
        Me.ImageButtonConferma.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButtonConferma.Location = New System.Drawing.Point(4, 232)
        Me.ImageButtonConferma.Name = "ImageButtonConferma"
        Me.ImageButtonConferma.Size = New System.Drawing.Size(114, 30)
        Me.ImageButtonConferma.Text = "Conferma"
        '
        'ImageButtonEsce
        '
        Me.ImageButtonEsce.Image = New System.Drawing.Bitmap(16, 16)
        Me.ImageButtonEsce.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButtonEsce.Location = New System.Drawing.Point(122, 232)
        Me.ImageButtonEsce.Name = "ImageButtonEsce"
        Me.ImageButtonEsce.Size = New System.Drawing.Size(114, 30)
        Me.ImageButtonEsce.Text = "Esci"
        '
        'ColorPickerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.PanelContiene)
        Me.Controls.Add(Me.ToolbarTestaColori)
        Me.Name = "ColorPickerForm"
        Me.Text = "Colori"
        Me.ToolbarTestaColori.ResumeLayout(False)
        Me.ToolbarTestaColori.PerformLayout()
        Me.PanelContiene.ResumeLayout(False)
        Me.PanelColoriBase.ResumeLayout(False)
        Me.PanelBordo1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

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

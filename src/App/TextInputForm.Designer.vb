<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TextInputForm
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TextPanel = New System.Windows.Forms.Panel
        Me.TextBox = New Renvaren.Controls.RichTextBox.RichTextBox
        Me.SubTextPanel = New System.Windows.Forms.Panel
        Me.TextLabel = New System.Windows.Forms.Label
        Me.BarPanel = New System.Windows.Forms.Panel
        Me.EscPictureBox = New System.Windows.Forms.PictureBox
        Me.ConfirmPictureBox = New System.Windows.Forms.PictureBox
        Me.KeysPanel = New System.Windows.Forms.Panel
        Me.QToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.QTextOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.QTextTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.WToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.WTextOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.WTextTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.EToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.ETextOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.ETextTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.RToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.RTextOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.RTextTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.TToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.TTextOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.TTextTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.YToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.YTextOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.YTextTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.UToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.UTextOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.UTextTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.IToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.ITextOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.ITextTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.OToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.OTextOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.OTextTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.PToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.PTextOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.PTextTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.AToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.AToolbarOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.AToolbarTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.SToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.SToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.SToolTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.DToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.DToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.DToolTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.FToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.FToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.FToolTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.GToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.GToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.GToolTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.HToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.HToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.HToolTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.JToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.JToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.JToolTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.KToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.KToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.KToolTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.LToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.LToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.LToolTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.ZToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.ZToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.ZToolTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.XToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.XToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.XToolTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.CToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.CToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.CToolTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.VToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.VToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.VToolTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.BToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.BToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.BToolTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.NToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.NToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.NToolTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.MToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.MToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.MToolTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.CommaToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.CommaToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.CommaToolTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.PeriodToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.PeriodToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.PeriodToolTwo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.Toolbar123 = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.Toolbar123Item = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.AbcToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.AbcTool = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.SpaceToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.CRToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.CRTool = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.CancelToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.CancelTool = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.SpecialPanel = New System.Windows.Forms.Panel
        Me.S1Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S1ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S2Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S2ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S3Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S3ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S4Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S4ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S5Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S5ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S6Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S6ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S7Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S7ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S8Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S8ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S9Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S9ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S10Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S10ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S11Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S11ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S12Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S12ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S13Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S13ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S14Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S14ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S15Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S15ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S16Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S16ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S17Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S17ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S18Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S18ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S19Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S19ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S20Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S20ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S21Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S21ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S22Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S22ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S23Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S23ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S24Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S24ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S25Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S25ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S26Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S26ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S27Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S27ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S28Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S28ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S29Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S29ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S30Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S30ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S31Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S31ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S32Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S32ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S33Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S33ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S35Toolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.S35ToolOne = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.S35bToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.Tool2 = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.SecondPanel = New System.Windows.Forms.Panel
        Me.UpToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.UpDownTool = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.PagesToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.PageTool = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.ReserveToolbar = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.ReserveTool = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.ReserveToolbar2 = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.Tool3 = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.CancelToolbar2 = New Renvaren.Controls.CommonControls.ToolbarControl
        Me.Tool1 = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.TextTimer = New System.Windows.Forms.Timer(Me.components)
        Me.TextPanel.SuspendLayout()
        Me.SubTextPanel.SuspendLayout()
        Me.BarPanel.SuspendLayout()
        Me.KeysPanel.SuspendLayout()
        Me.QToolbar.SuspendLayout()
        Me.WToolbar.SuspendLayout()
        Me.EToolbar.SuspendLayout()
        Me.RToolbar.SuspendLayout()
        Me.TToolbar.SuspendLayout()
        Me.YToolbar.SuspendLayout()
        Me.UToolbar.SuspendLayout()
        Me.IToolbar.SuspendLayout()
        Me.OToolbar.SuspendLayout()
        Me.PToolbar.SuspendLayout()
        Me.AToolbar.SuspendLayout()
        Me.SToolbar.SuspendLayout()
        Me.DToolbar.SuspendLayout()
        Me.FToolbar.SuspendLayout()
        Me.GToolbar.SuspendLayout()
        Me.HToolbar.SuspendLayout()
        Me.JToolbar.SuspendLayout()
        Me.KToolbar.SuspendLayout()
        Me.LToolbar.SuspendLayout()
        Me.ZToolbar.SuspendLayout()
        Me.XToolbar.SuspendLayout()
        Me.CToolbar.SuspendLayout()
        Me.VToolbar.SuspendLayout()
        Me.BToolbar.SuspendLayout()
        Me.NToolbar.SuspendLayout()
        Me.MToolbar.SuspendLayout()
        Me.CommaToolbar.SuspendLayout()
        Me.PeriodToolbar.SuspendLayout()
        Me.Toolbar123.SuspendLayout()
        Me.AbcToolbar.SuspendLayout()
        Me.CRToolbar.SuspendLayout()
        Me.CancelToolbar.SuspendLayout()
        Me.SpecialPanel.SuspendLayout()
        Me.S1Toolbar.SuspendLayout()
        Me.S2Toolbar.SuspendLayout()
        Me.S3Toolbar.SuspendLayout()
        Me.S4Toolbar.SuspendLayout()
        Me.S5Toolbar.SuspendLayout()
        Me.S6Toolbar.SuspendLayout()
        Me.S7Toolbar.SuspendLayout()
        Me.S8Toolbar.SuspendLayout()
        Me.S9Toolbar.SuspendLayout()
        Me.S10Toolbar.SuspendLayout()
        Me.S11Toolbar.SuspendLayout()
        Me.S12Toolbar.SuspendLayout()
        Me.S13Toolbar.SuspendLayout()
        Me.S14Toolbar.SuspendLayout()
        Me.S15Toolbar.SuspendLayout()
        Me.S16Toolbar.SuspendLayout()
        Me.S17Toolbar.SuspendLayout()
        Me.S18Toolbar.SuspendLayout()
        Me.S19Toolbar.SuspendLayout()
        Me.S20Toolbar.SuspendLayout()
        Me.S21Toolbar.SuspendLayout()
        Me.S22Toolbar.SuspendLayout()
        Me.S23Toolbar.SuspendLayout()
        Me.S24Toolbar.SuspendLayout()
        Me.S25Toolbar.SuspendLayout()
        Me.S26Toolbar.SuspendLayout()
        Me.S27Toolbar.SuspendLayout()
        Me.S28Toolbar.SuspendLayout()
        Me.S29Toolbar.SuspendLayout()
        Me.S30Toolbar.SuspendLayout()
        Me.S31Toolbar.SuspendLayout()
        Me.S32Toolbar.SuspendLayout()
        Me.S33Toolbar.SuspendLayout()
        Me.S35Toolbar.SuspendLayout()
        Me.S35bToolbar.SuspendLayout()
        Me.SecondPanel.SuspendLayout()
        Me.UpToolbar.SuspendLayout()
        Me.PagesToolbar.SuspendLayout()
        Me.ReserveToolbar.SuspendLayout()
        Me.ReserveToolbar2.SuspendLayout()
        Me.CancelToolbar2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextPanel
        '
        Me.TextPanel.Controls.Add(Me.TextBox)
        Me.TextPanel.Controls.Add(Me.SubTextPanel)
        Me.TextPanel.Controls.Add(Me.BarPanel)
        Me.TextPanel.Location = New System.Drawing.Point(0, 0)
        Me.TextPanel.Name = "TextPanel"
        Me.TextPanel.Size = New System.Drawing.Size(240, 96)
        '
        'TextBox
        '
        Me.TextBox.Location = New System.Drawing.Point(0, 0)
        Me.TextBox.Name = "TextBox"
        Me.TextBox.Size = New System.Drawing.Size(240, 58)
        '
        'SubTextPanel
        '
        Me.SubTextPanel.Controls.Add(Me.TextLabel)
        Me.SubTextPanel.Location = New System.Drawing.Point(0, 58)
        Me.SubTextPanel.Name = "SubTextPanel"
        Me.SubTextPanel.Size = New System.Drawing.Size(240, 18)
        '
        'TextLabel
        '
        Me.TextLabel.Location = New System.Drawing.Point(2, 1)
        Me.TextLabel.Name = "TextLabel"
        Me.TextLabel.Size = New System.Drawing.Size(236, 16)
        Me.TextLabel.Text = "Testo"
        '
        'BarPanel
        '
        Me.BarPanel.Controls.Add(Me.EscPictureBox)
        Me.BarPanel.Controls.Add(Me.ConfirmPictureBox)
        Me.BarPanel.Location = New System.Drawing.Point(0, 76)
        Me.BarPanel.Name = "BarPanel"
        Me.BarPanel.Size = New System.Drawing.Size(240, 20)
        '
        'EscPictureBox
        '
        Me.EscPictureBox.Image = New System.Drawing.Bitmap(16, 16)
        Me.EscPictureBox.Location = New System.Drawing.Point(2, 0)
        Me.EscPictureBox.Name = "EscPictureBox"
        Me.EscPictureBox.Size = New System.Drawing.Size(20, 20)
        '
        'ConfirmPictureBox
        '
        Me.ConfirmPictureBox.Image = New System.Drawing.Bitmap(16, 16)
        Me.ConfirmPictureBox.Location = New System.Drawing.Point(218, 0)
        Me.ConfirmPictureBox.Name = "ConfirmPictureBox"
        Me.ConfirmPictureBox.Size = New System.Drawing.Size(20, 20)
        '
        'KeysPanel
        '
        Me.KeysPanel.Controls.Add(Me.QToolbar)
        Me.KeysPanel.Controls.Add(Me.WToolbar)
        Me.KeysPanel.Controls.Add(Me.EToolbar)
        Me.KeysPanel.Controls.Add(Me.RToolbar)
        Me.KeysPanel.Controls.Add(Me.TToolbar)
        Me.KeysPanel.Controls.Add(Me.YToolbar)
        Me.KeysPanel.Controls.Add(Me.UToolbar)
        Me.KeysPanel.Controls.Add(Me.IToolbar)
        Me.KeysPanel.Controls.Add(Me.OToolbar)
        Me.KeysPanel.Controls.Add(Me.PToolbar)
        Me.KeysPanel.Controls.Add(Me.AToolbar)
        Me.KeysPanel.Controls.Add(Me.SToolbar)
        Me.KeysPanel.Controls.Add(Me.DToolbar)
        Me.KeysPanel.Controls.Add(Me.FToolbar)
        Me.KeysPanel.Controls.Add(Me.GToolbar)
        Me.KeysPanel.Controls.Add(Me.HToolbar)
        Me.KeysPanel.Controls.Add(Me.JToolbar)
        Me.KeysPanel.Controls.Add(Me.KToolbar)
        Me.KeysPanel.Controls.Add(Me.LToolbar)
        Me.KeysPanel.Controls.Add(Me.ZToolbar)
        Me.KeysPanel.Controls.Add(Me.XToolbar)
        Me.KeysPanel.Controls.Add(Me.CToolbar)
        Me.KeysPanel.Controls.Add(Me.VToolbar)
        Me.KeysPanel.Controls.Add(Me.BToolbar)
        Me.KeysPanel.Controls.Add(Me.NToolbar)
        Me.KeysPanel.Controls.Add(Me.MToolbar)
        Me.KeysPanel.Controls.Add(Me.CommaToolbar)
        Me.KeysPanel.Controls.Add(Me.PeriodToolbar)
        Me.KeysPanel.Controls.Add(Me.Toolbar123)
        Me.KeysPanel.Controls.Add(Me.AbcToolbar)
        Me.KeysPanel.Controls.Add(Me.SpaceToolbar)
        Me.KeysPanel.Controls.Add(Me.CRToolbar)
        Me.KeysPanel.Controls.Add(Me.CancelToolbar)
        Me.KeysPanel.Controls.Add(Me.SpecialPanel)
        Me.KeysPanel.Controls.Add(Me.SecondPanel)
        Me.KeysPanel.Location = New System.Drawing.Point(0, 96)
        Me.KeysPanel.Name = "KeysPanel"
        Me.KeysPanel.Size = New System.Drawing.Size(240, 198)
        '
        'QToolbar
        '
        Me.QToolbar.Controls.Add(Me.QTextOne)
        Me.QToolbar.Controls.Add(Me.QTextTwo)
        Me.QToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QToolbar.BackColor = System.Drawing.Color.White
        Me.QToolbar.Location = New System.Drawing.Point(0, 0)
        Me.QToolbar.Name = "QToolbar"
        Me.QToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'QTextOne
        '
        Me.QTextOne.Location = New System.Drawing.Point(0, 0)
        Me.QTextOne.Name = "QTextOne"
        Me.QTextOne.Size = New System.Drawing.Size(12, 20)
        Me.QTextOne.Text = "Q"
        '
        'QTextTwo
        '
        Me.QTextTwo.ForeColor = System.Drawing.Color.Gray
        Me.QTextTwo.Location = New System.Drawing.Point(0, 0)
        Me.QTextTwo.Name = "QTextTwo"
        Me.QTextTwo.Size = New System.Drawing.Size(10, 20)
        Me.QTextTwo.Text = "1"
        '
        'WToolbar
        '
        Me.WToolbar.Controls.Add(Me.WTextOne)
        Me.WToolbar.Controls.Add(Me.WTextTwo)
        Me.WToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WToolbar.BackColor = System.Drawing.Color.White
        Me.WToolbar.Location = New System.Drawing.Point(24, 0)
        Me.WToolbar.Name = "WToolbar"
        Me.WToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'WTextOne
        '
        Me.WTextOne.Location = New System.Drawing.Point(0, 0)
        Me.WTextOne.Name = "WTextOne"
        Me.WTextOne.Size = New System.Drawing.Size(12, 20)
        Me.WTextOne.Text = "W"
        '
        'WTextTwo
        '
        Me.WTextTwo.ForeColor = System.Drawing.Color.Gray
        Me.WTextTwo.Location = New System.Drawing.Point(0, 0)
        Me.WTextTwo.Name = "WTextTwo"
        Me.WTextTwo.Size = New System.Drawing.Size(10, 20)
        Me.WTextTwo.Text = "2"
        '
        'EToolbar
        '
        Me.EToolbar.Controls.Add(Me.ETextOne)
        Me.EToolbar.Controls.Add(Me.ETextTwo)
        Me.EToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EToolbar.BackColor = System.Drawing.Color.White
        Me.EToolbar.Location = New System.Drawing.Point(48, 0)
        Me.EToolbar.Name = "EToolbar"
        Me.EToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'ETextOne
        '
        Me.ETextOne.Location = New System.Drawing.Point(0, 0)
        Me.ETextOne.Name = "ETextOne"
        Me.ETextOne.Size = New System.Drawing.Size(12, 20)
        Me.ETextOne.Text = "E"
        '
        'ETextTwo
        '
        Me.ETextTwo.ForeColor = System.Drawing.Color.Gray
        Me.ETextTwo.Location = New System.Drawing.Point(0, 0)
        Me.ETextTwo.Name = "ETextTwo"
        Me.ETextTwo.Size = New System.Drawing.Size(10, 20)
        Me.ETextTwo.Text = "3"
        '
        'RToolbar
        '
        Me.RToolbar.Controls.Add(Me.RTextOne)
        Me.RToolbar.Controls.Add(Me.RTextTwo)
        Me.RToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RToolbar.BackColor = System.Drawing.Color.White
        Me.RToolbar.Location = New System.Drawing.Point(72, 0)
        Me.RToolbar.Name = "RToolbar"
        Me.RToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'RTextOne
        '
        Me.RTextOne.Location = New System.Drawing.Point(0, 0)
        Me.RTextOne.Name = "RTextOne"
        Me.RTextOne.Size = New System.Drawing.Size(12, 20)
        Me.RTextOne.Text = "R"
        '
        'RTextTwo
        '
        Me.RTextTwo.ForeColor = System.Drawing.Color.Gray
        Me.RTextTwo.Location = New System.Drawing.Point(0, 0)
        Me.RTextTwo.Name = "RTextTwo"
        Me.RTextTwo.Size = New System.Drawing.Size(10, 20)
        Me.RTextTwo.Text = "4"
        '
        'TToolbar
        '
        Me.TToolbar.Controls.Add(Me.TTextOne)
        Me.TToolbar.Controls.Add(Me.TTextTwo)
        Me.TToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TToolbar.BackColor = System.Drawing.Color.White
        Me.TToolbar.Location = New System.Drawing.Point(96, 0)
        Me.TToolbar.Name = "TToolbar"
        Me.TToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'TTextOne
        '
        Me.TTextOne.Location = New System.Drawing.Point(0, 0)
        Me.TTextOne.Name = "TTextOne"
        Me.TTextOne.Size = New System.Drawing.Size(12, 20)
        Me.TTextOne.Text = "T"
        '
        'TTextTwo
        '
        Me.TTextTwo.ForeColor = System.Drawing.Color.Gray
        Me.TTextTwo.Location = New System.Drawing.Point(0, 0)
        Me.TTextTwo.Name = "TTextTwo"
        Me.TTextTwo.Size = New System.Drawing.Size(10, 20)
        Me.TTextTwo.Text = "5"
        '
        'YToolbar
        '
        Me.YToolbar.Controls.Add(Me.YTextOne)
        Me.YToolbar.Controls.Add(Me.YTextTwo)
        Me.YToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.YToolbar.BackColor = System.Drawing.Color.White
        Me.YToolbar.Location = New System.Drawing.Point(120, 0)
        Me.YToolbar.Name = "YToolbar"
        Me.YToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'YTextOne
        '
        Me.YTextOne.Location = New System.Drawing.Point(0, 0)
        Me.YTextOne.Name = "YTextOne"
        Me.YTextOne.Size = New System.Drawing.Size(12, 20)
        Me.YTextOne.Text = "Y"
        '
        'YTextTwo
        '
        Me.YTextTwo.ForeColor = System.Drawing.Color.Gray
        Me.YTextTwo.Location = New System.Drawing.Point(0, 0)
        Me.YTextTwo.Name = "YTextTwo"
        Me.YTextTwo.Size = New System.Drawing.Size(10, 20)
        Me.YTextTwo.Text = "6"
        '
        'UToolbar
        '
        Me.UToolbar.Controls.Add(Me.UTextOne)
        Me.UToolbar.Controls.Add(Me.UTextTwo)
        Me.UToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UToolbar.BackColor = System.Drawing.Color.White
        Me.UToolbar.Location = New System.Drawing.Point(144, 0)
        Me.UToolbar.Name = "UToolbar"
        Me.UToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'UTextOne
        '
        Me.UTextOne.Location = New System.Drawing.Point(0, 0)
        Me.UTextOne.Name = "UTextOne"
        Me.UTextOne.Size = New System.Drawing.Size(12, 20)
        Me.UTextOne.Text = "U"
        '
        'UTextTwo
        '
        Me.UTextTwo.ForeColor = System.Drawing.Color.Gray
        Me.UTextTwo.Location = New System.Drawing.Point(0, 0)
        Me.UTextTwo.Name = "UTextTwo"
        Me.UTextTwo.Size = New System.Drawing.Size(10, 20)
        Me.UTextTwo.Text = "7"
        '
        'IToolbar
        '
        Me.IToolbar.Controls.Add(Me.ITextOne)
        Me.IToolbar.Controls.Add(Me.ITextTwo)
        Me.IToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IToolbar.BackColor = System.Drawing.Color.White
        Me.IToolbar.Location = New System.Drawing.Point(168, 0)
        Me.IToolbar.Name = "IToolbar"
        Me.IToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'ITextOne
        '
        Me.ITextOne.Location = New System.Drawing.Point(0, 0)
        Me.ITextOne.Name = "ITextOne"
        Me.ITextOne.Size = New System.Drawing.Size(12, 20)
        Me.ITextOne.Text = "I"
        '
        'ITextTwo
        '
        Me.ITextTwo.ForeColor = System.Drawing.Color.Gray
        Me.ITextTwo.Location = New System.Drawing.Point(0, 0)
        Me.ITextTwo.Name = "ITextTwo"
        Me.ITextTwo.Size = New System.Drawing.Size(10, 20)
        Me.ITextTwo.Text = "8"
        '
        'OToolbar
        '
        Me.OToolbar.Controls.Add(Me.OTextOne)
        Me.OToolbar.Controls.Add(Me.OTextTwo)
        Me.OToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OToolbar.BackColor = System.Drawing.Color.White
        Me.OToolbar.Location = New System.Drawing.Point(192, 0)
        Me.OToolbar.Name = "OToolbar"
        Me.OToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'OTextOne
        '
        Me.OTextOne.Location = New System.Drawing.Point(0, 0)
        Me.OTextOne.Name = "OTextOne"
        Me.OTextOne.Size = New System.Drawing.Size(12, 20)
        Me.OTextOne.Text = "O"
        '
        'OTextTwo
        '
        Me.OTextTwo.ForeColor = System.Drawing.Color.Gray
        Me.OTextTwo.Location = New System.Drawing.Point(0, 0)
        Me.OTextTwo.Name = "OTextTwo"
        Me.OTextTwo.Size = New System.Drawing.Size(10, 20)
        Me.OTextTwo.Text = "9"
        '
        'PToolbar
        '
        Me.PToolbar.Controls.Add(Me.PTextOne)
        Me.PToolbar.Controls.Add(Me.PTextTwo)
        Me.PToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PToolbar.BackColor = System.Drawing.Color.White
        Me.PToolbar.Location = New System.Drawing.Point(216, 0)
        Me.PToolbar.Name = "PToolbar"
        Me.PToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'PTextOne
        '
        Me.PTextOne.Location = New System.Drawing.Point(0, 0)
        Me.PTextOne.Name = "PTextOne"
        Me.PTextOne.Size = New System.Drawing.Size(12, 20)
        Me.PTextOne.Text = "P"
        '
        'PTextTwo
        '
        Me.PTextTwo.ForeColor = System.Drawing.Color.Gray
        Me.PTextTwo.Location = New System.Drawing.Point(0, 0)
        Me.PTextTwo.Name = "PTextTwo"
        Me.PTextTwo.Size = New System.Drawing.Size(10, 20)
        Me.PTextTwo.Text = "0"
        '
        'AToolbar
        '
        Me.AToolbar.Controls.Add(Me.AToolbarOne)
        Me.AToolbar.Controls.Add(Me.AToolbarTwo)
        Me.AToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AToolbar.BackColor = System.Drawing.Color.White
        Me.AToolbar.Location = New System.Drawing.Point(12, 22)
        Me.AToolbar.Name = "AToolbar"
        Me.AToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'AToolbarOne
        '
        Me.AToolbarOne.Location = New System.Drawing.Point(0, 0)
        Me.AToolbarOne.Name = "AToolbarOne"
        Me.AToolbarOne.Size = New System.Drawing.Size(12, 20)
        Me.AToolbarOne.Text = "A"
        '
        'AToolbarTwo
        '
        Me.AToolbarTwo.ForeColor = System.Drawing.Color.Gray
        Me.AToolbarTwo.Location = New System.Drawing.Point(0, 0)
        Me.AToolbarTwo.Name = "AToolbarTwo"
        Me.AToolbarTwo.Size = New System.Drawing.Size(10, 20)
        Me.AToolbarTwo.Text = "@"
        '
        'SToolbar
        '
        Me.SToolbar.Controls.Add(Me.SToolOne)
        Me.SToolbar.Controls.Add(Me.SToolTwo)
        Me.SToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SToolbar.BackColor = System.Drawing.Color.White
        Me.SToolbar.Location = New System.Drawing.Point(36, 22)
        Me.SToolbar.Name = "SToolbar"
        Me.SToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'SToolOne
        '
        Me.SToolOne.Location = New System.Drawing.Point(0, 0)
        Me.SToolOne.Name = "SToolOne"
        Me.SToolOne.Size = New System.Drawing.Size(12, 20)
        Me.SToolOne.Text = "S"
        '
        'SToolTwo
        '
        Me.SToolTwo.ForeColor = System.Drawing.Color.Gray
        Me.SToolTwo.Location = New System.Drawing.Point(0, 0)
        Me.SToolTwo.Name = "SToolTwo"
        Me.SToolTwo.Size = New System.Drawing.Size(10, 20)
        Me.SToolTwo.Text = "#"
        '
        'DToolbar
        '
        Me.DToolbar.Controls.Add(Me.DToolOne)
        Me.DToolbar.Controls.Add(Me.DToolTwo)
        Me.DToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DToolbar.BackColor = System.Drawing.Color.White
        Me.DToolbar.Location = New System.Drawing.Point(60, 22)
        Me.DToolbar.Name = "DToolbar"
        Me.DToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'DToolOne
        '
        Me.DToolOne.Location = New System.Drawing.Point(0, 0)
        Me.DToolOne.Name = "DToolOne"
        Me.DToolOne.Size = New System.Drawing.Size(12, 20)
        Me.DToolOne.Text = "D"
        '
        'DToolTwo
        '
        Me.DToolTwo.ForeColor = System.Drawing.Color.Gray
        Me.DToolTwo.Location = New System.Drawing.Point(0, 0)
        Me.DToolTwo.Name = "DToolTwo"
        Me.DToolTwo.Size = New System.Drawing.Size(10, 20)
        Me.DToolTwo.Text = "$"
        '
        'FToolbar
        '
        Me.FToolbar.Controls.Add(Me.FToolOne)
        Me.FToolbar.Controls.Add(Me.FToolTwo)
        Me.FToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FToolbar.BackColor = System.Drawing.Color.White
        Me.FToolbar.Location = New System.Drawing.Point(84, 22)
        Me.FToolbar.Name = "FToolbar"
        Me.FToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'FToolOne
        '
        Me.FToolOne.Location = New System.Drawing.Point(0, 0)
        Me.FToolOne.Name = "FToolOne"
        Me.FToolOne.Size = New System.Drawing.Size(12, 20)
        Me.FToolOne.Text = "F"
        '
        'FToolTwo
        '
        Me.FToolTwo.ForeColor = System.Drawing.Color.Gray
        Me.FToolTwo.Location = New System.Drawing.Point(0, 0)
        Me.FToolTwo.Name = "FToolTwo"
        Me.FToolTwo.Size = New System.Drawing.Size(10, 20)
        Me.FToolTwo.Text = "%"
        '
        'GToolbar
        '
        Me.GToolbar.Controls.Add(Me.GToolOne)
        Me.GToolbar.Controls.Add(Me.GToolTwo)
        Me.GToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GToolbar.BackColor = System.Drawing.Color.White
        Me.GToolbar.Location = New System.Drawing.Point(108, 22)
        Me.GToolbar.Name = "GToolbar"
        Me.GToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'GToolOne
        '
        Me.GToolOne.Location = New System.Drawing.Point(0, 0)
        Me.GToolOne.Name = "GToolOne"
        Me.GToolOne.Size = New System.Drawing.Size(12, 20)
        Me.GToolOne.Text = "G"
        '
        'GToolTwo
        '
        Me.GToolTwo.ForeColor = System.Drawing.Color.Gray
        Me.GToolTwo.Location = New System.Drawing.Point(0, 0)
        Me.GToolTwo.Name = "GToolTwo"
        Me.GToolTwo.Size = New System.Drawing.Size(10, 20)
        Me.GToolTwo.Text = "&"
        '
        'HToolbar
        '
        Me.HToolbar.Controls.Add(Me.HToolOne)
        Me.HToolbar.Controls.Add(Me.HToolTwo)
        Me.HToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HToolbar.BackColor = System.Drawing.Color.White
        Me.HToolbar.Location = New System.Drawing.Point(132, 22)
        Me.HToolbar.Name = "HToolbar"
        Me.HToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'HToolOne
        '
        Me.HToolOne.Location = New System.Drawing.Point(0, 0)
        Me.HToolOne.Name = "HToolOne"
        Me.HToolOne.Size = New System.Drawing.Size(12, 20)
        Me.HToolOne.Text = "H"
        '
        'HToolTwo
        '
        Me.HToolTwo.ForeColor = System.Drawing.Color.Gray
        Me.HToolTwo.Location = New System.Drawing.Point(0, 0)
        Me.HToolTwo.Name = "HToolTwo"
        Me.HToolTwo.Size = New System.Drawing.Size(10, 20)
        Me.HToolTwo.Text = "*"
        '
        'JToolbar
        '
        Me.JToolbar.Controls.Add(Me.JToolOne)
        Me.JToolbar.Controls.Add(Me.JToolTwo)
        Me.JToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JToolbar.BackColor = System.Drawing.Color.White
        Me.JToolbar.Location = New System.Drawing.Point(156, 22)
        Me.JToolbar.Name = "JToolbar"
        Me.JToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'JToolOne
        '
        Me.JToolOne.Location = New System.Drawing.Point(0, 0)
        Me.JToolOne.Name = "JToolOne"
        Me.JToolOne.Size = New System.Drawing.Size(12, 20)
        Me.JToolOne.Text = "J"
        '
        'JToolTwo
        '
        Me.JToolTwo.ForeColor = System.Drawing.Color.Gray
        Me.JToolTwo.Location = New System.Drawing.Point(0, 0)
        Me.JToolTwo.Name = "JToolTwo"
        Me.JToolTwo.Size = New System.Drawing.Size(10, 20)
        Me.JToolTwo.Text = "-"
        '
        'KToolbar
        '
        Me.KToolbar.Controls.Add(Me.KToolOne)
        Me.KToolbar.Controls.Add(Me.KToolTwo)
        Me.KToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KToolbar.BackColor = System.Drawing.Color.White
        Me.KToolbar.Location = New System.Drawing.Point(180, 22)
        Me.KToolbar.Name = "KToolbar"
        Me.KToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'KToolOne
        '
        Me.KToolOne.Location = New System.Drawing.Point(0, 0)
        Me.KToolOne.Name = "KToolOne"
        Me.KToolOne.Size = New System.Drawing.Size(12, 20)
        Me.KToolOne.Text = "K"
        '
        'KToolTwo
        '
        Me.KToolTwo.ForeColor = System.Drawing.Color.Gray
        Me.KToolTwo.Location = New System.Drawing.Point(0, 0)
        Me.KToolTwo.Name = "KToolTwo"
        Me.KToolTwo.Size = New System.Drawing.Size(10, 20)
        Me.KToolTwo.Text = "+"
        '
        'LToolbar
        '
        Me.LToolbar.Controls.Add(Me.LToolOne)
        Me.LToolbar.Controls.Add(Me.LToolTwo)
        Me.LToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LToolbar.BackColor = System.Drawing.Color.White
        Me.LToolbar.Location = New System.Drawing.Point(204, 22)
        Me.LToolbar.Name = "LToolbar"
        Me.LToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'LToolOne
        '
        Me.LToolOne.Location = New System.Drawing.Point(0, 0)
        Me.LToolOne.Name = "LToolOne"
        Me.LToolOne.Size = New System.Drawing.Size(12, 20)
        Me.LToolOne.Text = "L"
        '
        'LToolTwo
        '
        Me.LToolTwo.ForeColor = System.Drawing.Color.Gray
        Me.LToolTwo.Location = New System.Drawing.Point(0, 0)
        Me.LToolTwo.Name = "LToolTwo"
        Me.LToolTwo.Size = New System.Drawing.Size(10, 20)
        Me.LToolTwo.Text = "("
        '
        'ZToolbar
        '
        Me.ZToolbar.Controls.Add(Me.ZToolOne)
        Me.ZToolbar.Controls.Add(Me.ZToolTwo)
        Me.ZToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZToolbar.BackColor = System.Drawing.Color.White
        Me.ZToolbar.Location = New System.Drawing.Point(12, 44)
        Me.ZToolbar.Name = "ZToolbar"
        Me.ZToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'ZToolOne
        '
        Me.ZToolOne.Location = New System.Drawing.Point(0, 0)
        Me.ZToolOne.Name = "ZToolOne"
        Me.ZToolOne.Size = New System.Drawing.Size(12, 20)
        Me.ZToolOne.Text = "Z"
        '
        'ZToolTwo
        '
        Me.ZToolTwo.ForeColor = System.Drawing.Color.Gray
        Me.ZToolTwo.Location = New System.Drawing.Point(0, 0)
        Me.ZToolTwo.Name = "ZToolTwo"
        Me.ZToolTwo.Size = New System.Drawing.Size(10, 20)
        Me.ZToolTwo.Text = "!"
        '
        'XToolbar
        '
        Me.XToolbar.Controls.Add(Me.XToolOne)
        Me.XToolbar.Controls.Add(Me.XToolTwo)
        Me.XToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.XToolbar.BackColor = System.Drawing.Color.White
        Me.XToolbar.Location = New System.Drawing.Point(36, 44)
        Me.XToolbar.Name = "XToolbar"
        Me.XToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'XToolOne
        '
        Me.XToolOne.Location = New System.Drawing.Point(0, 0)
        Me.XToolOne.Name = "XToolOne"
        Me.XToolOne.Size = New System.Drawing.Size(12, 20)
        Me.XToolOne.Text = "X"
        '
        'XToolTwo
        '
        Me.XToolTwo.ForeColor = System.Drawing.Color.Gray
        Me.XToolTwo.Location = New System.Drawing.Point(0, 0)
        Me.XToolTwo.Name = "XToolTwo"
        Me.XToolTwo.Size = New System.Drawing.Size(10, 20)
        Me.XToolTwo.Text = "?"
        '
        'CToolbar
        '
        Me.CToolbar.Controls.Add(Me.CToolOne)
        Me.CToolbar.Controls.Add(Me.CToolTwo)
        Me.CToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CToolbar.BackColor = System.Drawing.Color.White
        Me.CToolbar.Location = New System.Drawing.Point(60, 44)
        Me.CToolbar.Name = "CToolbar"
        Me.CToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'CToolOne
        '
        Me.CToolOne.Location = New System.Drawing.Point(0, 0)
        Me.CToolOne.Name = "CToolOne"
        Me.CToolOne.Size = New System.Drawing.Size(12, 20)
        Me.CToolOne.Text = "C"
        '
        'CToolTwo
        '
        Me.CToolTwo.ForeColor = System.Drawing.Color.Gray
        Me.CToolTwo.Location = New System.Drawing.Point(0, 0)
        Me.CToolTwo.Name = "CToolTwo"
        Me.CToolTwo.Size = New System.Drawing.Size(10, 20)
        Me.CToolTwo.Text = "'"
        '
        'VToolbar
        '
        Me.VToolbar.Controls.Add(Me.VToolOne)
        Me.VToolbar.Controls.Add(Me.VToolTwo)
        Me.VToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VToolbar.BackColor = System.Drawing.Color.White
        Me.VToolbar.Location = New System.Drawing.Point(84, 44)
        Me.VToolbar.Name = "VToolbar"
        Me.VToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'VToolOne
        '
        Me.VToolOne.Location = New System.Drawing.Point(0, 0)
        Me.VToolOne.Name = "VToolOne"
        Me.VToolOne.Size = New System.Drawing.Size(12, 20)
        Me.VToolOne.Text = "V"
        '
        'VToolTwo
        '
        Me.VToolTwo.ForeColor = System.Drawing.Color.Gray
        Me.VToolTwo.Location = New System.Drawing.Point(0, 0)
        Me.VToolTwo.Name = "VToolTwo"
        Me.VToolTwo.Size = New System.Drawing.Size(10, 20)
        Me.VToolTwo.Text = """"
        '
        'BToolbar
        '
        Me.BToolbar.Controls.Add(Me.BToolOne)
        Me.BToolbar.Controls.Add(Me.BToolTwo)
        Me.BToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BToolbar.BackColor = System.Drawing.Color.White
        Me.BToolbar.Location = New System.Drawing.Point(108, 44)
        Me.BToolbar.Name = "BToolbar"
        Me.BToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'BToolOne
        '
        Me.BToolOne.Location = New System.Drawing.Point(0, 0)
        Me.BToolOne.Name = "BToolOne"
        Me.BToolOne.Size = New System.Drawing.Size(12, 20)
        Me.BToolOne.Text = "B"
        '
        'BToolTwo
        '
        Me.BToolTwo.ForeColor = System.Drawing.Color.Gray
        Me.BToolTwo.Location = New System.Drawing.Point(0, 0)
        Me.BToolTwo.Name = "BToolTwo"
        Me.BToolTwo.Size = New System.Drawing.Size(10, 20)
        Me.BToolTwo.Text = ":"
        '
        'NToolbar
        '
        Me.NToolbar.Controls.Add(Me.NToolOne)
        Me.NToolbar.Controls.Add(Me.NToolTwo)
        Me.NToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NToolbar.BackColor = System.Drawing.Color.White
        Me.NToolbar.Location = New System.Drawing.Point(132, 44)
        Me.NToolbar.Name = "NToolbar"
        Me.NToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'NToolOne
        '
        Me.NToolOne.Location = New System.Drawing.Point(0, 0)
        Me.NToolOne.Name = "NToolOne"
        Me.NToolOne.Size = New System.Drawing.Size(12, 20)
        Me.NToolOne.Text = "N"
        '
        'NToolTwo
        '
        Me.NToolTwo.ForeColor = System.Drawing.Color.Gray
        Me.NToolTwo.Location = New System.Drawing.Point(0, 0)
        Me.NToolTwo.Name = "NToolTwo"
        Me.NToolTwo.Size = New System.Drawing.Size(10, 20)
        Me.NToolTwo.Text = "/"
        '
        'MToolbar
        '
        Me.MToolbar.Controls.Add(Me.MToolOne)
        Me.MToolbar.Controls.Add(Me.MToolTwo)
        Me.MToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MToolbar.BackColor = System.Drawing.Color.White
        Me.MToolbar.Location = New System.Drawing.Point(156, 44)
        Me.MToolbar.Name = "MToolbar"
        Me.MToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'MToolOne
        '
        Me.MToolOne.Location = New System.Drawing.Point(0, 0)
        Me.MToolOne.Name = "MToolOne"
        Me.MToolOne.Size = New System.Drawing.Size(12, 20)
        Me.MToolOne.Text = "M"
        '
        'MToolTwo
        '
        Me.MToolTwo.ForeColor = System.Drawing.Color.Gray
        Me.MToolTwo.Location = New System.Drawing.Point(0, 0)
        Me.MToolTwo.Name = "MToolTwo"
        Me.MToolTwo.Size = New System.Drawing.Size(10, 20)
        Me.MToolTwo.Text = ")"
        '
        'CommaToolbar
        '
        Me.CommaToolbar.Controls.Add(Me.CommaToolOne)
        Me.CommaToolbar.Controls.Add(Me.CommaToolTwo)
        Me.CommaToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CommaToolbar.BackColor = System.Drawing.Color.White
        Me.CommaToolbar.Location = New System.Drawing.Point(180, 44)
        Me.CommaToolbar.Name = "CommaToolbar"
        Me.CommaToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'CommaToolOne
        '
        Me.CommaToolOne.Location = New System.Drawing.Point(0, 0)
        Me.CommaToolOne.Name = "CommaToolOne"
        Me.CommaToolOne.Size = New System.Drawing.Size(12, 20)
        Me.CommaToolOne.Text = ","
        '
        'CommaToolTwo
        '
        Me.CommaToolTwo.ForeColor = System.Drawing.Color.Gray
        Me.CommaToolTwo.Location = New System.Drawing.Point(0, 0)
        Me.CommaToolTwo.Name = "CommaToolTwo"
        Me.CommaToolTwo.Size = New System.Drawing.Size(10, 20)
        Me.CommaToolTwo.Text = ";"
        '
        'PeriodToolbar
        '
        Me.PeriodToolbar.Controls.Add(Me.PeriodToolOne)
        Me.PeriodToolbar.Controls.Add(Me.PeriodToolTwo)
        Me.PeriodToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PeriodToolbar.BackColor = System.Drawing.Color.White
        Me.PeriodToolbar.Location = New System.Drawing.Point(204, 44)
        Me.PeriodToolbar.Name = "PeriodToolbar"
        Me.PeriodToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'PeriodToolOne
        '
        Me.PeriodToolOne.Location = New System.Drawing.Point(0, 0)
        Me.PeriodToolOne.Name = "PeriodToolOne"
        Me.PeriodToolOne.Size = New System.Drawing.Size(12, 20)
        Me.PeriodToolOne.Text = "."
        '
        'PeriodToolTwo
        '
        Me.PeriodToolTwo.ForeColor = System.Drawing.Color.Gray
        Me.PeriodToolTwo.Location = New System.Drawing.Point(0, 0)
        Me.PeriodToolTwo.Name = "PeriodToolTwo"
        Me.PeriodToolTwo.Size = New System.Drawing.Size(10, 20)
        Me.PeriodToolTwo.Text = ":"
        '
        'Toolbar123
        '
        Me.Toolbar123.Controls.Add(Me.Toolbar123Item)
        Me.Toolbar123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Toolbar123.BackColor = System.Drawing.Color.White
        Me.Toolbar123.Location = New System.Drawing.Point(0, 66)
        Me.Toolbar123.Name = "Toolbar123"
        Me.Toolbar123.Size = New System.Drawing.Size(48, 22)
        '
        'Toolbar123Item
        '
        Me.Toolbar123Item.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Toolbar123Item.Location = New System.Drawing.Point(0, 0)
        Me.Toolbar123Item.Name = "Toolbar123Item"
        Me.Toolbar123Item.Size = New System.Drawing.Size(46, 20)
        Me.Toolbar123Item.Text = "123"
        '
        'AbcToolbar
        '
        Me.AbcToolbar.Controls.Add(Me.AbcTool)
        Me.AbcToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AbcToolbar.BackColor = System.Drawing.Color.White
        Me.AbcToolbar.Location = New System.Drawing.Point(48, 66)
        Me.AbcToolbar.Name = "AbcToolbar"
        Me.AbcToolbar.Size = New System.Drawing.Size(36, 22)
        '
        'AbcTool
        '
        Me.AbcTool.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AbcTool.Location = New System.Drawing.Point(0, 0)
        Me.AbcTool.Name = "AbcTool"
        Me.AbcTool.Size = New System.Drawing.Size(34, 20)
        Me.AbcTool.Text = "abc"
        '
        'SpaceToolbar
        '
        Me.SpaceToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpaceToolbar.BackColor = System.Drawing.Color.White
        Me.SpaceToolbar.Location = New System.Drawing.Point(84, 66)
        Me.SpaceToolbar.Name = "SpaceToolbar"
        Me.SpaceToolbar.Size = New System.Drawing.Size(96, 22)
        '
        'CRToolbar
        '
        Me.CRToolbar.Controls.Add(Me.CRTool)
        Me.CRToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CRToolbar.BackColor = System.Drawing.Color.White
        Me.CRToolbar.Location = New System.Drawing.Point(180, 66)
        Me.CRToolbar.Name = "CRToolbar"
        Me.CRToolbar.Size = New System.Drawing.Size(36, 22)
        '
        'CRTool
        '
        Me.CRTool.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CRTool.Location = New System.Drawing.Point(0, 0)
        Me.CRTool.Name = "CRTool"
        Me.CRTool.Size = New System.Drawing.Size(34, 20)
        Me.CRTool.Text = "Invio"
        '
        'CancelToolbar
        '
        Me.CancelToolbar.Controls.Add(Me.CancelTool)
        Me.CancelToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CancelToolbar.BackColor = System.Drawing.Color.White
        Me.CancelToolbar.Location = New System.Drawing.Point(216, 66)
        Me.CancelToolbar.Name = "CancelToolbar"
        Me.CancelToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'CancelTool
        '
        Me.CancelTool.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelTool.Location = New System.Drawing.Point(0, 0)
        Me.CancelTool.Name = "CancelTool"
        Me.CancelTool.Size = New System.Drawing.Size(22, 20)
        Me.CancelTool.Text = "←"
        '
        'SpecialPanel
        '
        Me.SpecialPanel.Controls.Add(Me.S1Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S2Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S3Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S4Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S5Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S6Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S7Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S8Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S9Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S10Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S11Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S12Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S13Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S14Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S15Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S16Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S17Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S18Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S19Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S20Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S21Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S22Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S23Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S24Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S25Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S26Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S27Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S28Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S29Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S30Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S31Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S32Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S33Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S35Toolbar)
        Me.SpecialPanel.Controls.Add(Me.S35bToolbar)
        Me.SpecialPanel.Location = New System.Drawing.Point(0, 88)
        Me.SpecialPanel.Name = "SpecialPanel"
        Me.SpecialPanel.Size = New System.Drawing.Size(240, 88)
        '
        'S1Toolbar
        '
        Me.S1Toolbar.Controls.Add(Me.S1ToolOne)
        Me.S1Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S1Toolbar.BackColor = System.Drawing.Color.White
        Me.S1Toolbar.Location = New System.Drawing.Point(0, 0)
        Me.S1Toolbar.Name = "S1Toolbar"
        Me.S1Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S1ToolOne
        '
        Me.S1ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S1ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S1ToolOne.Name = "S1ToolOne"
        Me.S1ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S1ToolOne.Text = "!"
        '
        'S2Toolbar
        '
        Me.S2Toolbar.Controls.Add(Me.S2ToolOne)
        Me.S2Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S2Toolbar.BackColor = System.Drawing.Color.White
        Me.S2Toolbar.Location = New System.Drawing.Point(24, 0)
        Me.S2Toolbar.Name = "S2Toolbar"
        Me.S2Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S2ToolOne
        '
        Me.S2ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S2ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S2ToolOne.Name = "S2ToolOne"
        Me.S2ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S2ToolOne.Text = """"
        '
        'S3Toolbar
        '
        Me.S3Toolbar.Controls.Add(Me.S3ToolOne)
        Me.S3Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S3Toolbar.BackColor = System.Drawing.Color.White
        Me.S3Toolbar.Location = New System.Drawing.Point(48, 0)
        Me.S3Toolbar.Name = "S3Toolbar"
        Me.S3Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S3ToolOne
        '
        Me.S3ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S3ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S3ToolOne.Name = "S3ToolOne"
        Me.S3ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S3ToolOne.Text = "#"
        '
        'S4Toolbar
        '
        Me.S4Toolbar.Controls.Add(Me.S4ToolOne)
        Me.S4Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S4Toolbar.BackColor = System.Drawing.Color.White
        Me.S4Toolbar.Location = New System.Drawing.Point(72, 0)
        Me.S4Toolbar.Name = "S4Toolbar"
        Me.S4Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S4ToolOne
        '
        Me.S4ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S4ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S4ToolOne.Name = "S4ToolOne"
        Me.S4ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S4ToolOne.Text = "$"
        '
        'S5Toolbar
        '
        Me.S5Toolbar.Controls.Add(Me.S5ToolOne)
        Me.S5Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S5Toolbar.BackColor = System.Drawing.Color.White
        Me.S5Toolbar.Location = New System.Drawing.Point(96, 0)
        Me.S5Toolbar.Name = "S5Toolbar"
        Me.S5Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S5ToolOne
        '
        Me.S5ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S5ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S5ToolOne.Name = "S5ToolOne"
        Me.S5ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S5ToolOne.Text = "%"
        '
        'S6Toolbar
        '
        Me.S6Toolbar.Controls.Add(Me.S6ToolOne)
        Me.S6Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S6Toolbar.BackColor = System.Drawing.Color.White
        Me.S6Toolbar.Location = New System.Drawing.Point(120, 0)
        Me.S6Toolbar.Name = "S6Toolbar"
        Me.S6Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S6ToolOne
        '
        Me.S6ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S6ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S6ToolOne.Name = "S6ToolOne"
        Me.S6ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S6ToolOne.Text = "&"
        '
        'S7Toolbar
        '
        Me.S7Toolbar.Controls.Add(Me.S7ToolOne)
        Me.S7Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S7Toolbar.BackColor = System.Drawing.Color.White
        Me.S7Toolbar.Location = New System.Drawing.Point(144, 0)
        Me.S7Toolbar.Name = "S7Toolbar"
        Me.S7Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S7ToolOne
        '
        Me.S7ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S7ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S7ToolOne.Name = "S7ToolOne"
        Me.S7ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S7ToolOne.Text = "'"
        '
        'S8Toolbar
        '
        Me.S8Toolbar.Controls.Add(Me.S8ToolOne)
        Me.S8Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S8Toolbar.BackColor = System.Drawing.Color.White
        Me.S8Toolbar.Location = New System.Drawing.Point(168, 0)
        Me.S8Toolbar.Name = "S8Toolbar"
        Me.S8Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S8ToolOne
        '
        Me.S8ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S8ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S8ToolOne.Name = "S8ToolOne"
        Me.S8ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S8ToolOne.Text = "("
        '
        'S9Toolbar
        '
        Me.S9Toolbar.Controls.Add(Me.S9ToolOne)
        Me.S9Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S9Toolbar.BackColor = System.Drawing.Color.White
        Me.S9Toolbar.Location = New System.Drawing.Point(192, 0)
        Me.S9Toolbar.Name = "S9Toolbar"
        Me.S9Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S9ToolOne
        '
        Me.S9ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S9ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S9ToolOne.Name = "S9ToolOne"
        Me.S9ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S9ToolOne.Text = ")"
        '
        'S10Toolbar
        '
        Me.S10Toolbar.Controls.Add(Me.S10ToolOne)
        Me.S10Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S10Toolbar.BackColor = System.Drawing.Color.White
        Me.S10Toolbar.Location = New System.Drawing.Point(216, 0)
        Me.S10Toolbar.Name = "S10Toolbar"
        Me.S10Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S10ToolOne
        '
        Me.S10ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S10ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S10ToolOne.Name = "S10ToolOne"
        Me.S10ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S10ToolOne.Text = "*"
        '
        'S11Toolbar
        '
        Me.S11Toolbar.Controls.Add(Me.S11ToolOne)
        Me.S11Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S11Toolbar.BackColor = System.Drawing.Color.White
        Me.S11Toolbar.Location = New System.Drawing.Point(0, 22)
        Me.S11Toolbar.Name = "S11Toolbar"
        Me.S11Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S11ToolOne
        '
        Me.S11ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S11ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S11ToolOne.Name = "S11ToolOne"
        Me.S11ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S11ToolOne.Text = "+"
        '
        'S12Toolbar
        '
        Me.S12Toolbar.Controls.Add(Me.S12ToolOne)
        Me.S12Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S12Toolbar.BackColor = System.Drawing.Color.White
        Me.S12Toolbar.Location = New System.Drawing.Point(24, 22)
        Me.S12Toolbar.Name = "S12Toolbar"
        Me.S12Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S12ToolOne
        '
        Me.S12ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S12ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S12ToolOne.Name = "S12ToolOne"
        Me.S12ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S12ToolOne.Text = ","
        '
        'S13Toolbar
        '
        Me.S13Toolbar.Controls.Add(Me.S13ToolOne)
        Me.S13Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S13Toolbar.BackColor = System.Drawing.Color.White
        Me.S13Toolbar.Location = New System.Drawing.Point(48, 22)
        Me.S13Toolbar.Name = "S13Toolbar"
        Me.S13Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S13ToolOne
        '
        Me.S13ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S13ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S13ToolOne.Name = "S13ToolOne"
        Me.S13ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S13ToolOne.Text = "-"
        '
        'S14Toolbar
        '
        Me.S14Toolbar.Controls.Add(Me.S14ToolOne)
        Me.S14Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S14Toolbar.BackColor = System.Drawing.Color.White
        Me.S14Toolbar.Location = New System.Drawing.Point(72, 22)
        Me.S14Toolbar.Name = "S14Toolbar"
        Me.S14Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S14ToolOne
        '
        Me.S14ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S14ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S14ToolOne.Name = "S14ToolOne"
        Me.S14ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S14ToolOne.Text = "."
        '
        'S15Toolbar
        '
        Me.S15Toolbar.Controls.Add(Me.S15ToolOne)
        Me.S15Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S15Toolbar.BackColor = System.Drawing.Color.White
        Me.S15Toolbar.Location = New System.Drawing.Point(96, 22)
        Me.S15Toolbar.Name = "S15Toolbar"
        Me.S15Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S15ToolOne
        '
        Me.S15ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S15ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S15ToolOne.Name = "S15ToolOne"
        Me.S15ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S15ToolOne.Text = "/"
        '
        'S16Toolbar
        '
        Me.S16Toolbar.Controls.Add(Me.S16ToolOne)
        Me.S16Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S16Toolbar.BackColor = System.Drawing.Color.White
        Me.S16Toolbar.Location = New System.Drawing.Point(120, 22)
        Me.S16Toolbar.Name = "S16Toolbar"
        Me.S16Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S16ToolOne
        '
        Me.S16ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S16ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S16ToolOne.Name = "S16ToolOne"
        Me.S16ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S16ToolOne.Text = ":"
        '
        'S17Toolbar
        '
        Me.S17Toolbar.Controls.Add(Me.S17ToolOne)
        Me.S17Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S17Toolbar.BackColor = System.Drawing.Color.White
        Me.S17Toolbar.Location = New System.Drawing.Point(144, 22)
        Me.S17Toolbar.Name = "S17Toolbar"
        Me.S17Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S17ToolOne
        '
        Me.S17ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S17ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S17ToolOne.Name = "S17ToolOne"
        Me.S17ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S17ToolOne.Text = ";"
        '
        'S18Toolbar
        '
        Me.S18Toolbar.Controls.Add(Me.S18ToolOne)
        Me.S18Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S18Toolbar.BackColor = System.Drawing.Color.White
        Me.S18Toolbar.Location = New System.Drawing.Point(168, 22)
        Me.S18Toolbar.Name = "S18Toolbar"
        Me.S18Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S18ToolOne
        '
        Me.S18ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S18ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S18ToolOne.Name = "S18ToolOne"
        Me.S18ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S18ToolOne.Text = "<"
        '
        'S19Toolbar
        '
        Me.S19Toolbar.Controls.Add(Me.S19ToolOne)
        Me.S19Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S19Toolbar.BackColor = System.Drawing.Color.White
        Me.S19Toolbar.Location = New System.Drawing.Point(192, 22)
        Me.S19Toolbar.Name = "S19Toolbar"
        Me.S19Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S19ToolOne
        '
        Me.S19ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S19ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S19ToolOne.Name = "S19ToolOne"
        Me.S19ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S19ToolOne.Text = "="
        '
        'S20Toolbar
        '
        Me.S20Toolbar.Controls.Add(Me.S20ToolOne)
        Me.S20Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S20Toolbar.BackColor = System.Drawing.Color.White
        Me.S20Toolbar.Location = New System.Drawing.Point(216, 22)
        Me.S20Toolbar.Name = "S20Toolbar"
        Me.S20Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S20ToolOne
        '
        Me.S20ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S20ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S20ToolOne.Name = "S20ToolOne"
        Me.S20ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S20ToolOne.Text = ">"
        '
        'S21Toolbar
        '
        Me.S21Toolbar.Controls.Add(Me.S21ToolOne)
        Me.S21Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S21Toolbar.BackColor = System.Drawing.Color.White
        Me.S21Toolbar.Location = New System.Drawing.Point(0, 44)
        Me.S21Toolbar.Name = "S21Toolbar"
        Me.S21Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S21ToolOne
        '
        Me.S21ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S21ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S21ToolOne.Name = "S21ToolOne"
        Me.S21ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S21ToolOne.Text = "?"
        '
        'S22Toolbar
        '
        Me.S22Toolbar.Controls.Add(Me.S22ToolOne)
        Me.S22Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S22Toolbar.BackColor = System.Drawing.Color.White
        Me.S22Toolbar.Location = New System.Drawing.Point(24, 44)
        Me.S22Toolbar.Name = "S22Toolbar"
        Me.S22Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S22ToolOne
        '
        Me.S22ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S22ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S22ToolOne.Name = "S22ToolOne"
        Me.S22ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S22ToolOne.Text = "@"
        '
        'S23Toolbar
        '
        Me.S23Toolbar.Controls.Add(Me.S23ToolOne)
        Me.S23Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S23Toolbar.BackColor = System.Drawing.Color.White
        Me.S23Toolbar.Location = New System.Drawing.Point(48, 44)
        Me.S23Toolbar.Name = "S23Toolbar"
        Me.S23Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S23ToolOne
        '
        Me.S23ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S23ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S23ToolOne.Name = "S23ToolOne"
        Me.S23ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S23ToolOne.Text = "["
        '
        'S24Toolbar
        '
        Me.S24Toolbar.Controls.Add(Me.S24ToolOne)
        Me.S24Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S24Toolbar.BackColor = System.Drawing.Color.White
        Me.S24Toolbar.Location = New System.Drawing.Point(72, 44)
        Me.S24Toolbar.Name = "S24Toolbar"
        Me.S24Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S24ToolOne
        '
        Me.S24ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S24ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S24ToolOne.Name = "S24ToolOne"
        Me.S24ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S24ToolOne.Text = "\"
        '
        'S25Toolbar
        '
        Me.S25Toolbar.Controls.Add(Me.S25ToolOne)
        Me.S25Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S25Toolbar.BackColor = System.Drawing.Color.White
        Me.S25Toolbar.Location = New System.Drawing.Point(96, 44)
        Me.S25Toolbar.Name = "S25Toolbar"
        Me.S25Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S25ToolOne
        '
        Me.S25ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S25ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S25ToolOne.Name = "S25ToolOne"
        Me.S25ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S25ToolOne.Text = "]"
        '
        'S26Toolbar
        '
        Me.S26Toolbar.Controls.Add(Me.S26ToolOne)
        Me.S26Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S26Toolbar.BackColor = System.Drawing.Color.White
        Me.S26Toolbar.Location = New System.Drawing.Point(120, 44)
        Me.S26Toolbar.Name = "S26Toolbar"
        Me.S26Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S26ToolOne
        '
        Me.S26ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S26ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S26ToolOne.Name = "S26ToolOne"
        Me.S26ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S26ToolOne.Text = "^"
        '
        'S27Toolbar
        '
        Me.S27Toolbar.Controls.Add(Me.S27ToolOne)
        Me.S27Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S27Toolbar.BackColor = System.Drawing.Color.White
        Me.S27Toolbar.Location = New System.Drawing.Point(144, 44)
        Me.S27Toolbar.Name = "S27Toolbar"
        Me.S27Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S27ToolOne
        '
        Me.S27ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S27ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S27ToolOne.Name = "S27ToolOne"
        Me.S27ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S27ToolOne.Text = "_"
        '
        'S28Toolbar
        '
        Me.S28Toolbar.Controls.Add(Me.S28ToolOne)
        Me.S28Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S28Toolbar.BackColor = System.Drawing.Color.White
        Me.S28Toolbar.Location = New System.Drawing.Point(168, 44)
        Me.S28Toolbar.Name = "S28Toolbar"
        Me.S28Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S28ToolOne
        '
        Me.S28ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S28ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S28ToolOne.Name = "S28ToolOne"
        Me.S28ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S28ToolOne.Text = "`"
        '
        'S29Toolbar
        '
        Me.S29Toolbar.Controls.Add(Me.S29ToolOne)
        Me.S29Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S29Toolbar.BackColor = System.Drawing.Color.White
        Me.S29Toolbar.Location = New System.Drawing.Point(192, 44)
        Me.S29Toolbar.Name = "S29Toolbar"
        Me.S29Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S29ToolOne
        '
        Me.S29ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S29ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S29ToolOne.Name = "S29ToolOne"
        Me.S29ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S29ToolOne.Text = "{"
        '
        'S30Toolbar
        '
        Me.S30Toolbar.Controls.Add(Me.S30ToolOne)
        Me.S30Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S30Toolbar.BackColor = System.Drawing.Color.White
        Me.S30Toolbar.Location = New System.Drawing.Point(216, 44)
        Me.S30Toolbar.Name = "S30Toolbar"
        Me.S30Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S30ToolOne
        '
        Me.S30ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S30ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S30ToolOne.Name = "S30ToolOne"
        Me.S30ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S30ToolOne.Text = "§"
        '
        'S31Toolbar
        '
        Me.S31Toolbar.Controls.Add(Me.S31ToolOne)
        Me.S31Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S31Toolbar.BackColor = System.Drawing.Color.White
        Me.S31Toolbar.Location = New System.Drawing.Point(0, 66)
        Me.S31Toolbar.Name = "S31Toolbar"
        Me.S31Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S31ToolOne
        '
        Me.S31ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S31ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S31ToolOne.Name = "S31ToolOne"
        Me.S31ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S31ToolOne.Text = "}"
        '
        'S32Toolbar
        '
        Me.S32Toolbar.Controls.Add(Me.S32ToolOne)
        Me.S32Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S32Toolbar.BackColor = System.Drawing.Color.White
        Me.S32Toolbar.Location = New System.Drawing.Point(24, 66)
        Me.S32Toolbar.Name = "S32Toolbar"
        Me.S32Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S32ToolOne
        '
        Me.S32ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S32ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S32ToolOne.Name = "S32ToolOne"
        Me.S32ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S32ToolOne.Text = "~"
        '
        'S33Toolbar
        '
        Me.S33Toolbar.Controls.Add(Me.S33ToolOne)
        Me.S33Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S33Toolbar.BackColor = System.Drawing.Color.White
        Me.S33Toolbar.Location = New System.Drawing.Point(48, 66)
        Me.S33Toolbar.Name = "S33Toolbar"
        Me.S33Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S33ToolOne
        '
        Me.S33ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S33ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S33ToolOne.Name = "S33ToolOne"
        Me.S33ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S33ToolOne.Text = "€"
        '
        'S35Toolbar
        '
        Me.S35Toolbar.Controls.Add(Me.S35ToolOne)
        Me.S35Toolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S35Toolbar.BackColor = System.Drawing.Color.White
        Me.S35Toolbar.Location = New System.Drawing.Point(72, 66)
        Me.S35Toolbar.Name = "S35Toolbar"
        Me.S35Toolbar.Size = New System.Drawing.Size(24, 22)
        '
        'S35ToolOne
        '
        Me.S35ToolOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.S35ToolOne.Location = New System.Drawing.Point(0, 0)
        Me.S35ToolOne.Name = "S35ToolOne"
        Me.S35ToolOne.Size = New System.Drawing.Size(22, 20)
        Me.S35ToolOne.Text = "£"
        '
        'S35bToolbar
        '
        Me.S35bToolbar.Controls.Add(Me.Tool2)
        Me.S35bToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S35bToolbar.BackColor = System.Drawing.Color.White
        Me.S35bToolbar.Location = New System.Drawing.Point(96, 66)
        Me.S35bToolbar.Name = "S35bToolbar"
        Me.S35bToolbar.Size = New System.Drawing.Size(24, 22)
        '
        'Tool2
        '
        Me.Tool2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Tool2.Location = New System.Drawing.Point(0, 0)
        Me.Tool2.Name = "Tool2"
        Me.Tool2.Size = New System.Drawing.Size(22, 20)
        Me.Tool2.Text = "°"
        '
        'SecondPanel
        '
        Me.SecondPanel.Controls.Add(Me.UpToolbar)
        Me.SecondPanel.Controls.Add(Me.PagesToolbar)
        Me.SecondPanel.Controls.Add(Me.ReserveToolbar)
        Me.SecondPanel.Controls.Add(Me.ReserveToolbar2)
        Me.SecondPanel.Controls.Add(Me.CancelToolbar2)
        Me.SecondPanel.Location = New System.Drawing.Point(0, 176)
        Me.SecondPanel.Name = "SecondPanel"
        Me.SecondPanel.Size = New System.Drawing.Size(240, 22)
        '
        'UpToolbar
        '
        Me.UpToolbar.Controls.Add(Me.UpDownTool)
        Me.UpToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UpToolbar.BackColor = System.Drawing.Color.White
        Me.UpToolbar.Location = New System.Drawing.Point(0, 0)
        Me.UpToolbar.Name = "UpToolbar"
        Me.UpToolbar.Size = New System.Drawing.Size(48, 22)
        '
        'UpDownTool
        '
        Me.UpDownTool.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpDownTool.Location = New System.Drawing.Point(0, 0)
        Me.UpDownTool.Name = "UpDownTool"
        Me.UpDownTool.Size = New System.Drawing.Size(46, 20)
        Me.UpDownTool.Text = "Maiusc"
        '
        'PagesToolbar
        '
        Me.PagesToolbar.Controls.Add(Me.PageTool)
        Me.PagesToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PagesToolbar.BackColor = System.Drawing.Color.White
        Me.PagesToolbar.Location = New System.Drawing.Point(48, 0)
        Me.PagesToolbar.Name = "PagesToolbar"
        Me.PagesToolbar.Size = New System.Drawing.Size(48, 22)
        '
        'PageTool
        '
        Me.PageTool.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PageTool.Location = New System.Drawing.Point(0, 0)
        Me.PageTool.Name = "PageTool"
        Me.PageTool.Size = New System.Drawing.Size(46, 20)
        Me.PageTool.Text = "Pagina"
        '
        'ReserveToolbar
        '
        Me.ReserveToolbar.Controls.Add(Me.ReserveTool)
        Me.ReserveToolbar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReserveToolbar.BackColor = System.Drawing.Color.White
        Me.ReserveToolbar.Location = New System.Drawing.Point(96, 0)
        Me.ReserveToolbar.Name = "ReserveToolbar"
        Me.ReserveToolbar.Size = New System.Drawing.Size(48, 22)
        '
        'ReserveTool
        '
        Me.ReserveTool.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReserveTool.Location = New System.Drawing.Point(0, 0)
        Me.ReserveTool.Name = "ReserveTool"
        Me.ReserveTool.Size = New System.Drawing.Size(46, 20)
        Me.ReserveTool.Text = "Riserva"
        '
        'ReserveToolbar2
        '
        Me.ReserveToolbar2.Controls.Add(Me.Tool3)
        Me.ReserveToolbar2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReserveToolbar2.BackColor = System.Drawing.Color.White
        Me.ReserveToolbar2.Location = New System.Drawing.Point(144, 0)
        Me.ReserveToolbar2.Name = "ReserveToolbar2"
        Me.ReserveToolbar2.Size = New System.Drawing.Size(48, 22)
        '
        'Tool3
        '
        Me.Tool3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Tool3.Location = New System.Drawing.Point(0, 0)
        Me.Tool3.Name = "Tool3"
        Me.Tool3.Size = New System.Drawing.Size(46, 20)
        Me.Tool3.Text = "Riserva"
        '
        'CancelToolbar2
        '
        Me.CancelToolbar2.Controls.Add(Me.Tool1)
        Me.CancelToolbar2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CancelToolbar2.BackColor = System.Drawing.Color.White
        Me.CancelToolbar2.Location = New System.Drawing.Point(192, 0)
        Me.CancelToolbar2.Name = "CancelToolbar2"
        Me.CancelToolbar2.Size = New System.Drawing.Size(48, 22)
        '
        'Tool1
        '
        Me.Tool1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Tool1.Location = New System.Drawing.Point(0, 0)
        Me.Tool1.Name = "Tool1"
        Me.Tool1.Size = New System.Drawing.Size(46, 20)
        Me.Tool1.Text = "Canc"
        '
        'TextTimer
        '
        Me.TextTimer.Interval = 500
        '
        'TextInputForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.KeysPanel)
        Me.Controls.Add(Me.TextPanel)
        Me.Name = "TextInputForm"
        Me.Text = "Testo"
        Me.TextPanel.ResumeLayout(False)
        Me.SubTextPanel.ResumeLayout(False)
        Me.BarPanel.ResumeLayout(False)
        Me.KeysPanel.ResumeLayout(False)
        Me.QToolbar.ResumeLayout(False)
        Me.WToolbar.ResumeLayout(False)
        Me.EToolbar.ResumeLayout(False)
        Me.RToolbar.ResumeLayout(False)
        Me.TToolbar.ResumeLayout(False)
        Me.YToolbar.ResumeLayout(False)
        Me.UToolbar.ResumeLayout(False)
        Me.IToolbar.ResumeLayout(False)
        Me.OToolbar.ResumeLayout(False)
        Me.PToolbar.ResumeLayout(False)
        Me.AToolbar.ResumeLayout(False)
        Me.SToolbar.ResumeLayout(False)
        Me.DToolbar.ResumeLayout(False)
        Me.FToolbar.ResumeLayout(False)
        Me.GToolbar.ResumeLayout(False)
        Me.HToolbar.ResumeLayout(False)
        Me.JToolbar.ResumeLayout(False)
        Me.KToolbar.ResumeLayout(False)
        Me.LToolbar.ResumeLayout(False)
        Me.ZToolbar.ResumeLayout(False)
        Me.XToolbar.ResumeLayout(False)
        Me.CToolbar.ResumeLayout(False)
        Me.VToolbar.ResumeLayout(False)
        Me.BToolbar.ResumeLayout(False)
        Me.NToolbar.ResumeLayout(False)
        Me.MToolbar.ResumeLayout(False)
        Me.CommaToolbar.ResumeLayout(False)
        Me.PeriodToolbar.ResumeLayout(False)
        Me.Toolbar123.ResumeLayout(False)
        Me.AbcToolbar.ResumeLayout(False)
        Me.CRToolbar.ResumeLayout(False)
        Me.CancelToolbar.ResumeLayout(False)
        Me.SpecialPanel.ResumeLayout(False)
        Me.S1Toolbar.ResumeLayout(False)
        Me.S2Toolbar.ResumeLayout(False)
        Me.S3Toolbar.ResumeLayout(False)
        Me.S4Toolbar.ResumeLayout(False)
        Me.S5Toolbar.ResumeLayout(False)
        Me.S6Toolbar.ResumeLayout(False)
        Me.S7Toolbar.ResumeLayout(False)
        Me.S8Toolbar.ResumeLayout(False)
        Me.S9Toolbar.ResumeLayout(False)
        Me.S10Toolbar.ResumeLayout(False)
        Me.S11Toolbar.ResumeLayout(False)
        Me.S12Toolbar.ResumeLayout(False)
        Me.S13Toolbar.ResumeLayout(False)
        Me.S14Toolbar.ResumeLayout(False)
        Me.S15Toolbar.ResumeLayout(False)
        Me.S16Toolbar.ResumeLayout(False)
        Me.S17Toolbar.ResumeLayout(False)
        Me.S18Toolbar.ResumeLayout(False)
        Me.S19Toolbar.ResumeLayout(False)
        Me.S20Toolbar.ResumeLayout(False)
        Me.S21Toolbar.ResumeLayout(False)
        Me.S22Toolbar.ResumeLayout(False)
        Me.S23Toolbar.ResumeLayout(False)
        Me.S24Toolbar.ResumeLayout(False)
        Me.S25Toolbar.ResumeLayout(False)
        Me.S26Toolbar.ResumeLayout(False)
        Me.S27Toolbar.ResumeLayout(False)
        Me.S28Toolbar.ResumeLayout(False)
        Me.S29Toolbar.ResumeLayout(False)
        Me.S30Toolbar.ResumeLayout(False)
        Me.S31Toolbar.ResumeLayout(False)
        Me.S32Toolbar.ResumeLayout(False)
        Me.S33Toolbar.ResumeLayout(False)
        Me.S35Toolbar.ResumeLayout(False)
        Me.S35bToolbar.ResumeLayout(False)
        Me.SecondPanel.ResumeLayout(False)
        Me.UpToolbar.ResumeLayout(False)
        Me.PagesToolbar.ResumeLayout(False)
        Me.ReserveToolbar.ResumeLayout(False)
        Me.ReserveToolbar2.ResumeLayout(False)
        Me.CancelToolbar2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents KeysPanel As System.Windows.Forms.Panel
    Friend WithEvents QToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents QTextOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents QTextTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents SubTextPanel As System.Windows.Forms.Panel
    Friend WithEvents TextLabel As System.Windows.Forms.Label
    Friend WithEvents TextPanel As System.Windows.Forms.Panel
    Friend WithEvents BarPanel As System.Windows.Forms.Panel
    Friend WithEvents EscPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ConfirmPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents SecondPanel As System.Windows.Forms.Panel
    Friend WithEvents Toolbar123 As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents AToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents AToolbarOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents AToolbarTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents Toolbar123Item As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents TToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents TTextOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents TTextTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents RToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents RTextOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents RTextTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents EToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents ETextOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents ETextTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents WToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents WTextOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents WTextTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents PToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents PTextOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents PTextTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents OToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents OTextOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents OTextTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents IToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents ITextOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents ITextTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents UToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents UTextOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents UTextTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents YToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents YTextOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents YTextTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents SToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents SToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents SToolTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents LToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents LToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents LToolTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents KToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents KToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents KToolTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents JToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents JToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents JToolTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents HToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents HToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents HToolTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents GToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents GToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents GToolTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents FToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents FToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents FToolTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents DToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents DToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents DToolTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents CToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents CToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents CToolTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents XToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents XToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents XToolTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents ZToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents ZToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents ZToolTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents PeriodToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents PeriodToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents PeriodToolTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents NToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents NToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents NToolTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents BToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents BToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents BToolTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents VToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents VToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents VToolTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents MToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents MToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents MToolTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents SpaceToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents CommaToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents CommaToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents CommaToolTwo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents ReserveToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents ReserveTool As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents TextTimer As System.Windows.Forms.Timer
    Friend WithEvents TextBox As Renvaren.Controls.RichTextBox.RichTextBox
    Friend WithEvents SpecialPanel As System.Windows.Forms.Panel
    Friend WithEvents S27Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S27ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S26Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S26ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S28Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S28ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S25Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S25ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S24Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S24ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S23Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S23ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S22Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S22ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S21Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S21ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S20Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S20ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S19Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S19ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S18Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S18ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S17Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S17ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S16Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S16ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S15Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S15ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S14Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S14ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S13Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S13ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S12Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S12ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S10Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S10ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S9Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S9ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S8Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S8ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S7Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S7ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S6Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S6ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S5Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S5ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S4Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S4ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S3Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S3ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S2Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S2ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents AbcToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents AbcTool As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S11Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S11ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S1Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S1ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S29Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S29ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents PagesToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents PageTool As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S35Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S35ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S33Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S33ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S32Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S32ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S31Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S31ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S30Toolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents S30ToolOne As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents CRToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents CRTool As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents CancelToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents CancelTool As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents UpToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents UpDownTool As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents CancelToolbar2 As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents Tool1 As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents S35bToolbar As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents Tool2 As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents ReserveToolbar2 As Renvaren.Controls.CommonControls.ToolbarControl
    Friend WithEvents Tool3 As Renvaren.Controls.CommonControls.ToolbarItem
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Info

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelPrincipale = New System.Windows.Forms.Panel
        Me.IconaTitolo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.TestoTitolo = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.PanelRosso = New System.Windows.Forms.Panel
        Me.ImageButtonDXF = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ImageButtonSHAPE = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ImageButtonASCII = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ImageButtonPregeo = New Renvaren.Controls.OutlookControls.ImageButton
        Me.PanelContienefile = New System.Windows.Forms.Panel
        Me.LabelDir = New System.Windows.Forms.Label
        Me.TextBoxlavoro = New System.Windows.Forms.TextBox
        Me.PictureBoxCartellaTXT = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ComboBoxEstensione = New System.Windows.Forms.ComboBox
        Me.ImageButtonVia = New Renvaren.Controls.OutlookControls.ImageButton
        Me.PanelTree = New System.Windows.Forms.Panel
        Me.LabelCartella = New System.Windows.Forms.Label
        Me.TreeViewAlbero = New System.Windows.Forms.TreeView
        Me.SmartGridFile = New Renvaren.Controls.SmartGrid.SmartGrid
        Me.Seleziona = New Renvaren.Controls.SmartGrid.Column
        Me.Lingua = New Renvaren.Controls.SmartGrid.Column
        Me.Testi = New Renvaren.Controls.SmartGrid.Style
        Me.PanelSimbolo = New System.Windows.Forms.Panel
        Me.IconaDefinizioneElemento = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.TestoDefinizioneElemento = New Renvaren.Controls.CommonControls.ToolbarItem
        Me.LabelSimbolo = New System.Windows.Forms.Label
        Me.TextBoxSimbolo = New System.Windows.Forms.TextBox
        Me.PictureBoxSimbolo = New System.Windows.Forms.PictureBox
        Me.LabelDimSymbol = New System.Windows.Forms.Label
        Me.TextBoxDimSimbolo = New System.Windows.Forms.TextBox
        Me.PanelSimboli = New System.Windows.Forms.Panel
        Me.PictureBoxTabSimbolo = New System.Windows.Forms.PictureBox
        Me.PanelColore = New System.Windows.Forms.Panel
        Me.LabelColore = New System.Windows.Forms.Label
        Me.PictureBoxColoreElemento = New System.Windows.Forms.PictureBox
        Me.PanelColoriBase = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.PictureBoxAltriColori = New System.Windows.Forms.PictureBox
        Me.PictureBoxColore = New System.Windows.Forms.PictureBox
        Me.PanelDisegno = New System.Windows.Forms.Panel
        Me.SpazioDisegno = New System.Windows.Forms.PictureBox
        Me.CheckBoxDisegno = New System.Windows.Forms.CheckBox
        Me.ImageButtonZu = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ImageButtonZm = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ImageButtonGPS = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ImageButtonEsceDisegno = New Renvaren.Controls.OutlookControls.ImageButton
        Me.PanelAccessori = New System.Windows.Forms.Panel
        Me.LabelLayer = New System.Windows.Forms.Label
        Me.TextBoxLayer = New System.Windows.Forms.TextBox
        Me.ListBoxLayer = New System.Windows.Forms.ListBox
        Me.PanelInfoComuni = New System.Windows.Forms.Panel
        Me.PanelTipoASCII = New System.Windows.Forms.Panel
        Me.LabelTipiInfo = New System.Windows.Forms.Label
        Me.ComboBoxTipiInfo = New System.Windows.Forms.ComboBox
        Me.LabelSeparatore = New System.Windows.Forms.Label
        Me.ComboBoxSeparatore = New System.Windows.Forms.ComboBox
        Me.TextBoxInfo = New System.Windows.Forms.TextBox
        Me.PanelPQ = New System.Windows.Forms.Panel
        Me.CheckBoxSoloPQ = New System.Windows.Forms.CheckBox
        Me.PanelBasePregeo = New System.Windows.Forms.Panel
        Me.CheckBoxBase = New System.Windows.Forms.CheckBox
        Me.LabelConteggia = New System.Windows.Forms.Label
        Me.PanelBasso = New System.Windows.Forms.Panel
        Me.ImageButtonConferma = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ImageButtonAnnulla = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ImageButtonEsce = New Renvaren.Controls.OutlookControls.ImageButton
        Me.PanelAttesa = New System.Windows.Forms.Panel
        Me.ImageButtonAttesa = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ListBoxSottoCartelle = New System.Windows.Forms.ListBox
        Me.ListBoxCartelle = New System.Windows.Forms.ListBox
        Me.ListBoxColori = New System.Windows.Forms.ListBox
        Me.ListBoxSimboli = New System.Windows.Forms.ListBox
        Me.ListBoxAltriColori = New System.Windows.Forms.ListBox
        Me.ListBoxSchede = New System.Windows.Forms.ListBox
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
        Me.PanelPrincipale.SuspendLayout()
        Me.PanelContienefile.SuspendLayout()
        Me.PanelTree.SuspendLayout()
        Me.PanelSimbolo.SuspendLayout()
        Me.PanelSimboli.SuspendLayout()
        Me.PanelColore.SuspendLayout()
        Me.PanelColoriBase.SuspendLayout()
        Me.PanelDisegno.SuspendLayout()
        Me.PanelAccessori.SuspendLayout()
        Me.PanelInfoComuni.SuspendLayout()
        Me.PanelTipoASCII.SuspendLayout()
        Me.PanelPQ.SuspendLayout()
        Me.PanelBasePregeo.SuspendLayout()
        Me.PanelBasso.SuspendLayout()
        Me.PanelAttesa.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPrincipale
        '
        Me.PanelPrincipale.Controls.Add(Me.IconaTitolo)
        Me.PanelPrincipale.Controls.Add(Me.TestoTitolo)
        Me.PanelPrincipale.Controls.Add(Me.PanelRosso)
        Me.PanelPrincipale.Controls.Add(Me.ImageButtonDXF)
        Me.PanelPrincipale.Controls.Add(Me.ImageButtonSHAPE)
        Me.PanelPrincipale.Controls.Add(Me.ImageButtonASCII)
        Me.PanelPrincipale.Controls.Add(Me.ImageButtonPregeo)
        Me.PanelPrincipale.Controls.Add(Me.PanelContienefile)
        Me.PanelPrincipale.Controls.Add(Me.ImageButtonVia)
        Me.PanelPrincipale.Location = New System.Drawing.Point(0, 0)
        Me.PanelPrincipale.Name = "PanelPrincipale"
        Me.PanelPrincipale.Size = New System.Drawing.Size(240, 256)
        '
        'IconaTitolo
        '
        Me.IconaTitolo.Image = New System.Drawing.Bitmap(16, 16)
        Me.IconaTitolo.Location = New System.Drawing.Point(2, 2)
        Me.IconaTitolo.Name = "IconaTitolo"
        Me.IconaTitolo.Size = New System.Drawing.Size(20, 20)
        '
        'TestoTitolo
        '
        Me.TestoTitolo.Location = New System.Drawing.Point(24, 2)
        Me.TestoTitolo.Name = "TestoTitolo"
        Me.TestoTitolo.Size = New System.Drawing.Size(200, 20)
        Me.TestoTitolo.Text = "Informazioni"
        '
        'PanelRosso
        '
        Me.PanelRosso.BackColor = System.Drawing.Color.Red
        Me.PanelRosso.Location = New System.Drawing.Point(0, 24)
        Me.PanelRosso.Name = "PanelRosso"
        Me.PanelRosso.Size = New System.Drawing.Size(240, 3)
        '
        'ImageButtonDXF
        '
        Me.ImageButtonDXF.Image = New System.Drawing.Bitmap(16, 16)
        Me.ImageButtonDXF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButtonDXF.Location = New System.Drawing.Point(4, 32)
        Me.ImageButtonDXF.Name = "ImageButtonDXF"
        Me.ImageButtonDXF.Size = New System.Drawing.Size(114, 36)
        Me.ImageButtonDXF.Text = "DXF"
        '
        'ImageButtonSHAPE
        '
        Me.ImageButtonSHAPE.Image = New System.Drawing.Bitmap(16, 16)
        Me.ImageButtonSHAPE.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButtonSHAPE.Location = New System.Drawing.Point(122, 32)
        Me.ImageButtonSHAPE.Name = "ImageButtonSHAPE"
        Me.ImageButtonSHAPE.Size = New System.Drawing.Size(114, 36)
        Me.ImageButtonSHAPE.Text = "SHAPE"
        '
        'ImageButtonASCII
        '
        Me.ImageButtonASCII.Image = New System.Drawing.Bitmap(16, 16)
        Me.ImageButtonASCII.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButtonASCII.Location = New System.Drawing.Point(4, 72)
        Me.ImageButtonASCII.Name = "ImageButtonASCII"
        Me.ImageButtonASCII.Size = New System.Drawing.Size(114, 36)
        Me.ImageButtonASCII.Text = "ASCII"
        '
        'ImageButtonPregeo
        '
        Me.ImageButtonPregeo.Image = New System.Drawing.Bitmap(16, 16)
        Me.ImageButtonPregeo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButtonPregeo.Location = New System.Drawing.Point(122, 72)
        Me.ImageButtonPregeo.Name = "ImageButtonPregeo"
        Me.ImageButtonPregeo.Size = New System.Drawing.Size(114, 36)
        Me.ImageButtonPregeo.Text = "Pregeo"
        '
        'PanelContienefile
        '
        Me.PanelContienefile.Controls.Add(Me.LabelDir)
        Me.PanelContienefile.Controls.Add(Me.TextBoxlavoro)
        Me.PanelContienefile.Controls.Add(Me.PictureBoxCartellaTXT)
        Me.PanelContienefile.Controls.Add(Me.ComboBoxEstensione)
        Me.PanelContienefile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelContienefile.Location = New System.Drawing.Point(4, 112)
        Me.PanelContienefile.Name = "PanelContienefile"
        Me.PanelContienefile.Size = New System.Drawing.Size(232, 108)
        '
        'LabelDir
        '
        Me.LabelDir.Location = New System.Drawing.Point(2, 2)
        Me.LabelDir.Name = "LabelDir"
        Me.LabelDir.Size = New System.Drawing.Size(226, 16)
        Me.LabelDir.Text = "Cartella del lavoro"
        '
        'TextBoxlavoro
        '
        Me.TextBoxlavoro.Location = New System.Drawing.Point(2, 20)
        Me.TextBoxlavoro.Name = "TextBoxlavoro"
        Me.TextBoxlavoro.Size = New System.Drawing.Size(188, 20)
        '
        'PictureBoxCartellaTXT
        '
        Me.PictureBoxCartellaTXT.Image = New System.Drawing.Bitmap(16, 16)
        Me.PictureBoxCartellaTXT.Location = New System.Drawing.Point(194, 18)
        Me.PictureBoxCartellaTXT.Name = "PictureBoxCartellaTXT"
        Me.PictureBoxCartellaTXT.Size = New System.Drawing.Size(34, 24)
        '
        'ComboBoxEstensione
        '
        Me.ComboBoxEstensione.Items.AddRange(New Object() {".txt", ".dxf", ".shp", ".dat"})
        Me.ComboBoxEstensione.Location = New System.Drawing.Point(2, 46)
        Me.ComboBoxEstensione.Name = "ComboBoxEstensione"
        Me.ComboBoxEstensione.Size = New System.Drawing.Size(120, 22)
        '
        'ImageButtonVia
        '
        Me.ImageButtonVia.Location = New System.Drawing.Point(4, 224)
        Me.ImageButtonVia.Name = "ImageButtonVia"
        Me.ImageButtonVia.Size = New System.Drawing.Size(232, 28)
        Me.ImageButtonVia.Text = "Avvia importazione"
        '
        'PanelTree
        '
        Me.PanelTree.Controls.Add(Me.LabelCartella)
        Me.PanelTree.Controls.Add(Me.TreeViewAlbero)
        Me.PanelTree.Controls.Add(Me.SmartGridFile)
        Me.PanelTree.Visible = False
        Me.PanelTree.Location = New System.Drawing.Point(0, 0)
        Me.PanelTree.Name = "PanelTree"
        Me.PanelTree.Size = New System.Drawing.Size(240, 256)
        '
        'LabelCartella
        '
        Me.LabelCartella.Location = New System.Drawing.Point(4, 4)
        Me.LabelCartella.Name = "LabelCartella"
        Me.LabelCartella.Size = New System.Drawing.Size(232, 16)
        Me.LabelCartella.Text = "Cartelle"
        '
        'TreeViewAlbero
        '
        Me.TreeViewAlbero.Location = New System.Drawing.Point(4, 22)
        Me.TreeViewAlbero.Name = "TreeViewAlbero"
        Me.TreeViewAlbero.Size = New System.Drawing.Size(232, 110)
        '
        'SmartGridFile
        '
        Me.SmartGridFile.Columns.Add(Me.Seleziona)
        Me.SmartGridFile.Columns.Add(Me.Lingua)
        Me.SmartGridFile.Location = New System.Drawing.Point(4, 136)
        Me.SmartGridFile.Name = "SmartGridFile"
        Me.SmartGridFile.Size = New System.Drawing.Size(232, 116)
        '
        'Seleziona
        '
        Me.Seleziona.Style = Me.Testi
        Me.Seleziona.Name = "Seleziona"
        Me.Seleziona.Width = 60
        Me.Seleziona.HeaderText = "Seleziona"
        '
        'Lingua
        '
        Me.Lingua.Style = Me.Testi
        Me.Lingua.Name = "Lingua"
        Me.Lingua.Width = 168
        Me.Lingua.HeaderText = "File"
        '
        'Testi
        '
        Me.Testi.ForeColor = System.Drawing.Color.Black
        '
        'PanelSimbolo
        '
        Me.PanelSimbolo.Controls.Add(Me.IconaDefinizioneElemento)
        Me.PanelSimbolo.Controls.Add(Me.TestoDefinizioneElemento)
        Me.PanelSimbolo.Controls.Add(Me.LabelSimbolo)
        Me.PanelSimbolo.Controls.Add(Me.TextBoxSimbolo)
        Me.PanelSimbolo.Controls.Add(Me.PictureBoxSimbolo)
        Me.PanelSimbolo.Controls.Add(Me.LabelDimSymbol)
        Me.PanelSimbolo.Controls.Add(Me.TextBoxDimSimbolo)
        Me.PanelSimbolo.Controls.Add(Me.PanelSimboli)
        Me.PanelSimbolo.Visible = False
        Me.PanelSimbolo.Location = New System.Drawing.Point(0, 0)
        Me.PanelSimbolo.Name = "PanelSimbolo"
        Me.PanelSimbolo.Size = New System.Drawing.Size(240, 256)
        '
        'IconaDefinizioneElemento
        '
        Me.IconaDefinizioneElemento.Image = New System.Drawing.Bitmap(16, 16)
        Me.IconaDefinizioneElemento.Location = New System.Drawing.Point(2, 2)
        Me.IconaDefinizioneElemento.Name = "IconaDefinizioneElemento"
        Me.IconaDefinizioneElemento.Size = New System.Drawing.Size(20, 20)
        '
        'TestoDefinizioneElemento
        '
        Me.TestoDefinizioneElemento.Location = New System.Drawing.Point(24, 2)
        Me.TestoDefinizioneElemento.Name = "TestoDefinizioneElemento"
        Me.TestoDefinizioneElemento.Size = New System.Drawing.Size(200, 20)
        Me.TestoDefinizioneElemento.Text = "Definizione elemento"
        '
        'LabelSimbolo
        '
        Me.LabelSimbolo.Location = New System.Drawing.Point(4, 30)
        Me.LabelSimbolo.Name = "LabelSimbolo"
        Me.LabelSimbolo.Size = New System.Drawing.Size(80, 16)
        Me.LabelSimbolo.Text = "Simbolo"
        '
        'TextBoxSimbolo
        '
        Me.TextBoxSimbolo.Location = New System.Drawing.Point(86, 28)
        Me.TextBoxSimbolo.Name = "TextBoxSimbolo"
        Me.TextBoxSimbolo.Size = New System.Drawing.Size(110, 20)
        '
        'PictureBoxSimbolo
        '
        Me.PictureBoxSimbolo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxSimbolo.Location = New System.Drawing.Point(200, 26)
        Me.PictureBoxSimbolo.Name = "PictureBoxSimbolo"
        Me.PictureBoxSimbolo.Size = New System.Drawing.Size(36, 24)
        '
        'LabelDimSymbol
        '
        Me.LabelDimSymbol.Location = New System.Drawing.Point(4, 54)
        Me.LabelDimSymbol.Name = "LabelDimSymbol"
        Me.LabelDimSymbol.Size = New System.Drawing.Size(80, 16)
        Me.LabelDimSymbol.Text = "Dimensione"
        '
        'TextBoxDimSimbolo
        '
        Me.TextBoxDimSimbolo.Location = New System.Drawing.Point(86, 52)
        Me.TextBoxDimSimbolo.Name = "TextBoxDimSimbolo"
        Me.TextBoxDimSimbolo.Size = New System.Drawing.Size(110, 20)
        '
        'PanelSimboli
        '
        Me.PanelSimboli.Controls.Add(Me.PictureBoxTabSimbolo)
        Me.PanelSimboli.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSimboli.Location = New System.Drawing.Point(4, 78)
        Me.PanelSimboli.Name = "PanelSimboli"
        Me.PanelSimboli.Size = New System.Drawing.Size(232, 174)
        '
        'PictureBoxTabSimbolo
        '
        Me.PictureBoxTabSimbolo.BackColor = System.Drawing.Color.White
        Me.PictureBoxTabSimbolo.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxTabSimbolo.Name = "PictureBoxTabSimbolo"
        Me.PictureBoxTabSimbolo.Size = New System.Drawing.Size(230, 172)
        '
        'PanelColore
        '
        Me.PanelColore.Controls.Add(Me.LabelColore)
        Me.PanelColore.Controls.Add(Me.PictureBoxColoreElemento)
        Me.PanelColore.Controls.Add(Me.PanelColoriBase)
        Me.PanelColore.Controls.Add(Me.PictureBoxAltriColori)
        Me.PanelColore.Controls.Add(Me.PictureBoxColore)
        Me.PanelColore.Visible = False
        Me.PanelColore.Location = New System.Drawing.Point(0, 0)
        Me.PanelColore.Name = "PanelColore"
        Me.PanelColore.Size = New System.Drawing.Size(240, 256)
        '
        'LabelColore
        '
        Me.LabelColore.Location = New System.Drawing.Point(4, 4)
        Me.LabelColore.Name = "LabelColore"
        Me.LabelColore.Size = New System.Drawing.Size(150, 16)
        Me.LabelColore.Text = "Colore elemento"
        '
        'PictureBoxColoreElemento
        '
        Me.PictureBoxColoreElemento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxColoreElemento.Location = New System.Drawing.Point(196, 2)
        Me.PictureBoxColoreElemento.Name = "PictureBoxColoreElemento"
        Me.PictureBoxColoreElemento.Size = New System.Drawing.Size(40, 20)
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
        Me.PanelColoriBase.Location = New System.Drawing.Point(4, 26)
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
        Me.PictureBoxAltriColori.Location = New System.Drawing.Point(4, 146)
        Me.PictureBoxAltriColori.Name = "PictureBoxAltriColori"
        Me.PictureBoxAltriColori.Size = New System.Drawing.Size(232, 60)
        '
        'PictureBoxColore
        '
        Me.PictureBoxColore.BackColor = System.Drawing.Color.White
        Me.PictureBoxColore.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxColore.Location = New System.Drawing.Point(4, 212)
        Me.PictureBoxColore.Name = "PictureBoxColore"
        Me.PictureBoxColore.Size = New System.Drawing.Size(60, 36)
        '
        'PanelDisegno
        '
        Me.PanelDisegno.Controls.Add(Me.SpazioDisegno)
        Me.PanelDisegno.Controls.Add(Me.CheckBoxDisegno)
        Me.PanelDisegno.Controls.Add(Me.ImageButtonZu)
        Me.PanelDisegno.Controls.Add(Me.ImageButtonZm)
        Me.PanelDisegno.Controls.Add(Me.ImageButtonGPS)
        Me.PanelDisegno.Controls.Add(Me.ImageButtonEsceDisegno)
        Me.PanelDisegno.Visible = False
        Me.PanelDisegno.Location = New System.Drawing.Point(0, 0)
        Me.PanelDisegno.Name = "PanelDisegno"
        Me.PanelDisegno.Size = New System.Drawing.Size(240, 256)
        '
        'SpazioDisegno
        '
        Me.SpazioDisegno.BackColor = System.Drawing.Color.White
        Me.SpazioDisegno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpazioDisegno.Location = New System.Drawing.Point(0, 0)
        Me.SpazioDisegno.Name = "SpazioDisegno"
        Me.SpazioDisegno.Size = New System.Drawing.Size(240, 222)
        '
        'CheckBoxDisegno
        '
        Me.CheckBoxDisegno.Location = New System.Drawing.Point(4, 228)
        Me.CheckBoxDisegno.Name = "CheckBoxDisegno"
        Me.CheckBoxDisegno.Size = New System.Drawing.Size(60, 22)
        Me.CheckBoxDisegno.Text = "Punti"
        '
        'ImageButtonZu
        '
        Me.ImageButtonZu.Location = New System.Drawing.Point(66, 226)
        Me.ImageButtonZu.Name = "ImageButtonZu"
        Me.ImageButtonZu.Size = New System.Drawing.Size(41, 26)
        Me.ImageButtonZu.Text = "Z+"
        '
        'ImageButtonZm
        '
        Me.ImageButtonZm.Location = New System.Drawing.Point(109, 226)
        Me.ImageButtonZm.Name = "ImageButtonZm"
        Me.ImageButtonZm.Size = New System.Drawing.Size(41, 26)
        Me.ImageButtonZm.Text = "Z-"
        '
        'ImageButtonGPS
        '
        Me.ImageButtonGPS.Location = New System.Drawing.Point(152, 226)
        Me.ImageButtonGPS.Name = "ImageButtonGPS"
        Me.ImageButtonGPS.Size = New System.Drawing.Size(41, 26)
        Me.ImageButtonGPS.Text = "GPS"
        '
        'ImageButtonEsceDisegno
        '
        Me.ImageButtonEsceDisegno.Location = New System.Drawing.Point(195, 226)
        Me.ImageButtonEsceDisegno.Name = "ImageButtonEsceDisegno"
        Me.ImageButtonEsceDisegno.Size = New System.Drawing.Size(41, 26)
        Me.ImageButtonEsceDisegno.Text = "Esci"
        '
        'PanelAccessori
        '
        Me.PanelAccessori.Controls.Add(Me.LabelLayer)
        Me.PanelAccessori.Controls.Add(Me.TextBoxLayer)
        Me.PanelAccessori.Controls.Add(Me.ListBoxLayer)
        Me.PanelAccessori.Controls.Add(Me.PanelInfoComuni)
        Me.PanelAccessori.Visible = False
        Me.PanelAccessori.Location = New System.Drawing.Point(0, 0)
        Me.PanelAccessori.Name = "PanelAccessori"
        Me.PanelAccessori.Size = New System.Drawing.Size(240, 256)
        '
        'LabelLayer
        '
        Me.LabelLayer.Location = New System.Drawing.Point(4, 6)
        Me.LabelLayer.Name = "LabelLayer"
        Me.LabelLayer.Size = New System.Drawing.Size(60, 16)
        Me.LabelLayer.Text = "Layer"
        '
        'TextBoxLayer
        '
        Me.TextBoxLayer.Location = New System.Drawing.Point(66, 4)
        Me.TextBoxLayer.Name = "TextBoxLayer"
        Me.TextBoxLayer.Size = New System.Drawing.Size(170, 20)
        '
        'ListBoxLayer
        '
        Me.ListBoxLayer.Location = New System.Drawing.Point(4, 28)
        Me.ListBoxLayer.Name = "ListBoxLayer"
        Me.ListBoxLayer.Size = New System.Drawing.Size(232, 56)
        '
        'PanelInfoComuni
        '
        Me.PanelInfoComuni.Controls.Add(Me.PanelTipoASCII)
        Me.PanelInfoComuni.Controls.Add(Me.PanelPQ)
        Me.PanelInfoComuni.Controls.Add(Me.PanelBasePregeo)
        Me.PanelInfoComuni.Location = New System.Drawing.Point(4, 88)
        Me.PanelInfoComuni.Name = "PanelInfoComuni"
        Me.PanelInfoComuni.Size = New System.Drawing.Size(232, 164)
        '
        'PanelTipoASCII
        '
        Me.PanelTipoASCII.Controls.Add(Me.LabelTipiInfo)
        Me.PanelTipoASCII.Controls.Add(Me.ComboBoxTipiInfo)
        Me.PanelTipoASCII.Controls.Add(Me.LabelSeparatore)
        Me.PanelTipoASCII.Controls.Add(Me.ComboBoxSeparatore)
        Me.PanelTipoASCII.Controls.Add(Me.TextBoxInfo)
        Me.PanelTipoASCII.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTipoASCII.Location = New System.Drawing.Point(0, 0)
        Me.PanelTipoASCII.Name = "PanelTipoASCII"
        Me.PanelTipoASCII.Size = New System.Drawing.Size(232, 96)
        '
        'LabelTipiInfo
        '
        Me.LabelTipiInfo.Location = New System.Drawing.Point(2, 4)
        Me.LabelTipiInfo.Name = "LabelTipiInfo"
        Me.LabelTipiInfo.Size = New System.Drawing.Size(90, 16)
        Me.LabelTipiInfo.Text = "Tipo info"
        '
        'ComboBoxTipiInfo
        '
        Me.ComboBoxTipiInfo.Location = New System.Drawing.Point(94, 2)
        Me.ComboBoxTipiInfo.Name = "ComboBoxTipiInfo"
        Me.ComboBoxTipiInfo.Size = New System.Drawing.Size(134, 22)
        '
        'LabelSeparatore
        '
        Me.LabelSeparatore.Location = New System.Drawing.Point(2, 30)
        Me.LabelSeparatore.Name = "LabelSeparatore"
        Me.LabelSeparatore.Size = New System.Drawing.Size(90, 16)
        Me.LabelSeparatore.Text = "Separatore"
        '
        'ComboBoxSeparatore
        '
        Me.ComboBoxSeparatore.Items.AddRange(New Object() {";", ",", "Tab", "Spazio"})
        Me.ComboBoxSeparatore.Location = New System.Drawing.Point(94, 28)
        Me.ComboBoxSeparatore.Name = "ComboBoxSeparatore"
        Me.ComboBoxSeparatore.Size = New System.Drawing.Size(134, 22)
        '
        'TextBoxInfo
        '
        Me.TextBoxInfo.Multiline = True
        Me.TextBoxInfo.Location = New System.Drawing.Point(2, 54)
        Me.TextBoxInfo.Name = "TextBoxInfo"
        Me.TextBoxInfo.Size = New System.Drawing.Size(226, 38)
        '
        'PanelPQ
        '
        Me.PanelPQ.Controls.Add(Me.CheckBoxSoloPQ)
        Me.PanelPQ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelPQ.Location = New System.Drawing.Point(0, 100)
        Me.PanelPQ.Name = "PanelPQ"
        Me.PanelPQ.Size = New System.Drawing.Size(232, 26)
        '
        'CheckBoxSoloPQ
        '
        Me.CheckBoxSoloPQ.Location = New System.Drawing.Point(2, 2)
        Me.CheckBoxSoloPQ.Name = "CheckBoxSoloPQ"
        Me.CheckBoxSoloPQ.Size = New System.Drawing.Size(226, 20)
        Me.CheckBoxSoloPQ.Text = "Solo punti quotati"
        '
        'PanelBasePregeo
        '
        Me.PanelBasePregeo.Controls.Add(Me.CheckBoxBase)
        Me.PanelBasePregeo.Controls.Add(Me.LabelConteggia)
        Me.PanelBasePregeo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBasePregeo.Location = New System.Drawing.Point(0, 130)
        Me.PanelBasePregeo.Name = "PanelBasePregeo"
        Me.PanelBasePregeo.Size = New System.Drawing.Size(232, 30)
        '
        'CheckBoxBase
        '
        Me.CheckBoxBase.Location = New System.Drawing.Point(2, 4)
        Me.CheckBoxBase.Name = "CheckBoxBase"
        Me.CheckBoxBase.Size = New System.Drawing.Size(110, 20)
        Me.CheckBoxBase.Text = "Basi"
        '
        'LabelConteggia
        '
        Me.LabelConteggia.Location = New System.Drawing.Point(116, 6)
        Me.LabelConteggia.Name = "LabelConteggia"
        Me.LabelConteggia.Size = New System.Drawing.Size(112, 16)
        Me.LabelConteggia.Text = "Conteggio: 0"
        '
        'PanelBasso
        '
        Me.PanelBasso.Controls.Add(Me.ImageButtonConferma)
        Me.PanelBasso.Controls.Add(Me.ImageButtonAnnulla)
        Me.PanelBasso.Controls.Add(Me.ImageButtonEsce)
        Me.PanelBasso.Location = New System.Drawing.Point(0, 256)
        Me.PanelBasso.Name = "PanelBasso"
        Me.PanelBasso.Size = New System.Drawing.Size(240, 38)
        '
        'ImageButtonConferma
        '
        Me.ImageButtonConferma.Image = New System.Drawing.Bitmap(16, 16)
        Me.ImageButtonConferma.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButtonConferma.Location = New System.Drawing.Point(4, 4)
        Me.ImageButtonConferma.Name = "ImageButtonConferma"
        Me.ImageButtonConferma.Size = New System.Drawing.Size(76, 30)
        Me.ImageButtonConferma.Text = "Conferma"
        '
        'ImageButtonAnnulla
        '
        Me.ImageButtonAnnulla.Image = New System.Drawing.Bitmap(16, 16)
        Me.ImageButtonAnnulla.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButtonAnnulla.Location = New System.Drawing.Point(82, 4)
        Me.ImageButtonAnnulla.Name = "ImageButtonAnnulla"
        Me.ImageButtonAnnulla.Size = New System.Drawing.Size(76, 30)
        Me.ImageButtonAnnulla.Text = "Annulla"
        '
        'ImageButtonEsce
        '
        Me.ImageButtonEsce.Image = New System.Drawing.Bitmap(16, 16)
        Me.ImageButtonEsce.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButtonEsce.Location = New System.Drawing.Point(160, 4)
        Me.ImageButtonEsce.Name = "ImageButtonEsce"
        Me.ImageButtonEsce.Size = New System.Drawing.Size(76, 30)
        Me.ImageButtonEsce.Text = "Esci"
        '
        'PanelAttesa
        '
        Me.PanelAttesa.Controls.Add(Me.ImageButtonAttesa)
        Me.PanelAttesa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelAttesa.Visible = False
        Me.PanelAttesa.Location = New System.Drawing.Point(40, 110)
        Me.PanelAttesa.Name = "PanelAttesa"
        Me.PanelAttesa.Size = New System.Drawing.Size(160, 60)
        '
        'ImageButtonAttesa
        '
        Me.ImageButtonAttesa.Location = New System.Drawing.Point(4, 4)
        Me.ImageButtonAttesa.Name = "ImageButtonAttesa"
        Me.ImageButtonAttesa.Size = New System.Drawing.Size(150, 50)
        Me.ImageButtonAttesa.Text = "Attendere..."
        '
        'ListBoxSottoCartelle
        '
        Me.ListBoxSottoCartelle.Visible = False
        Me.ListBoxSottoCartelle.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxSottoCartelle.Name = "ListBoxSottoCartelle"
        Me.ListBoxSottoCartelle.Size = New System.Drawing.Size(10, 20)
        '
        'ListBoxCartelle
        '
        Me.ListBoxCartelle.Visible = False
        Me.ListBoxCartelle.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxCartelle.Name = "ListBoxCartelle"
        Me.ListBoxCartelle.Size = New System.Drawing.Size(10, 20)
        '
        'ListBoxColori
        '
        Me.ListBoxColori.Visible = False
        Me.ListBoxColori.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxColori.Name = "ListBoxColori"
        Me.ListBoxColori.Size = New System.Drawing.Size(10, 20)
        '
        'ListBoxSimboli
        '
        Me.ListBoxSimboli.Visible = False
        Me.ListBoxSimboli.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxSimboli.Name = "ListBoxSimboli"
        Me.ListBoxSimboli.Size = New System.Drawing.Size(10, 20)
        '
        'ListBoxAltriColori
        '
        Me.ListBoxAltriColori.Visible = False
        Me.ListBoxAltriColori.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxAltriColori.Name = "ListBoxAltriColori"
        Me.ListBoxAltriColori.Size = New System.Drawing.Size(10, 20)
        '
        'ListBoxSchede
        '
        Me.ListBoxSchede.Visible = False
        Me.ListBoxSchede.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxSchede.Name = "ListBoxSchede"
        Me.ListBoxSchede.Size = New System.Drawing.Size(10, 20)
        '
        'InputPanel1
        '
        '
        'Info
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.ListBoxSchede)
        Me.Controls.Add(Me.ListBoxAltriColori)
        Me.Controls.Add(Me.ListBoxSimboli)
        Me.Controls.Add(Me.ListBoxColori)
        Me.Controls.Add(Me.ListBoxCartelle)
        Me.Controls.Add(Me.ListBoxSottoCartelle)
        Me.Controls.Add(Me.PanelAttesa)
        Me.Controls.Add(Me.PanelBasso)
        Me.Controls.Add(Me.PanelAccessori)
        Me.Controls.Add(Me.PanelDisegno)
        Me.Controls.Add(Me.PanelColore)
        Me.Controls.Add(Me.PanelSimbolo)
        Me.Controls.Add(Me.PanelTree)
        Me.Controls.Add(Me.PanelPrincipale)
        Me.Name = "Info"
        Me.Text = "Info"
        Me.PanelPrincipale.ResumeLayout(False)
        Me.PanelContienefile.ResumeLayout(False)
        Me.PanelTree.ResumeLayout(False)
        Me.PanelSimbolo.ResumeLayout(False)
        Me.PanelSimboli.ResumeLayout(False)
        Me.PanelColore.ResumeLayout(False)
        Me.PanelColoriBase.ResumeLayout(False)
        Me.PanelDisegno.ResumeLayout(False)
        Me.PanelAccessori.ResumeLayout(False)
        Me.PanelInfoComuni.ResumeLayout(False)
        Me.PanelTipoASCII.ResumeLayout(False)
        Me.PanelPQ.ResumeLayout(False)
        Me.PanelBasePregeo.ResumeLayout(False)
        Me.PanelBasso.ResumeLayout(False)
        Me.PanelAttesa.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents PanelPrincipale As System.Windows.Forms.Panel
    Friend WithEvents PanelBasso As System.Windows.Forms.Panel
    Friend WithEvents ImageButtonConferma As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButtonEsce As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents PanelRosso As System.Windows.Forms.Panel
    Friend WithEvents ImageButtonPregeo As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButtonVia As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButtonASCII As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButtonDXF As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents PanelContienefile As System.Windows.Forms.Panel
    Friend WithEvents ImageButtonSHAPE As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents LabelSimbolo As System.Windows.Forms.Label
    Friend WithEvents PictureBoxColoreElemento As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSimbolo As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBoxEstensione As System.Windows.Forms.ComboBox
    Friend WithEvents TreeViewAlbero As System.Windows.Forms.TreeView
    Friend WithEvents LabelDir As System.Windows.Forms.Label
    Friend WithEvents PanelAttesa As System.Windows.Forms.Panel
    Friend WithEvents ImageButtonAttesa As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents ListBoxSottoCartelle As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxCartelle As System.Windows.Forms.ListBox
    Private WithEvents PictureBoxCartellaTXT As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents PanelTree As System.Windows.Forms.Panel
    Friend WithEvents LabelCartella As System.Windows.Forms.Label
    Friend WithEvents SmartGridFile As Renvaren.Controls.SmartGrid.SmartGrid
    Friend WithEvents Seleziona As Renvaren.Controls.SmartGrid.Column
    Friend WithEvents Lingua As Renvaren.Controls.SmartGrid.Column
    Friend WithEvents Testi As Renvaren.Controls.SmartGrid.Style
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents TextBoxlavoro As System.Windows.Forms.TextBox
    Friend WithEvents ListBoxColori As System.Windows.Forms.ListBox
    Friend WithEvents IconaDefinizioneElemento As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents TestoDefinizioneElemento As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents TextBoxSimbolo As System.Windows.Forms.TextBox
    Friend WithEvents PanelSimbolo As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxTabSimbolo As System.Windows.Forms.PictureBox
    Friend WithEvents PanelSimboli As System.Windows.Forms.Panel
    Friend WithEvents ListBoxSimboli As System.Windows.Forms.ListBox
    Friend WithEvents IconaTitolo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents TestoTitolo As Renvaren.Controls.CommonControls.ToolbarItem
    Friend WithEvents LabelColore As System.Windows.Forms.Label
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
    Friend WithEvents PanelColore As System.Windows.Forms.Panel
    Friend WithEvents ListBoxAltriColori As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxLayer As System.Windows.Forms.ListBox
    Friend WithEvents CheckBoxSoloPQ As System.Windows.Forms.CheckBox
    Friend WithEvents PanelInfoComuni As System.Windows.Forms.Panel
    Friend WithEvents PanelPQ As System.Windows.Forms.Panel
    Friend WithEvents PanelTipoASCII As System.Windows.Forms.Panel
    Friend WithEvents LabelTipiInfo As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTipiInfo As System.Windows.Forms.ComboBox
    Friend WithEvents LabelSeparatore As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSeparatore As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxInfo As System.Windows.Forms.TextBox
    Private WithEvents ImageButtonAnnulla As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents SpazioDisegno As System.Windows.Forms.PictureBox
    Friend WithEvents PanelDisegno As System.Windows.Forms.Panel
    Friend WithEvents CheckBoxDisegno As System.Windows.Forms.CheckBox
    Private WithEvents ImageButtonZu As Renvaren.Controls.OutlookControls.ImageButton
    Private WithEvents ImageButtonZm As Renvaren.Controls.OutlookControls.ImageButton
    Private WithEvents ImageButtonGPS As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButtonEsceDisegno As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents LabelDimSymbol As System.Windows.Forms.Label
    Friend WithEvents TextBoxDimSimbolo As System.Windows.Forms.TextBox
    Friend WithEvents LabelLayer As System.Windows.Forms.Label
    Friend WithEvents TextBoxLayer As System.Windows.Forms.TextBox
    Friend WithEvents PanelAccessori As System.Windows.Forms.Panel
    Friend WithEvents ListBoxSchede As System.Windows.Forms.ListBox
    Friend WithEvents PanelBasePregeo As System.Windows.Forms.Panel
    Friend WithEvents CheckBoxBase As System.Windows.Forms.CheckBox
    Friend WithEvents LabelConteggia As System.Windows.Forms.Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SurveyForm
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
        Me.PanelPrincipale = New System.Windows.Forms.Panel
        Me.LabelLavoro = New System.Windows.Forms.Label
        Me.PanelRosso = New System.Windows.Forms.Panel
        Me.ImageButtonDXF = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ImageButtonSHAPE = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ImageButtonASCII = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ImageButtonPregeo = New Renvaren.Controls.OutlookControls.ImageButton
        Me.PanelContienefile = New System.Windows.Forms.Panel
        Me.ListBoxDaTrasferire = New System.Windows.Forms.ListBox
        Me.ImageButtonVia = New Renvaren.Controls.OutlookControls.ImageButton
        Me.PanelDXF = New System.Windows.Forms.Panel
        Me.LabelDxfdec = New System.Windows.Forms.Label
        Me.NumericUpDownDXF = New System.Windows.Forms.NumericUpDown
        Me.RadioButtonAssociati = New System.Windows.Forms.RadioButton
        Me.RadioButtonSeparati = New System.Windows.Forms.RadioButton
        Me.CheckBoxAssociaNome = New System.Windows.Forms.CheckBox
        Me.TextBoxEstensionePianoNome = New System.Windows.Forms.TextBox
        Me.CheckBoxAssociaQuota = New System.Windows.Forms.CheckBox
        Me.TextBoxEstensionePianoQuota = New System.Windows.Forms.TextBox
        Me.CheckBoxAssociaInfo = New System.Windows.Forms.CheckBox
        Me.TextBoxEstensionePianoInfo = New System.Windows.Forms.TextBox
        Me.CheckBoxAssociaXY = New System.Windows.Forms.CheckBox
        Me.TextBoxEstensionePianoXY = New System.Windows.Forms.TextBox
        Me.CheckBoxAssociaYX = New System.Windows.Forms.CheckBox
        Me.LabelDecimaliRappresentazioneQuota = New System.Windows.Forms.Label
        Me.NumericUpDownDecimaliQuota = New System.Windows.Forms.NumericUpDown
        Me.PanelSimbolo = New System.Windows.Forms.Panel
        Me.RadioButtonBlocco = New System.Windows.Forms.RadioButton
        Me.RadioButtonPoint = New System.Windows.Forms.RadioButton
        Me.PanelVisualizzazione = New System.Windows.Forms.Panel
        Me.LabelAttributi = New System.Windows.Forms.Label
        Me.PanelShape = New System.Windows.Forms.Panel
        Me.LabelRadice = New System.Windows.Forms.Label
        Me.TextBoxRadice = New System.Windows.Forms.TextBox
        Me.CheckBoxIncludere = New System.Windows.Forms.CheckBox
        Me.CheckBoxQuota = New System.Windows.Forms.CheckBox
        Me.LabelCampo = New System.Windows.Forms.Label
        Me.ButtonDBF = New System.Windows.Forms.Button
        Me.SmartGridDBF = New Renvaren.Controls.SmartGrid.SmartGrid
        Me.Attributo = New Renvaren.Controls.SmartGrid.Column
        Me.Informazione = New Renvaren.Controls.SmartGrid.Column
        Me.Lunghezza = New Renvaren.Controls.SmartGrid.Column
        Me.Tipo = New Renvaren.Controls.SmartGrid.Column
        Me.Decimale = New Renvaren.Controls.SmartGrid.Column
        Me.StyleText = New Renvaren.Controls.SmartGrid.Style
        Me.LabelFileCreati = New System.Windows.Forms.Label
        Me.ListBoxShape = New System.Windows.Forms.ListBox
        Me.PanelASCII = New System.Windows.Forms.Panel
        Me.LabelSeparatore = New System.Windows.Forms.Label
        Me.ComboBoxSeparatore = New System.Windows.Forms.ComboBox
        Me.LabelEstensione = New System.Windows.Forms.Label
        Me.ComboBoxEstensione = New System.Windows.Forms.ComboBox
        Me.LabelDecimaliCartesiane = New System.Windows.Forms.Label
        Me.NumericCoordinateCartesiane = New System.Windows.Forms.NumericUpDown
        Me.LabelDecimaliGeografiche = New System.Windows.Forms.Label
        Me.NumericCoordinateGeografiche = New System.Windows.Forms.NumericUpDown
        Me.LabelGeo = New System.Windows.Forms.Label
        Me.ComboBoxTipoG = New System.Windows.Forms.ComboBox
        Me.CheckBoxScheda = New System.Windows.Forms.CheckBox
        Me.PanelDefinizioniPregeo = New System.Windows.Forms.Panel
        Me.TabControlPregeo = New Renvaren.Controls.CommonControls.TabControl
        Me.TabPage1 = New Renvaren.Controls.CommonControls.TabPage
        Me.LabelProtocollo = New System.Windows.Forms.Label
        Me.TextBoxProtocollo = New System.Windows.Forms.TextBox
        Me.LabelData = New System.Windows.Forms.Label
        Me.TextBoxData = New System.Windows.Forms.TextBox
        Me.LabelFoglio = New System.Windows.Forms.Label
        Me.TextBoxFoglio = New System.Windows.Forms.TextBox
        Me.LabelComune = New System.Windows.Forms.Label
        Me.TextBoxComune = New System.Windows.Forms.TextBox
        Me.LabelProvincia = New System.Windows.Forms.Label
        Me.ComboBoxProvincia = New System.Windows.Forms.ComboBox
        Me.LabelQualifica = New System.Windows.Forms.Label
        Me.ComboBoxQualifica = New System.Windows.Forms.ComboBox
        Me.LabelNome = New System.Windows.Forms.Label
        Me.TextBoxNome = New System.Windows.Forms.TextBox
        Me.LabelCognome = New System.Windows.Forms.Label
        Me.TextBoxCognome = New System.Windows.Forms.TextBox
        Me.LabelMappali = New System.Windows.Forms.Label
        Me.TextBoxMappali = New System.Windows.Forms.TextBox
        Me.LabelNota = New System.Windows.Forms.Label
        Me.TextBoxNota = New System.Windows.Forms.TextBox
        Me.TabPage2 = New Renvaren.Controls.CommonControls.TabPage
        Me.LabelStrumento = New System.Windows.Forms.Label
        Me.ComboBoxStrumento = New System.Windows.Forms.ComboBox
        Me.PanelRicevitore = New System.Windows.Forms.Panel
        Me.RadioButtonDoppia = New System.Windows.Forms.RadioButton
        Me.RadioButtonMono = New System.Windows.Forms.RadioButton
        Me.PanelMetodo = New System.Windows.Forms.Panel
        Me.RadioButtonRTK = New System.Windows.Forms.RadioButton
        Me.RadioButtonBase = New System.Windows.Forms.RadioButton
        Me.LabelPrecisioneAngolare = New System.Windows.Forms.Label
        Me.ComboBoxAngolare = New System.Windows.Forms.ComboBox
        Me.LabelPrecisioneLineare = New System.Windows.Forms.Label
        Me.ComboBoxLineare = New System.Windows.Forms.ComboBox
        Me.LabelHantenna = New System.Windows.Forms.Label
        Me.TextBoxHAntenna = New System.Windows.Forms.TextBox
        Me.LabelBase = New System.Windows.Forms.Label
        Me.TextBoxBase = New System.Windows.Forms.TextBox
        Me.LabelGx = New System.Windows.Forms.Label
        Me.TextBoxGx = New System.Windows.Forms.TextBox
        Me.LabelGy = New System.Windows.Forms.Label
        Me.TextBoxGy = New System.Windows.Forms.TextBox
        Me.LabelGz = New System.Windows.Forms.Label
        Me.TextBoxGz = New System.Windows.Forms.TextBox
        Me.LabelEst = New System.Windows.Forms.Label
        Me.TextBoxEst = New System.Windows.Forms.TextBox
        Me.LabelQuota = New System.Windows.Forms.Label
        Me.TextBoxQuota = New System.Windows.Forms.TextBox
        Me.LabelTipo = New System.Windows.Forms.Label
        Me.ComboBoxTipo = New System.Windows.Forms.ComboBox
        Me.CheckBox4_5 = New System.Windows.Forms.CheckBox
        Me.CheckBoxMat = New System.Windows.Forms.CheckBox
        Me.CheckBoxPuntiSingoli = New System.Windows.Forms.CheckBox
        Me.CheckBoxAntenna = New System.Windows.Forms.CheckBox
        Me.LabelOraInizio = New System.Windows.Forms.Label
        Me.TextBoxOraInizio = New System.Windows.Forms.TextBox
        Me.LabelOraFine = New System.Windows.Forms.Label
        Me.TextBoxOraFine = New System.Windows.Forms.TextBox
        Me.LabelDataInizio = New System.Windows.Forms.Label
        Me.TextBoxDataInizio = New System.Windows.Forms.TextBox
        Me.LabelDataFine = New System.Windows.Forms.Label
        Me.TextBoxDataFine = New System.Windows.Forms.TextBox
        Me.PaginaPercorso1 = New Renvaren.Controls.CommonControls.TabPage
        Me.LabelNomePercorso = New System.Windows.Forms.Label
        Me.TextBoxNomePercorso = New System.Windows.Forms.TextBox
        Me.LabelHAntennaPercorso = New System.Windows.Forms.Label
        Me.TextBoxHAntennaPercorso = New System.Windows.Forms.TextBox
        Me.CheckBoxChiudePercorso = New System.Windows.Forms.CheckBox
        Me.CheckBoxPqPercorso = New System.Windows.Forms.CheckBox
        Me.LabelF = New System.Windows.Forms.Label
        Me.PaginaPercorso2 = New Renvaren.Controls.CommonControls.TabPage
        Me.LabelIntervalloTempo = New System.Windows.Forms.Label
        Me.NumericUpDownIntervalloTempoPercorso = New System.Windows.Forms.NumericUpDown
        Me.LabelIntervalloSpazio = New System.Windows.Forms.Label
        Me.TextBoxIntervalloSpazio = New System.Windows.Forms.TextBox
        Me.LabelSpazioLimite = New System.Windows.Forms.Label
        Me.TextBoxSpazioLimite = New System.Windows.Forms.TextBox
        Me.LabelLunghezzaInclinata = New System.Windows.Forms.Label
        Me.TextBoxLunghezzaInclinata = New System.Windows.Forms.TextBox
        Me.LabelLunghezzaOrizzontale = New System.Windows.Forms.Label
        Me.TextBoxLunghezzaOrizzontale = New System.Windows.Forms.TextBox
        Me.PaginaPercorso3 = New Renvaren.Controls.CommonControls.TabPage
        Me.LabelColoreRTK = New System.Windows.Forms.Label
        Me.PictureBoxColoreRTK = New System.Windows.Forms.PictureBox
        Me.LabelColoreDGPS = New System.Windows.Forms.Label
        Me.PictureBoxColoreDGPS = New System.Windows.Forms.PictureBox
        Me.LabelColoreAutonomous = New System.Windows.Forms.Label
        Me.PictureBoxColorePercorso = New System.Windows.Forms.PictureBox
        Me.CheckBoxQualita = New System.Windows.Forms.CheckBox
        Me.PanelRiga = New System.Windows.Forms.Panel
        Me.ListBoxPunti = New System.Windows.Forms.ListBox
        Me.PanelBasso = New System.Windows.Forms.Panel
        Me.ImageButtonConferma = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ImageButtonEsce = New Renvaren.Controls.OutlookControls.ImageButton
        Me.PanelAttesa = New System.Windows.Forms.Panel
        Me.ImageButtonAttesa = New Renvaren.Controls.OutlookControls.ImageButton
        Me.ListBoxScheda = New System.Windows.Forms.ListBox
        Me.ListBoxFoto = New System.Windows.Forms.ListBox
        Me.ListBoxNumeri = New System.Windows.Forms.ListBox
        Me.ListBoxElenco = New System.Windows.Forms.ListBox
        Me.ListBoxCopia = New System.Windows.Forms.ListBox
        Me.ListBoxTitoli = New System.Windows.Forms.ListBox
        Me.ListBoxAreaEst = New System.Windows.Forms.ListBox
        Me.ListBoxAreaNord = New System.Windows.Forms.ListBox
        Me.ListBoxAreaQuota = New System.Windows.Forms.ListBox
        Me.ListBoxOrdinePiani = New System.Windows.Forms.ListBox
        Me.ListBoxElencoSHP = New System.Windows.Forms.ListBox
        Me.ListBoxQuota = New System.Windows.Forms.ListBox
        Me.ListBoxNascostaPunti = New System.Windows.Forms.ListBox
        Me.ListBoxListaPregeo = New System.Windows.Forms.ListBox
        Me.ListBoxProvvisoriaPunti = New System.Windows.Forms.ListBox
        Me.ListBoxProvvisoriaBasi = New System.Windows.Forms.ListBox
        Me.ListBoxOdineSimboli = New System.Windows.Forms.ListBox
        Me.TextBoxTampone = New System.Windows.Forms.TextBox
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
        Me.PanelPrincipale.SuspendLayout()
        Me.PanelContienefile.SuspendLayout()
        Me.PanelDXF.SuspendLayout()
        Me.PanelSimbolo.SuspendLayout()
        Me.PanelVisualizzazione.SuspendLayout()
        Me.PanelShape.SuspendLayout()
        Me.PanelASCII.SuspendLayout()
        Me.PanelDefinizioniPregeo.SuspendLayout()
        Me.TabControlPregeo.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.PanelRicevitore.SuspendLayout()
        Me.PanelMetodo.SuspendLayout()
        Me.PaginaPercorso1.SuspendLayout()
        Me.PaginaPercorso2.SuspendLayout()
        Me.PaginaPercorso3.SuspendLayout()
        Me.PanelBasso.SuspendLayout()
        Me.PanelAttesa.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPrincipale
        '
        Me.PanelPrincipale.Controls.Add(Me.LabelLavoro)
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
        'LabelLavoro
        '
        Me.LabelLavoro.Location = New System.Drawing.Point(4, 4)
        Me.LabelLavoro.Name = "LabelLavoro"
        Me.LabelLavoro.Size = New System.Drawing.Size(232, 18)
        Me.LabelLavoro.Text = "Lavoro"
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
        Me.PanelContienefile.Controls.Add(Me.ListBoxDaTrasferire)
        Me.PanelContienefile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelContienefile.Location = New System.Drawing.Point(4, 112)
        Me.PanelContienefile.Name = "PanelContienefile"
        Me.PanelContienefile.Size = New System.Drawing.Size(232, 108)
        '
        'ListBoxDaTrasferire
        '
        Me.ListBoxDaTrasferire.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxDaTrasferire.Name = "ListBoxDaTrasferire"
        Me.ListBoxDaTrasferire.Size = New System.Drawing.Size(230, 106)
        '
        'ImageButtonVia
        '
        Me.ImageButtonVia.Location = New System.Drawing.Point(4, 224)
        Me.ImageButtonVia.Name = "ImageButtonVia"
        Me.ImageButtonVia.Size = New System.Drawing.Size(232, 28)
        Me.ImageButtonVia.Text = "Avvia esportazione"
        '
        'PanelDXF
        '
        Me.PanelDXF.Controls.Add(Me.LabelDxfdec)
        Me.PanelDXF.Controls.Add(Me.NumericUpDownDXF)
        Me.PanelDXF.Controls.Add(Me.RadioButtonAssociati)
        Me.PanelDXF.Controls.Add(Me.RadioButtonSeparati)
        Me.PanelDXF.Controls.Add(Me.CheckBoxAssociaNome)
        Me.PanelDXF.Controls.Add(Me.TextBoxEstensionePianoNome)
        Me.PanelDXF.Controls.Add(Me.CheckBoxAssociaQuota)
        Me.PanelDXF.Controls.Add(Me.TextBoxEstensionePianoQuota)
        Me.PanelDXF.Controls.Add(Me.CheckBoxAssociaInfo)
        Me.PanelDXF.Controls.Add(Me.TextBoxEstensionePianoInfo)
        Me.PanelDXF.Controls.Add(Me.CheckBoxAssociaXY)
        Me.PanelDXF.Controls.Add(Me.TextBoxEstensionePianoXY)
        Me.PanelDXF.Controls.Add(Me.CheckBoxAssociaYX)
        Me.PanelDXF.Controls.Add(Me.LabelDecimaliRappresentazioneQuota)
        Me.PanelDXF.Controls.Add(Me.NumericUpDownDecimaliQuota)
        Me.PanelDXF.Controls.Add(Me.PanelSimbolo)
        Me.PanelDXF.Controls.Add(Me.PanelVisualizzazione)
        Me.PanelDXF.Visible = False
        Me.PanelDXF.Location = New System.Drawing.Point(0, 0)
        Me.PanelDXF.Name = "PanelDXF"
        Me.PanelDXF.Size = New System.Drawing.Size(240, 256)
        '
        'LabelDxfdec
        '
        Me.LabelDxfdec.Location = New System.Drawing.Point(4, 6)
        Me.LabelDxfdec.Name = "LabelDxfdec"
        Me.LabelDxfdec.Size = New System.Drawing.Size(150, 16)
        Me.LabelDxfdec.Text = "Decimali DXF"
        '
        'NumericUpDownDXF
        '
        Me.NumericUpDownDXF.Location = New System.Drawing.Point(160, 4)
        Me.NumericUpDownDXF.Name = "NumericUpDownDXF"
        Me.NumericUpDownDXF.Size = New System.Drawing.Size(76, 20)
        '
        'RadioButtonAssociati
        '
        Me.RadioButtonAssociati.Checked = True
        Me.RadioButtonAssociati.Location = New System.Drawing.Point(4, 28)
        Me.RadioButtonAssociati.Name = "RadioButtonAssociati"
        Me.RadioButtonAssociati.Size = New System.Drawing.Size(114, 18)
        Me.RadioButtonAssociati.Text = "Associati"
        '
        'RadioButtonSeparati
        '
        Me.RadioButtonSeparati.Location = New System.Drawing.Point(122, 28)
        Me.RadioButtonSeparati.Name = "RadioButtonSeparati"
        Me.RadioButtonSeparati.Size = New System.Drawing.Size(114, 18)
        Me.RadioButtonSeparati.Text = "Separati"
        '
        'CheckBoxAssociaNome
        '
        Me.CheckBoxAssociaNome.Location = New System.Drawing.Point(4, 50)
        Me.CheckBoxAssociaNome.Name = "CheckBoxAssociaNome"
        Me.CheckBoxAssociaNome.Size = New System.Drawing.Size(110, 18)
        Me.CheckBoxAssociaNome.Text = "Nome"
        '
        'TextBoxEstensionePianoNome
        '
        Me.TextBoxEstensionePianoNome.Location = New System.Drawing.Point(120, 49)
        Me.TextBoxEstensionePianoNome.Name = "TextBoxEstensionePianoNome"
        Me.TextBoxEstensionePianoNome.Size = New System.Drawing.Size(116, 20)
        '
        'CheckBoxAssociaQuota
        '
        Me.CheckBoxAssociaQuota.Location = New System.Drawing.Point(4, 72)
        Me.CheckBoxAssociaQuota.Name = "CheckBoxAssociaQuota"
        Me.CheckBoxAssociaQuota.Size = New System.Drawing.Size(110, 18)
        Me.CheckBoxAssociaQuota.Text = "Quota"
        '
        'TextBoxEstensionePianoQuota
        '
        Me.TextBoxEstensionePianoQuota.Location = New System.Drawing.Point(120, 71)
        Me.TextBoxEstensionePianoQuota.Name = "TextBoxEstensionePianoQuota"
        Me.TextBoxEstensionePianoQuota.Size = New System.Drawing.Size(116, 20)
        '
        'CheckBoxAssociaInfo
        '
        Me.CheckBoxAssociaInfo.Location = New System.Drawing.Point(4, 94)
        Me.CheckBoxAssociaInfo.Name = "CheckBoxAssociaInfo"
        Me.CheckBoxAssociaInfo.Size = New System.Drawing.Size(110, 18)
        Me.CheckBoxAssociaInfo.Text = "Info"
        '
        'TextBoxEstensionePianoInfo
        '
        Me.TextBoxEstensionePianoInfo.Location = New System.Drawing.Point(120, 93)
        Me.TextBoxEstensionePianoInfo.Name = "TextBoxEstensionePianoInfo"
        Me.TextBoxEstensionePianoInfo.Size = New System.Drawing.Size(116, 20)
        '
        'CheckBoxAssociaXY
        '
        Me.CheckBoxAssociaXY.Location = New System.Drawing.Point(4, 116)
        Me.CheckBoxAssociaXY.Name = "CheckBoxAssociaXY"
        Me.CheckBoxAssociaXY.Size = New System.Drawing.Size(110, 18)
        Me.CheckBoxAssociaXY.Text = "XY"
        '
        'TextBoxEstensionePianoXY
        '
        Me.TextBoxEstensionePianoXY.Location = New System.Drawing.Point(120, 115)
        Me.TextBoxEstensionePianoXY.Name = "TextBoxEstensionePianoXY"
        Me.TextBoxEstensionePianoXY.Size = New System.Drawing.Size(116, 20)
        '
        'CheckBoxAssociaYX
        '
        Me.CheckBoxAssociaYX.Location = New System.Drawing.Point(4, 138)
        Me.CheckBoxAssociaYX.Name = "CheckBoxAssociaYX"
        Me.CheckBoxAssociaYX.Size = New System.Drawing.Size(110, 18)
        Me.CheckBoxAssociaYX.Text = "YX"
        '
        'LabelDecimaliRappresentazioneQuota
        '
        Me.LabelDecimaliRappresentazioneQuota.Location = New System.Drawing.Point(4, 162)
        Me.LabelDecimaliRappresentazioneQuota.Name = "LabelDecimaliRappresentazioneQuota"
        Me.LabelDecimaliRappresentazioneQuota.Size = New System.Drawing.Size(150, 16)
        Me.LabelDecimaliRappresentazioneQuota.Text = "Decimali quota"
        '
        'NumericUpDownDecimaliQuota
        '
        Me.NumericUpDownDecimaliQuota.Location = New System.Drawing.Point(160, 160)
        Me.NumericUpDownDecimaliQuota.Name = "NumericUpDownDecimaliQuota"
        Me.NumericUpDownDecimaliQuota.Size = New System.Drawing.Size(76, 20)
        '
        'PanelSimbolo
        '
        Me.PanelSimbolo.Controls.Add(Me.RadioButtonBlocco)
        Me.PanelSimbolo.Controls.Add(Me.RadioButtonPoint)
        Me.PanelSimbolo.Location = New System.Drawing.Point(4, 184)
        Me.PanelSimbolo.Name = "PanelSimbolo"
        Me.PanelSimbolo.Size = New System.Drawing.Size(232, 24)
        '
        'RadioButtonBlocco
        '
        Me.RadioButtonBlocco.Checked = True
        Me.RadioButtonBlocco.Location = New System.Drawing.Point(0, 2)
        Me.RadioButtonBlocco.Name = "RadioButtonBlocco"
        Me.RadioButtonBlocco.Size = New System.Drawing.Size(114, 20)
        Me.RadioButtonBlocco.Text = "Blocco"
        '
        'RadioButtonPoint
        '
        Me.RadioButtonPoint.Location = New System.Drawing.Point(116, 2)
        Me.RadioButtonPoint.Name = "RadioButtonPoint"
        Me.RadioButtonPoint.Size = New System.Drawing.Size(114, 20)
        Me.RadioButtonPoint.Text = "Punto"
        '
        'PanelVisualizzazione
        '
        Me.PanelVisualizzazione.Controls.Add(Me.LabelAttributi)
        Me.PanelVisualizzazione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelVisualizzazione.Location = New System.Drawing.Point(4, 210)
        Me.PanelVisualizzazione.Name = "PanelVisualizzazione"
        Me.PanelVisualizzazione.Size = New System.Drawing.Size(232, 40)
        '
        'LabelAttributi
        '
        Me.LabelAttributi.Location = New System.Drawing.Point(2, 2)
        Me.LabelAttributi.Name = "LabelAttributi"
        Me.LabelAttributi.Size = New System.Drawing.Size(226, 16)
        Me.LabelAttributi.Text = "Attributi visualizzati"
        '
        'PanelShape
        '
        Me.PanelShape.Controls.Add(Me.LabelRadice)
        Me.PanelShape.Controls.Add(Me.TextBoxRadice)
        Me.PanelShape.Controls.Add(Me.CheckBoxIncludere)
        Me.PanelShape.Controls.Add(Me.CheckBoxQuota)
        Me.PanelShape.Controls.Add(Me.LabelCampo)
        Me.PanelShape.Controls.Add(Me.ButtonDBF)
        Me.PanelShape.Controls.Add(Me.SmartGridDBF)
        Me.PanelShape.Controls.Add(Me.LabelFileCreati)
        Me.PanelShape.Controls.Add(Me.ListBoxShape)
        Me.PanelShape.Visible = False
        Me.PanelShape.Location = New System.Drawing.Point(0, 0)
        Me.PanelShape.Name = "PanelShape"
        Me.PanelShape.Size = New System.Drawing.Size(240, 256)
        '
        'LabelRadice
        '
        Me.LabelRadice.Location = New System.Drawing.Point(4, 6)
        Me.LabelRadice.Name = "LabelRadice"
        Me.LabelRadice.Size = New System.Drawing.Size(70, 16)
        Me.LabelRadice.Text = "Radice"
        '
        'TextBoxRadice
        '
        Me.TextBoxRadice.Location = New System.Drawing.Point(76, 4)
        Me.TextBoxRadice.Name = "TextBoxRadice"
        Me.TextBoxRadice.Size = New System.Drawing.Size(160, 20)
        '
        'CheckBoxIncludere
        '
        Me.CheckBoxIncludere.Location = New System.Drawing.Point(4, 28)
        Me.CheckBoxIncludere.Name = "CheckBoxIncludere"
        Me.CheckBoxIncludere.Size = New System.Drawing.Size(150, 18)
        Me.CheckBoxIncludere.Text = "Includere attributi"
        '
        'CheckBoxQuota
        '
        Me.CheckBoxQuota.Location = New System.Drawing.Point(160, 28)
        Me.CheckBoxQuota.Name = "CheckBoxQuota"
        Me.CheckBoxQuota.Size = New System.Drawing.Size(76, 18)
        Me.CheckBoxQuota.Text = "Quota"
        '
        'LabelCampo
        '
        Me.LabelCampo.Location = New System.Drawing.Point(4, 52)
        Me.LabelCampo.Name = "LabelCampo"
        Me.LabelCampo.Size = New System.Drawing.Size(150, 16)
        Me.LabelCampo.Text = "Campi DBF"
        '
        'ButtonDBF
        '
        Me.ButtonDBF.Location = New System.Drawing.Point(160, 48)
        Me.ButtonDBF.Name = "ButtonDBF"
        Me.ButtonDBF.Size = New System.Drawing.Size(76, 22)
        Me.ButtonDBF.Text = "DBF"
        '
        'SmartGridDBF
        '
        Me.SmartGridDBF.Columns.Add(Me.Attributo)
        Me.SmartGridDBF.Columns.Add(Me.Informazione)
        Me.SmartGridDBF.Columns.Add(Me.Lunghezza)
        Me.SmartGridDBF.Columns.Add(Me.Tipo)
        Me.SmartGridDBF.Columns.Add(Me.Decimale)
        Me.SmartGridDBF.Location = New System.Drawing.Point(4, 72)
        Me.SmartGridDBF.Name = "SmartGridDBF"
        Me.SmartGridDBF.Size = New System.Drawing.Size(232, 100)
        '
        'Attributo
        '
        Me.Attributo.Style = Me.StyleText
        Me.Attributo.Name = "Attributo"
        Me.Attributo.Width = 60
        Me.Attributo.HeaderText = "Attributo"
        '
        'Informazione
        '
        Me.Informazione.Style = Me.StyleText
        Me.Informazione.Name = "Informazione"
        Me.Informazione.Width = 60
        Me.Informazione.HeaderText = "Informazione"
        '
        'Lunghezza
        '
        Me.Lunghezza.Style = Me.StyleText
        Me.Lunghezza.Name = "Lunghezza"
        Me.Lunghezza.Width = 40
        Me.Lunghezza.HeaderText = "Lung."
        '
        'Tipo
        '
        Me.Tipo.Style = Me.StyleText
        Me.Tipo.Name = "Tipo"
        Me.Tipo.Width = 36
        Me.Tipo.HeaderText = "Tipo"
        '
        'Decimale
        '
        Me.Decimale.Style = Me.StyleText
        Me.Decimale.Name = "Decimale"
        Me.Decimale.Width = 36
        Me.Decimale.HeaderText = "Dec."
        '
        'StyleText
        '
        Me.StyleText.ForeColor = System.Drawing.Color.Black
        '
        'LabelFileCreati
        '
        Me.LabelFileCreati.Location = New System.Drawing.Point(4, 176)
        Me.LabelFileCreati.Name = "LabelFileCreati"
        Me.LabelFileCreati.Size = New System.Drawing.Size(232, 16)
        Me.LabelFileCreati.Text = "File creati"
        '
        'ListBoxShape
        '
        Me.ListBoxShape.Location = New System.Drawing.Point(4, 194)
        Me.ListBoxShape.Name = "ListBoxShape"
        Me.ListBoxShape.Size = New System.Drawing.Size(232, 58)
        '
        'PanelASCII
        '
        Me.PanelASCII.Controls.Add(Me.LabelSeparatore)
        Me.PanelASCII.Controls.Add(Me.ComboBoxSeparatore)
        Me.PanelASCII.Controls.Add(Me.LabelEstensione)
        Me.PanelASCII.Controls.Add(Me.ComboBoxEstensione)
        Me.PanelASCII.Controls.Add(Me.LabelDecimaliCartesiane)
        Me.PanelASCII.Controls.Add(Me.NumericCoordinateCartesiane)
        Me.PanelASCII.Controls.Add(Me.LabelDecimaliGeografiche)
        Me.PanelASCII.Controls.Add(Me.NumericCoordinateGeografiche)
        Me.PanelASCII.Controls.Add(Me.LabelGeo)
        Me.PanelASCII.Controls.Add(Me.ComboBoxTipoG)
        Me.PanelASCII.Controls.Add(Me.CheckBoxScheda)
        Me.PanelASCII.Visible = False
        Me.PanelASCII.Location = New System.Drawing.Point(0, 0)
        Me.PanelASCII.Name = "PanelASCII"
        Me.PanelASCII.Size = New System.Drawing.Size(240, 256)
        '
        'LabelSeparatore
        '
        Me.LabelSeparatore.Location = New System.Drawing.Point(4, 6)
        Me.LabelSeparatore.Name = "LabelSeparatore"
        Me.LabelSeparatore.Size = New System.Drawing.Size(120, 16)
        Me.LabelSeparatore.Text = "Separatore"
        '
        'ComboBoxSeparatore
        '
        Me.ComboBoxSeparatore.Items.AddRange(New Object() {";", ",", "Tab", "Spazio"})
        Me.ComboBoxSeparatore.Location = New System.Drawing.Point(126, 4)
        Me.ComboBoxSeparatore.Name = "ComboBoxSeparatore"
        Me.ComboBoxSeparatore.Size = New System.Drawing.Size(110, 22)
        '
        'LabelEstensione
        '
        Me.LabelEstensione.Location = New System.Drawing.Point(4, 30)
        Me.LabelEstensione.Name = "LabelEstensione"
        Me.LabelEstensione.Size = New System.Drawing.Size(120, 16)
        Me.LabelEstensione.Text = "Estensione"
        '
        'ComboBoxEstensione
        '
        Me.ComboBoxEstensione.Items.AddRange(New Object() {".txt", ".csv", ".dat"})
        Me.ComboBoxEstensione.Location = New System.Drawing.Point(126, 28)
        Me.ComboBoxEstensione.Name = "ComboBoxEstensione"
        Me.ComboBoxEstensione.Size = New System.Drawing.Size(110, 22)
        '
        'LabelDecimaliCartesiane
        '
        Me.LabelDecimaliCartesiane.Location = New System.Drawing.Point(4, 54)
        Me.LabelDecimaliCartesiane.Name = "LabelDecimaliCartesiane"
        Me.LabelDecimaliCartesiane.Size = New System.Drawing.Size(120, 16)
        Me.LabelDecimaliCartesiane.Text = "Decimali cartesiane"
        '
        'NumericCoordinateCartesiane
        '
        Me.NumericCoordinateCartesiane.Location = New System.Drawing.Point(126, 52)
        Me.NumericCoordinateCartesiane.Name = "NumericCoordinateCartesiane"
        Me.NumericCoordinateCartesiane.Size = New System.Drawing.Size(110, 20)
        '
        'LabelDecimaliGeografiche
        '
        Me.LabelDecimaliGeografiche.Location = New System.Drawing.Point(4, 78)
        Me.LabelDecimaliGeografiche.Name = "LabelDecimaliGeografiche"
        Me.LabelDecimaliGeografiche.Size = New System.Drawing.Size(120, 16)
        Me.LabelDecimaliGeografiche.Text = "Decimali geografiche"
        '
        'NumericCoordinateGeografiche
        '
        Me.NumericCoordinateGeografiche.Location = New System.Drawing.Point(126, 76)
        Me.NumericCoordinateGeografiche.Name = "NumericCoordinateGeografiche"
        Me.NumericCoordinateGeografiche.Size = New System.Drawing.Size(110, 20)
        '
        'LabelGeo
        '
        Me.LabelGeo.Location = New System.Drawing.Point(4, 102)
        Me.LabelGeo.Name = "LabelGeo"
        Me.LabelGeo.Size = New System.Drawing.Size(120, 16)
        Me.LabelGeo.Text = "Geografiche"
        '
        'ComboBoxTipoG
        '
        Me.ComboBoxTipoG.Location = New System.Drawing.Point(126, 100)
        Me.ComboBoxTipoG.Name = "ComboBoxTipoG"
        Me.ComboBoxTipoG.Size = New System.Drawing.Size(110, 22)
        '
        'CheckBoxScheda
        '
        Me.CheckBoxScheda.Location = New System.Drawing.Point(4, 126)
        Me.CheckBoxScheda.Name = "CheckBoxScheda"
        Me.CheckBoxScheda.Size = New System.Drawing.Size(232, 18)
        Me.CheckBoxScheda.Text = "Scheda"
        '
        'PanelDefinizioniPregeo
        '
        Me.PanelDefinizioniPregeo.Controls.Add(Me.TabControlPregeo)
        Me.PanelDefinizioniPregeo.Controls.Add(Me.ListBoxPunti)
        Me.PanelDefinizioniPregeo.Visible = False
        Me.PanelDefinizioniPregeo.Location = New System.Drawing.Point(0, 0)
        Me.PanelDefinizioniPregeo.Name = "PanelDefinizioniPregeo"
        Me.PanelDefinizioniPregeo.Size = New System.Drawing.Size(240, 256)
        '
        'TabControlPregeo
        '
        Me.TabControlPregeo.Controls.Add(Me.TabPage1)
        Me.TabControlPregeo.Controls.Add(Me.TabPage2)
        Me.TabControlPregeo.Controls.Add(Me.PaginaPercorso1)
        Me.TabControlPregeo.Controls.Add(Me.PaginaPercorso2)
        Me.TabControlPregeo.Controls.Add(Me.PaginaPercorso3)
        Me.TabControlPregeo.Location = New System.Drawing.Point(0, 0)
        Me.TabControlPregeo.Name = "TabControlPregeo"
        Me.TabControlPregeo.Size = New System.Drawing.Size(240, 196)
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.LabelProtocollo)
        Me.TabPage1.Controls.Add(Me.TextBoxProtocollo)
        Me.TabPage1.Controls.Add(Me.LabelData)
        Me.TabPage1.Controls.Add(Me.TextBoxData)
        Me.TabPage1.Controls.Add(Me.LabelFoglio)
        Me.TabPage1.Controls.Add(Me.TextBoxFoglio)
        Me.TabPage1.Controls.Add(Me.LabelComune)
        Me.TabPage1.Controls.Add(Me.TextBoxComune)
        Me.TabPage1.Controls.Add(Me.LabelProvincia)
        Me.TabPage1.Controls.Add(Me.ComboBoxProvincia)
        Me.TabPage1.Controls.Add(Me.LabelQualifica)
        Me.TabPage1.Controls.Add(Me.ComboBoxQualifica)
        Me.TabPage1.Controls.Add(Me.LabelNome)
        Me.TabPage1.Controls.Add(Me.TextBoxNome)
        Me.TabPage1.Controls.Add(Me.LabelCognome)
        Me.TabPage1.Controls.Add(Me.TextBoxCognome)
        Me.TabPage1.Controls.Add(Me.LabelMappali)
        Me.TabPage1.Controls.Add(Me.TextBoxMappali)
        Me.TabPage1.Controls.Add(Me.LabelNota)
        Me.TabPage1.Controls.Add(Me.TextBoxNota)
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Location = New System.Drawing.Point(0, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(240, 172)
        Me.TabPage1.Text = "Dati"
        '
        'LabelProtocollo
        '
        Me.LabelProtocollo.Location = New System.Drawing.Point(4, 6)
        Me.LabelProtocollo.Name = "LabelProtocollo"
        Me.LabelProtocollo.Size = New System.Drawing.Size(80, 16)
        Me.LabelProtocollo.Text = "Protocollo"
        '
        'TextBoxProtocollo
        '
        Me.TextBoxProtocollo.Location = New System.Drawing.Point(86, 4)
        Me.TextBoxProtocollo.Name = "TextBoxProtocollo"
        Me.TextBoxProtocollo.Size = New System.Drawing.Size(132, 20)
        '
        'LabelData
        '
        Me.LabelData.Location = New System.Drawing.Point(4, 30)
        Me.LabelData.Name = "LabelData"
        Me.LabelData.Size = New System.Drawing.Size(80, 16)
        Me.LabelData.Text = "Data"
        '
        'TextBoxData
        '
        Me.TextBoxData.Location = New System.Drawing.Point(86, 28)
        Me.TextBoxData.Name = "TextBoxData"
        Me.TextBoxData.Size = New System.Drawing.Size(132, 20)
        '
        'LabelFoglio
        '
        Me.LabelFoglio.Location = New System.Drawing.Point(4, 54)
        Me.LabelFoglio.Name = "LabelFoglio"
        Me.LabelFoglio.Size = New System.Drawing.Size(80, 16)
        Me.LabelFoglio.Text = "Foglio"
        '
        'TextBoxFoglio
        '
        Me.TextBoxFoglio.Location = New System.Drawing.Point(86, 52)
        Me.TextBoxFoglio.Name = "TextBoxFoglio"
        Me.TextBoxFoglio.Size = New System.Drawing.Size(132, 20)
        '
        'LabelComune
        '
        Me.LabelComune.Location = New System.Drawing.Point(4, 78)
        Me.LabelComune.Name = "LabelComune"
        Me.LabelComune.Size = New System.Drawing.Size(80, 16)
        Me.LabelComune.Text = "Comune"
        '
        'TextBoxComune
        '
        Me.TextBoxComune.Location = New System.Drawing.Point(86, 76)
        Me.TextBoxComune.Name = "TextBoxComune"
        Me.TextBoxComune.Size = New System.Drawing.Size(132, 20)
        '
        'LabelProvincia
        '
        Me.LabelProvincia.Location = New System.Drawing.Point(4, 102)
        Me.LabelProvincia.Name = "LabelProvincia"
        Me.LabelProvincia.Size = New System.Drawing.Size(80, 16)
        Me.LabelProvincia.Text = "Provincia"
        '
        'ComboBoxProvincia
        '
        Me.ComboBoxProvincia.Location = New System.Drawing.Point(86, 100)
        Me.ComboBoxProvincia.Name = "ComboBoxProvincia"
        Me.ComboBoxProvincia.Size = New System.Drawing.Size(132, 22)
        '
        'LabelQualifica
        '
        Me.LabelQualifica.Location = New System.Drawing.Point(4, 126)
        Me.LabelQualifica.Name = "LabelQualifica"
        Me.LabelQualifica.Size = New System.Drawing.Size(80, 16)
        Me.LabelQualifica.Text = "Qualifica"
        '
        'ComboBoxQualifica
        '
        Me.ComboBoxQualifica.Location = New System.Drawing.Point(86, 124)
        Me.ComboBoxQualifica.Name = "ComboBoxQualifica"
        Me.ComboBoxQualifica.Size = New System.Drawing.Size(132, 22)
        '
        'LabelNome
        '
        Me.LabelNome.Location = New System.Drawing.Point(4, 150)
        Me.LabelNome.Name = "LabelNome"
        Me.LabelNome.Size = New System.Drawing.Size(80, 16)
        Me.LabelNome.Text = "Nome"
        '
        'TextBoxNome
        '
        Me.TextBoxNome.Location = New System.Drawing.Point(86, 148)
        Me.TextBoxNome.Name = "TextBoxNome"
        Me.TextBoxNome.Size = New System.Drawing.Size(132, 20)
        '
        'LabelCognome
        '
        Me.LabelCognome.Location = New System.Drawing.Point(4, 174)
        Me.LabelCognome.Name = "LabelCognome"
        Me.LabelCognome.Size = New System.Drawing.Size(80, 16)
        Me.LabelCognome.Text = "Cognome"
        '
        'TextBoxCognome
        '
        Me.TextBoxCognome.Location = New System.Drawing.Point(86, 172)
        Me.TextBoxCognome.Name = "TextBoxCognome"
        Me.TextBoxCognome.Size = New System.Drawing.Size(132, 20)
        '
        'LabelMappali
        '
        Me.LabelMappali.Location = New System.Drawing.Point(4, 198)
        Me.LabelMappali.Name = "LabelMappali"
        Me.LabelMappali.Size = New System.Drawing.Size(80, 16)
        Me.LabelMappali.Text = "Mappali"
        '
        'TextBoxMappali
        '
        Me.TextBoxMappali.Location = New System.Drawing.Point(86, 196)
        Me.TextBoxMappali.Name = "TextBoxMappali"
        Me.TextBoxMappali.Size = New System.Drawing.Size(132, 20)
        '
        'LabelNota
        '
        Me.LabelNota.Location = New System.Drawing.Point(4, 222)
        Me.LabelNota.Name = "LabelNota"
        Me.LabelNota.Size = New System.Drawing.Size(80, 16)
        Me.LabelNota.Text = "Nota"
        '
        'TextBoxNota
        '
        Me.TextBoxNota.Location = New System.Drawing.Point(86, 220)
        Me.TextBoxNota.Name = "TextBoxNota"
        Me.TextBoxNota.Size = New System.Drawing.Size(132, 20)
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.LabelStrumento)
        Me.TabPage2.Controls.Add(Me.ComboBoxStrumento)
        Me.TabPage2.Controls.Add(Me.PanelRicevitore)
        Me.TabPage2.Controls.Add(Me.PanelMetodo)
        Me.TabPage2.Controls.Add(Me.LabelPrecisioneAngolare)
        Me.TabPage2.Controls.Add(Me.ComboBoxAngolare)
        Me.TabPage2.Controls.Add(Me.LabelPrecisioneLineare)
        Me.TabPage2.Controls.Add(Me.ComboBoxLineare)
        Me.TabPage2.Controls.Add(Me.LabelHantenna)
        Me.TabPage2.Controls.Add(Me.TextBoxHAntenna)
        Me.TabPage2.Controls.Add(Me.LabelBase)
        Me.TabPage2.Controls.Add(Me.TextBoxBase)
        Me.TabPage2.Controls.Add(Me.LabelGx)
        Me.TabPage2.Controls.Add(Me.TextBoxGx)
        Me.TabPage2.Controls.Add(Me.LabelGy)
        Me.TabPage2.Controls.Add(Me.TextBoxGy)
        Me.TabPage2.Controls.Add(Me.LabelGz)
        Me.TabPage2.Controls.Add(Me.TextBoxGz)
        Me.TabPage2.Controls.Add(Me.LabelEst)
        Me.TabPage2.Controls.Add(Me.TextBoxEst)
        Me.TabPage2.Controls.Add(Me.LabelQuota)
        Me.TabPage2.Controls.Add(Me.TextBoxQuota)
        Me.TabPage2.Controls.Add(Me.LabelTipo)
        Me.TabPage2.Controls.Add(Me.ComboBoxTipo)
        Me.TabPage2.Controls.Add(Me.CheckBox4_5)
        Me.TabPage2.Controls.Add(Me.CheckBoxMat)
        Me.TabPage2.Controls.Add(Me.CheckBoxPuntiSingoli)
        Me.TabPage2.Controls.Add(Me.CheckBoxAntenna)
        Me.TabPage2.Controls.Add(Me.LabelOraInizio)
        Me.TabPage2.Controls.Add(Me.TextBoxOraInizio)
        Me.TabPage2.Controls.Add(Me.LabelOraFine)
        Me.TabPage2.Controls.Add(Me.TextBoxOraFine)
        Me.TabPage2.Controls.Add(Me.LabelDataInizio)
        Me.TabPage2.Controls.Add(Me.TextBoxDataInizio)
        Me.TabPage2.Controls.Add(Me.LabelDataFine)
        Me.TabPage2.Controls.Add(Me.TextBoxDataFine)
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Location = New System.Drawing.Point(0, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(240, 172)
        Me.TabPage2.Text = "Strumento"
        '
        'LabelStrumento
        '
        Me.LabelStrumento.Location = New System.Drawing.Point(4, 6)
        Me.LabelStrumento.Name = "LabelStrumento"
        Me.LabelStrumento.Size = New System.Drawing.Size(80, 16)
        Me.LabelStrumento.Text = "Strumento"
        '
        'ComboBoxStrumento
        '
        Me.ComboBoxStrumento.Location = New System.Drawing.Point(86, 4)
        Me.ComboBoxStrumento.Name = "ComboBoxStrumento"
        Me.ComboBoxStrumento.Size = New System.Drawing.Size(132, 22)
        '
        'PanelRicevitore
        '
        Me.PanelRicevitore.Controls.Add(Me.RadioButtonDoppia)
        Me.PanelRicevitore.Controls.Add(Me.RadioButtonMono)
        Me.PanelRicevitore.Location = New System.Drawing.Point(4, 28)
        Me.PanelRicevitore.Name = "PanelRicevitore"
        Me.PanelRicevitore.Size = New System.Drawing.Size(212, 20)
        '
        'RadioButtonDoppia
        '
        Me.RadioButtonDoppia.Checked = True
        Me.RadioButtonDoppia.Location = New System.Drawing.Point(0, 0)
        Me.RadioButtonDoppia.Name = "RadioButtonDoppia"
        Me.RadioButtonDoppia.Size = New System.Drawing.Size(104, 20)
        Me.RadioButtonDoppia.Text = "Doppia freq."
        '
        'RadioButtonMono
        '
        Me.RadioButtonMono.Location = New System.Drawing.Point(106, 0)
        Me.RadioButtonMono.Name = "RadioButtonMono"
        Me.RadioButtonMono.Size = New System.Drawing.Size(104, 20)
        Me.RadioButtonMono.Text = "Mono freq."
        '
        'PanelMetodo
        '
        Me.PanelMetodo.Controls.Add(Me.RadioButtonRTK)
        Me.PanelMetodo.Controls.Add(Me.RadioButtonBase)
        Me.PanelMetodo.Location = New System.Drawing.Point(4, 52)
        Me.PanelMetodo.Name = "PanelMetodo"
        Me.PanelMetodo.Size = New System.Drawing.Size(212, 20)
        '
        'RadioButtonRTK
        '
        Me.RadioButtonRTK.Checked = True
        Me.RadioButtonRTK.Location = New System.Drawing.Point(0, 0)
        Me.RadioButtonRTK.Name = "RadioButtonRTK"
        Me.RadioButtonRTK.Size = New System.Drawing.Size(104, 20)
        Me.RadioButtonRTK.Text = "RTK"
        '
        'RadioButtonBase
        '
        Me.RadioButtonBase.Location = New System.Drawing.Point(106, 0)
        Me.RadioButtonBase.Name = "RadioButtonBase"
        Me.RadioButtonBase.Size = New System.Drawing.Size(104, 20)
        Me.RadioButtonBase.Text = "Base"
        '
        'LabelPrecisioneAngolare
        '
        Me.LabelPrecisioneAngolare.Location = New System.Drawing.Point(4, 78)
        Me.LabelPrecisioneAngolare.Name = "LabelPrecisioneAngolare"
        Me.LabelPrecisioneAngolare.Size = New System.Drawing.Size(80, 16)
        Me.LabelPrecisioneAngolare.Text = "Prec. angolare"
        '
        'ComboBoxAngolare
        '
        Me.ComboBoxAngolare.Location = New System.Drawing.Point(86, 76)
        Me.ComboBoxAngolare.Name = "ComboBoxAngolare"
        Me.ComboBoxAngolare.Size = New System.Drawing.Size(132, 22)
        '
        'LabelPrecisioneLineare
        '
        Me.LabelPrecisioneLineare.Location = New System.Drawing.Point(4, 102)
        Me.LabelPrecisioneLineare.Name = "LabelPrecisioneLineare"
        Me.LabelPrecisioneLineare.Size = New System.Drawing.Size(80, 16)
        Me.LabelPrecisioneLineare.Text = "Prec. lineare"
        '
        'ComboBoxLineare
        '
        Me.ComboBoxLineare.Location = New System.Drawing.Point(86, 100)
        Me.ComboBoxLineare.Name = "ComboBoxLineare"
        Me.ComboBoxLineare.Size = New System.Drawing.Size(132, 22)
        '
        'LabelHantenna
        '
        Me.LabelHantenna.Location = New System.Drawing.Point(4, 126)
        Me.LabelHantenna.Name = "LabelHantenna"
        Me.LabelHantenna.Size = New System.Drawing.Size(80, 16)
        Me.LabelHantenna.Text = "H antenna"
        '
        'TextBoxHAntenna
        '
        Me.TextBoxHAntenna.Location = New System.Drawing.Point(86, 124)
        Me.TextBoxHAntenna.Name = "TextBoxHAntenna"
        Me.TextBoxHAntenna.Size = New System.Drawing.Size(132, 20)
        '
        'LabelBase
        '
        Me.LabelBase.Location = New System.Drawing.Point(4, 150)
        Me.LabelBase.Name = "LabelBase"
        Me.LabelBase.Size = New System.Drawing.Size(80, 16)
        Me.LabelBase.Text = "Base"
        '
        'TextBoxBase
        '
        Me.TextBoxBase.Location = New System.Drawing.Point(86, 148)
        Me.TextBoxBase.Name = "TextBoxBase"
        Me.TextBoxBase.Size = New System.Drawing.Size(132, 20)
        '
        'LabelGx
        '
        Me.LabelGx.Location = New System.Drawing.Point(4, 174)
        Me.LabelGx.Name = "LabelGx"
        Me.LabelGx.Size = New System.Drawing.Size(80, 16)
        Me.LabelGx.Text = "Gx"
        '
        'TextBoxGx
        '
        Me.TextBoxGx.Location = New System.Drawing.Point(86, 172)
        Me.TextBoxGx.Name = "TextBoxGx"
        Me.TextBoxGx.Size = New System.Drawing.Size(132, 20)
        '
        'LabelGy
        '
        Me.LabelGy.Location = New System.Drawing.Point(4, 198)
        Me.LabelGy.Name = "LabelGy"
        Me.LabelGy.Size = New System.Drawing.Size(80, 16)
        Me.LabelGy.Text = "Gy"
        '
        'TextBoxGy
        '
        Me.TextBoxGy.Location = New System.Drawing.Point(86, 196)
        Me.TextBoxGy.Name = "TextBoxGy"
        Me.TextBoxGy.Size = New System.Drawing.Size(132, 20)
        '
        'LabelGz
        '
        Me.LabelGz.Location = New System.Drawing.Point(4, 222)
        Me.LabelGz.Name = "LabelGz"
        Me.LabelGz.Size = New System.Drawing.Size(80, 16)
        Me.LabelGz.Text = "Gz"
        '
        'TextBoxGz
        '
        Me.TextBoxGz.Location = New System.Drawing.Point(86, 220)
        Me.TextBoxGz.Name = "TextBoxGz"
        Me.TextBoxGz.Size = New System.Drawing.Size(132, 20)
        '
        'LabelEst
        '
        Me.LabelEst.Location = New System.Drawing.Point(4, 246)
        Me.LabelEst.Name = "LabelEst"
        Me.LabelEst.Size = New System.Drawing.Size(80, 16)
        Me.LabelEst.Text = "Est"
        '
        'TextBoxEst
        '
        Me.TextBoxEst.Location = New System.Drawing.Point(86, 244)
        Me.TextBoxEst.Name = "TextBoxEst"
        Me.TextBoxEst.Size = New System.Drawing.Size(132, 20)
        '
        'LabelQuota
        '
        Me.LabelQuota.Location = New System.Drawing.Point(4, 270)
        Me.LabelQuota.Name = "LabelQuota"
        Me.LabelQuota.Size = New System.Drawing.Size(80, 16)
        Me.LabelQuota.Text = "Quota"
        '
        'TextBoxQuota
        '
        Me.TextBoxQuota.Location = New System.Drawing.Point(86, 268)
        Me.TextBoxQuota.Name = "TextBoxQuota"
        Me.TextBoxQuota.Size = New System.Drawing.Size(132, 20)
        '
        'LabelTipo
        '
        Me.LabelTipo.Location = New System.Drawing.Point(4, 294)
        Me.LabelTipo.Name = "LabelTipo"
        Me.LabelTipo.Size = New System.Drawing.Size(80, 16)
        Me.LabelTipo.Text = "Tipo"
        '
        'ComboBoxTipo
        '
        Me.ComboBoxTipo.Location = New System.Drawing.Point(86, 292)
        Me.ComboBoxTipo.Name = "ComboBoxTipo"
        Me.ComboBoxTipo.Size = New System.Drawing.Size(132, 22)
        '
        'CheckBox4_5
        '
        Me.CheckBox4_5.Location = New System.Drawing.Point(4, 316)
        Me.CheckBox4_5.Name = "CheckBox4_5"
        Me.CheckBox4_5.Size = New System.Drawing.Size(104, 18)
        Me.CheckBox4_5.Text = "4/5"
        '
        'CheckBoxMat
        '
        Me.CheckBoxMat.Location = New System.Drawing.Point(112, 316)
        Me.CheckBoxMat.Name = "CheckBoxMat"
        Me.CheckBoxMat.Size = New System.Drawing.Size(104, 18)
        Me.CheckBoxMat.Text = "Mat."
        '
        'CheckBoxPuntiSingoli
        '
        Me.CheckBoxPuntiSingoli.Location = New System.Drawing.Point(4, 338)
        Me.CheckBoxPuntiSingoli.Name = "CheckBoxPuntiSingoli"
        Me.CheckBoxPuntiSingoli.Size = New System.Drawing.Size(104, 18)
        Me.CheckBoxPuntiSingoli.Text = "Punti singoli"
        '
        'CheckBoxAntenna
        '
        Me.CheckBoxAntenna.Location = New System.Drawing.Point(112, 338)
        Me.CheckBoxAntenna.Name = "CheckBoxAntenna"
        Me.CheckBoxAntenna.Size = New System.Drawing.Size(104, 18)
        Me.CheckBoxAntenna.Text = "Antenna"
        '
        'LabelOraInizio
        '
        Me.LabelOraInizio.Location = New System.Drawing.Point(4, 364)
        Me.LabelOraInizio.Name = "LabelOraInizio"
        Me.LabelOraInizio.Size = New System.Drawing.Size(80, 16)
        Me.LabelOraInizio.Text = "Ora inizio"
        '
        'TextBoxOraInizio
        '
        Me.TextBoxOraInizio.Location = New System.Drawing.Point(86, 362)
        Me.TextBoxOraInizio.Name = "TextBoxOraInizio"
        Me.TextBoxOraInizio.Size = New System.Drawing.Size(132, 20)
        '
        'LabelOraFine
        '
        Me.LabelOraFine.Location = New System.Drawing.Point(4, 388)
        Me.LabelOraFine.Name = "LabelOraFine"
        Me.LabelOraFine.Size = New System.Drawing.Size(80, 16)
        Me.LabelOraFine.Text = "Ora fine"
        '
        'TextBoxOraFine
        '
        Me.TextBoxOraFine.Location = New System.Drawing.Point(86, 386)
        Me.TextBoxOraFine.Name = "TextBoxOraFine"
        Me.TextBoxOraFine.Size = New System.Drawing.Size(132, 20)
        '
        'LabelDataInizio
        '
        Me.LabelDataInizio.Location = New System.Drawing.Point(4, 412)
        Me.LabelDataInizio.Name = "LabelDataInizio"
        Me.LabelDataInizio.Size = New System.Drawing.Size(80, 16)
        Me.LabelDataInizio.Text = "Data inizio"
        '
        'TextBoxDataInizio
        '
        Me.TextBoxDataInizio.Location = New System.Drawing.Point(86, 410)
        Me.TextBoxDataInizio.Name = "TextBoxDataInizio"
        Me.TextBoxDataInizio.Size = New System.Drawing.Size(132, 20)
        '
        'LabelDataFine
        '
        Me.LabelDataFine.Location = New System.Drawing.Point(4, 436)
        Me.LabelDataFine.Name = "LabelDataFine"
        Me.LabelDataFine.Size = New System.Drawing.Size(80, 16)
        Me.LabelDataFine.Text = "Data fine"
        '
        'TextBoxDataFine
        '
        Me.TextBoxDataFine.Location = New System.Drawing.Point(86, 434)
        Me.TextBoxDataFine.Name = "TextBoxDataFine"
        Me.TextBoxDataFine.Size = New System.Drawing.Size(132, 20)
        '
        'PaginaPercorso1
        '
        Me.PaginaPercorso1.Controls.Add(Me.LabelNomePercorso)
        Me.PaginaPercorso1.Controls.Add(Me.TextBoxNomePercorso)
        Me.PaginaPercorso1.Controls.Add(Me.LabelHAntennaPercorso)
        Me.PaginaPercorso1.Controls.Add(Me.TextBoxHAntennaPercorso)
        Me.PaginaPercorso1.Controls.Add(Me.CheckBoxChiudePercorso)
        Me.PaginaPercorso1.Controls.Add(Me.CheckBoxPqPercorso)
        Me.PaginaPercorso1.Controls.Add(Me.LabelF)
        Me.PaginaPercorso1.AutoScroll = True
        Me.PaginaPercorso1.Location = New System.Drawing.Point(0, 24)
        Me.PaginaPercorso1.Name = "PaginaPercorso1"
        Me.PaginaPercorso1.Size = New System.Drawing.Size(240, 172)
        Me.PaginaPercorso1.Text = "Percorso"
        '
        'LabelNomePercorso
        '
        Me.LabelNomePercorso.Location = New System.Drawing.Point(4, 6)
        Me.LabelNomePercorso.Name = "LabelNomePercorso"
        Me.LabelNomePercorso.Size = New System.Drawing.Size(100, 16)
        Me.LabelNomePercorso.Text = "Nome percorso"
        '
        'TextBoxNomePercorso
        '
        Me.TextBoxNomePercorso.Location = New System.Drawing.Point(106, 4)
        Me.TextBoxNomePercorso.Name = "TextBoxNomePercorso"
        Me.TextBoxNomePercorso.Size = New System.Drawing.Size(112, 20)
        '
        'LabelHAntennaPercorso
        '
        Me.LabelHAntennaPercorso.Location = New System.Drawing.Point(4, 30)
        Me.LabelHAntennaPercorso.Name = "LabelHAntennaPercorso"
        Me.LabelHAntennaPercorso.Size = New System.Drawing.Size(100, 16)
        Me.LabelHAntennaPercorso.Text = "H antenna"
        '
        'TextBoxHAntennaPercorso
        '
        Me.TextBoxHAntennaPercorso.Location = New System.Drawing.Point(106, 28)
        Me.TextBoxHAntennaPercorso.Name = "TextBoxHAntennaPercorso"
        Me.TextBoxHAntennaPercorso.Size = New System.Drawing.Size(112, 20)
        '
        'CheckBoxChiudePercorso
        '
        Me.CheckBoxChiudePercorso.Location = New System.Drawing.Point(4, 52)
        Me.CheckBoxChiudePercorso.Name = "CheckBoxChiudePercorso"
        Me.CheckBoxChiudePercorso.Size = New System.Drawing.Size(232, 18)
        Me.CheckBoxChiudePercorso.Text = "Chiude il percorso"
        '
        'CheckBoxPqPercorso
        '
        Me.CheckBoxPqPercorso.Location = New System.Drawing.Point(4, 74)
        Me.CheckBoxPqPercorso.Name = "CheckBoxPqPercorso"
        Me.CheckBoxPqPercorso.Size = New System.Drawing.Size(150, 18)
        Me.CheckBoxPqPercorso.Text = "Punti quotati"
        '
        'LabelF
        '
        Me.LabelF.Location = New System.Drawing.Point(160, 76)
        Me.LabelF.Name = "LabelF"
        Me.LabelF.Size = New System.Drawing.Size(76, 16)
        Me.LabelF.Text = "F"
        '
        'PaginaPercorso2
        '
        Me.PaginaPercorso2.Controls.Add(Me.LabelIntervalloTempo)
        Me.PaginaPercorso2.Controls.Add(Me.NumericUpDownIntervalloTempoPercorso)
        Me.PaginaPercorso2.Controls.Add(Me.LabelIntervalloSpazio)
        Me.PaginaPercorso2.Controls.Add(Me.TextBoxIntervalloSpazio)
        Me.PaginaPercorso2.Controls.Add(Me.LabelSpazioLimite)
        Me.PaginaPercorso2.Controls.Add(Me.TextBoxSpazioLimite)
        Me.PaginaPercorso2.Controls.Add(Me.LabelLunghezzaInclinata)
        Me.PaginaPercorso2.Controls.Add(Me.TextBoxLunghezzaInclinata)
        Me.PaginaPercorso2.Controls.Add(Me.LabelLunghezzaOrizzontale)
        Me.PaginaPercorso2.Controls.Add(Me.TextBoxLunghezzaOrizzontale)
        Me.PaginaPercorso2.AutoScroll = True
        Me.PaginaPercorso2.Location = New System.Drawing.Point(0, 24)
        Me.PaginaPercorso2.Name = "PaginaPercorso2"
        Me.PaginaPercorso2.Size = New System.Drawing.Size(240, 172)
        Me.PaginaPercorso2.Text = "Intervalli"
        '
        'LabelIntervalloTempo
        '
        Me.LabelIntervalloTempo.Location = New System.Drawing.Point(4, 6)
        Me.LabelIntervalloTempo.Name = "LabelIntervalloTempo"
        Me.LabelIntervalloTempo.Size = New System.Drawing.Size(110, 16)
        Me.LabelIntervalloTempo.Text = "Intervallo tempo"
        '
        'NumericUpDownIntervalloTempoPercorso
        '
        Me.NumericUpDownIntervalloTempoPercorso.Location = New System.Drawing.Point(116, 4)
        Me.NumericUpDownIntervalloTempoPercorso.Name = "NumericUpDownIntervalloTempoPercorso"
        Me.NumericUpDownIntervalloTempoPercorso.Size = New System.Drawing.Size(102, 20)
        '
        'LabelIntervalloSpazio
        '
        Me.LabelIntervalloSpazio.Location = New System.Drawing.Point(4, 30)
        Me.LabelIntervalloSpazio.Name = "LabelIntervalloSpazio"
        Me.LabelIntervalloSpazio.Size = New System.Drawing.Size(110, 16)
        Me.LabelIntervalloSpazio.Text = "Intervallo spazio"
        '
        'TextBoxIntervalloSpazio
        '
        Me.TextBoxIntervalloSpazio.Location = New System.Drawing.Point(116, 28)
        Me.TextBoxIntervalloSpazio.Name = "TextBoxIntervalloSpazio"
        Me.TextBoxIntervalloSpazio.Size = New System.Drawing.Size(102, 20)
        '
        'LabelSpazioLimite
        '
        Me.LabelSpazioLimite.Location = New System.Drawing.Point(4, 54)
        Me.LabelSpazioLimite.Name = "LabelSpazioLimite"
        Me.LabelSpazioLimite.Size = New System.Drawing.Size(110, 16)
        Me.LabelSpazioLimite.Text = "Spazio limite"
        '
        'TextBoxSpazioLimite
        '
        Me.TextBoxSpazioLimite.Location = New System.Drawing.Point(116, 52)
        Me.TextBoxSpazioLimite.Name = "TextBoxSpazioLimite"
        Me.TextBoxSpazioLimite.Size = New System.Drawing.Size(102, 20)
        '
        'LabelLunghezzaInclinata
        '
        Me.LabelLunghezzaInclinata.Location = New System.Drawing.Point(4, 78)
        Me.LabelLunghezzaInclinata.Name = "LabelLunghezzaInclinata"
        Me.LabelLunghezzaInclinata.Size = New System.Drawing.Size(110, 16)
        Me.LabelLunghezzaInclinata.Text = "Lungh. inclinata"
        '
        'TextBoxLunghezzaInclinata
        '
        Me.TextBoxLunghezzaInclinata.Location = New System.Drawing.Point(116, 76)
        Me.TextBoxLunghezzaInclinata.Name = "TextBoxLunghezzaInclinata"
        Me.TextBoxLunghezzaInclinata.Size = New System.Drawing.Size(102, 20)
        '
        'LabelLunghezzaOrizzontale
        '
        Me.LabelLunghezzaOrizzontale.Location = New System.Drawing.Point(4, 102)
        Me.LabelLunghezzaOrizzontale.Name = "LabelLunghezzaOrizzontale"
        Me.LabelLunghezzaOrizzontale.Size = New System.Drawing.Size(110, 16)
        Me.LabelLunghezzaOrizzontale.Text = "Lungh. orizzontale"
        '
        'TextBoxLunghezzaOrizzontale
        '
        Me.TextBoxLunghezzaOrizzontale.Location = New System.Drawing.Point(116, 100)
        Me.TextBoxLunghezzaOrizzontale.Name = "TextBoxLunghezzaOrizzontale"
        Me.TextBoxLunghezzaOrizzontale.Size = New System.Drawing.Size(102, 20)
        '
        'PaginaPercorso3
        '
        Me.PaginaPercorso3.Controls.Add(Me.LabelColoreRTK)
        Me.PaginaPercorso3.Controls.Add(Me.PictureBoxColoreRTK)
        Me.PaginaPercorso3.Controls.Add(Me.LabelColoreDGPS)
        Me.PaginaPercorso3.Controls.Add(Me.PictureBoxColoreDGPS)
        Me.PaginaPercorso3.Controls.Add(Me.LabelColoreAutonomous)
        Me.PaginaPercorso3.Controls.Add(Me.PictureBoxColorePercorso)
        Me.PaginaPercorso3.Controls.Add(Me.CheckBoxQualita)
        Me.PaginaPercorso3.Controls.Add(Me.PanelRiga)
        Me.PaginaPercorso3.AutoScroll = True
        Me.PaginaPercorso3.Location = New System.Drawing.Point(0, 24)
        Me.PaginaPercorso3.Name = "PaginaPercorso3"
        Me.PaginaPercorso3.Size = New System.Drawing.Size(240, 172)
        Me.PaginaPercorso3.Text = "Colori"
        '
        'LabelColoreRTK
        '
        Me.LabelColoreRTK.Location = New System.Drawing.Point(4, 6)
        Me.LabelColoreRTK.Name = "LabelColoreRTK"
        Me.LabelColoreRTK.Size = New System.Drawing.Size(140, 16)
        Me.LabelColoreRTK.Text = "Colore RTK"
        '
        'PictureBoxColoreRTK
        '
        Me.PictureBoxColoreRTK.BackColor = System.Drawing.Color.Green
        Me.PictureBoxColoreRTK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxColoreRTK.Location = New System.Drawing.Point(150, 4)
        Me.PictureBoxColoreRTK.Name = "PictureBoxColoreRTK"
        Me.PictureBoxColoreRTK.Size = New System.Drawing.Size(40, 20)
        '
        'LabelColoreDGPS
        '
        Me.LabelColoreDGPS.Location = New System.Drawing.Point(4, 30)
        Me.LabelColoreDGPS.Name = "LabelColoreDGPS"
        Me.LabelColoreDGPS.Size = New System.Drawing.Size(140, 16)
        Me.LabelColoreDGPS.Text = "Colore DGPS"
        '
        'PictureBoxColoreDGPS
        '
        Me.PictureBoxColoreDGPS.BackColor = System.Drawing.Color.Yellow
        Me.PictureBoxColoreDGPS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxColoreDGPS.Location = New System.Drawing.Point(150, 28)
        Me.PictureBoxColoreDGPS.Name = "PictureBoxColoreDGPS"
        Me.PictureBoxColoreDGPS.Size = New System.Drawing.Size(40, 20)
        '
        'LabelColoreAutonomous
        '
        Me.LabelColoreAutonomous.Location = New System.Drawing.Point(4, 54)
        Me.LabelColoreAutonomous.Name = "LabelColoreAutonomous"
        Me.LabelColoreAutonomous.Size = New System.Drawing.Size(140, 16)
        Me.LabelColoreAutonomous.Text = "Colore autonomo"
        '
        'PictureBoxColorePercorso
        '
        Me.PictureBoxColorePercorso.BackColor = System.Drawing.Color.Red
        Me.PictureBoxColorePercorso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxColorePercorso.Location = New System.Drawing.Point(150, 52)
        Me.PictureBoxColorePercorso.Name = "PictureBoxColorePercorso"
        Me.PictureBoxColorePercorso.Size = New System.Drawing.Size(40, 20)
        '
        'CheckBoxQualita
        '
        Me.CheckBoxQualita.Location = New System.Drawing.Point(4, 76)
        Me.CheckBoxQualita.Name = "CheckBoxQualita"
        Me.CheckBoxQualita.Size = New System.Drawing.Size(232, 18)
        Me.CheckBoxQualita.Text = "Colore secondo la qualità"
        '
        'PanelRiga
        '
        Me.PanelRiga.BackColor = System.Drawing.Color.Black
        Me.PanelRiga.Location = New System.Drawing.Point(4, 100)
        Me.PanelRiga.Name = "PanelRiga"
        Me.PanelRiga.Size = New System.Drawing.Size(186, 3)
        '
        'ListBoxPunti
        '
        Me.ListBoxPunti.Location = New System.Drawing.Point(4, 200)
        Me.ListBoxPunti.Name = "ListBoxPunti"
        Me.ListBoxPunti.Size = New System.Drawing.Size(232, 54)
        '
        'PanelBasso
        '
        Me.PanelBasso.Controls.Add(Me.ImageButtonConferma)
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
        Me.ImageButtonConferma.Size = New System.Drawing.Size(114, 30)
        Me.ImageButtonConferma.Text = "Conferma"
        '
        'ImageButtonEsce
        '
        Me.ImageButtonEsce.Image = New System.Drawing.Bitmap(16, 16)
        Me.ImageButtonEsce.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButtonEsce.Location = New System.Drawing.Point(122, 4)
        Me.ImageButtonEsce.Name = "ImageButtonEsce"
        Me.ImageButtonEsce.Size = New System.Drawing.Size(114, 30)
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
        'ListBoxScheda
        '
        Me.ListBoxScheda.Visible = False
        Me.ListBoxScheda.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxScheda.Name = "ListBoxScheda"
        Me.ListBoxScheda.Size = New System.Drawing.Size(10, 20)
        '
        'ListBoxFoto
        '
        Me.ListBoxFoto.Visible = False
        Me.ListBoxFoto.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxFoto.Name = "ListBoxFoto"
        Me.ListBoxFoto.Size = New System.Drawing.Size(10, 20)
        '
        'ListBoxNumeri
        '
        Me.ListBoxNumeri.Visible = False
        Me.ListBoxNumeri.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxNumeri.Name = "ListBoxNumeri"
        Me.ListBoxNumeri.Size = New System.Drawing.Size(10, 20)
        '
        'ListBoxElenco
        '
        Me.ListBoxElenco.Visible = False
        Me.ListBoxElenco.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxElenco.Name = "ListBoxElenco"
        Me.ListBoxElenco.Size = New System.Drawing.Size(10, 20)
        '
        'ListBoxCopia
        '
        Me.ListBoxCopia.Visible = False
        Me.ListBoxCopia.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxCopia.Name = "ListBoxCopia"
        Me.ListBoxCopia.Size = New System.Drawing.Size(10, 20)
        '
        'ListBoxTitoli
        '
        Me.ListBoxTitoli.Visible = False
        Me.ListBoxTitoli.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxTitoli.Name = "ListBoxTitoli"
        Me.ListBoxTitoli.Size = New System.Drawing.Size(10, 20)
        '
        'ListBoxAreaEst
        '
        Me.ListBoxAreaEst.Visible = False
        Me.ListBoxAreaEst.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxAreaEst.Name = "ListBoxAreaEst"
        Me.ListBoxAreaEst.Size = New System.Drawing.Size(10, 20)
        '
        'ListBoxAreaNord
        '
        Me.ListBoxAreaNord.Visible = False
        Me.ListBoxAreaNord.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxAreaNord.Name = "ListBoxAreaNord"
        Me.ListBoxAreaNord.Size = New System.Drawing.Size(10, 20)
        '
        'ListBoxAreaQuota
        '
        Me.ListBoxAreaQuota.Visible = False
        Me.ListBoxAreaQuota.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxAreaQuota.Name = "ListBoxAreaQuota"
        Me.ListBoxAreaQuota.Size = New System.Drawing.Size(10, 20)
        '
        'ListBoxOrdinePiani
        '
        Me.ListBoxOrdinePiani.Visible = False
        Me.ListBoxOrdinePiani.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxOrdinePiani.Name = "ListBoxOrdinePiani"
        Me.ListBoxOrdinePiani.Size = New System.Drawing.Size(10, 20)
        '
        'ListBoxElencoSHP
        '
        Me.ListBoxElencoSHP.Visible = False
        Me.ListBoxElencoSHP.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxElencoSHP.Name = "ListBoxElencoSHP"
        Me.ListBoxElencoSHP.Size = New System.Drawing.Size(10, 20)
        '
        'ListBoxQuota
        '
        Me.ListBoxQuota.Visible = False
        Me.ListBoxQuota.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxQuota.Name = "ListBoxQuota"
        Me.ListBoxQuota.Size = New System.Drawing.Size(10, 20)
        '
        'ListBoxNascostaPunti
        '
        Me.ListBoxNascostaPunti.Visible = False
        Me.ListBoxNascostaPunti.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxNascostaPunti.Name = "ListBoxNascostaPunti"
        Me.ListBoxNascostaPunti.Size = New System.Drawing.Size(10, 20)
        '
        'ListBoxListaPregeo
        '
        Me.ListBoxListaPregeo.Visible = False
        Me.ListBoxListaPregeo.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxListaPregeo.Name = "ListBoxListaPregeo"
        Me.ListBoxListaPregeo.Size = New System.Drawing.Size(10, 20)
        '
        'ListBoxProvvisoriaPunti
        '
        Me.ListBoxProvvisoriaPunti.Visible = False
        Me.ListBoxProvvisoriaPunti.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxProvvisoriaPunti.Name = "ListBoxProvvisoriaPunti"
        Me.ListBoxProvvisoriaPunti.Size = New System.Drawing.Size(10, 20)
        '
        'ListBoxProvvisoriaBasi
        '
        Me.ListBoxProvvisoriaBasi.Visible = False
        Me.ListBoxProvvisoriaBasi.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxProvvisoriaBasi.Name = "ListBoxProvvisoriaBasi"
        Me.ListBoxProvvisoriaBasi.Size = New System.Drawing.Size(10, 20)
        '
        'ListBoxOdineSimboli
        '
        Me.ListBoxOdineSimboli.Visible = False
        Me.ListBoxOdineSimboli.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxOdineSimboli.Name = "ListBoxOdineSimboli"
        Me.ListBoxOdineSimboli.Size = New System.Drawing.Size(10, 20)
        '
        'TextBoxTampone
        '
        Me.TextBoxTampone.Visible = False
        Me.TextBoxTampone.Location = New System.Drawing.Point(0, 0)
        Me.TextBoxTampone.Name = "TextBoxTampone"
        Me.TextBoxTampone.Size = New System.Drawing.Size(10, 20)
        '
        'InputPanel1
        '
        '
        'SurveyForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.TextBoxTampone)
        Me.Controls.Add(Me.ListBoxOdineSimboli)
        Me.Controls.Add(Me.ListBoxProvvisoriaBasi)
        Me.Controls.Add(Me.ListBoxProvvisoriaPunti)
        Me.Controls.Add(Me.ListBoxListaPregeo)
        Me.Controls.Add(Me.ListBoxNascostaPunti)
        Me.Controls.Add(Me.ListBoxQuota)
        Me.Controls.Add(Me.ListBoxElencoSHP)
        Me.Controls.Add(Me.ListBoxOrdinePiani)
        Me.Controls.Add(Me.ListBoxAreaQuota)
        Me.Controls.Add(Me.ListBoxAreaNord)
        Me.Controls.Add(Me.ListBoxAreaEst)
        Me.Controls.Add(Me.ListBoxTitoli)
        Me.Controls.Add(Me.ListBoxCopia)
        Me.Controls.Add(Me.ListBoxElenco)
        Me.Controls.Add(Me.ListBoxNumeri)
        Me.Controls.Add(Me.ListBoxFoto)
        Me.Controls.Add(Me.ListBoxScheda)
        Me.Controls.Add(Me.PanelAttesa)
        Me.Controls.Add(Me.PanelBasso)
        Me.Controls.Add(Me.PanelDefinizioniPregeo)
        Me.Controls.Add(Me.PanelASCII)
        Me.Controls.Add(Me.PanelShape)
        Me.Controls.Add(Me.PanelDXF)
        Me.Controls.Add(Me.PanelPrincipale)
        Me.Name = "SurveyForm"
        Me.Text = "Esportazione rilievo"
        Me.PanelPrincipale.ResumeLayout(False)
        Me.PanelContienefile.ResumeLayout(False)
        Me.PanelDXF.ResumeLayout(False)
        Me.PanelSimbolo.ResumeLayout(False)
        Me.PanelVisualizzazione.ResumeLayout(False)
        Me.PanelShape.ResumeLayout(False)
        Me.PanelASCII.ResumeLayout(False)
        Me.PanelDefinizioniPregeo.ResumeLayout(False)
        Me.TabControlPregeo.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.PanelRicevitore.ResumeLayout(False)
        Me.PanelMetodo.ResumeLayout(False)
        Me.PaginaPercorso1.ResumeLayout(False)
        Me.PaginaPercorso2.ResumeLayout(False)
        Me.PaginaPercorso3.ResumeLayout(False)
        Me.PanelBasso.ResumeLayout(False)
        Me.PanelAttesa.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CheckBoxIncludere As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonDBF As System.Windows.Forms.Button
    Friend WithEvents CheckBoxQuota As System.Windows.Forms.CheckBox
    Friend WithEvents LabelCampo As System.Windows.Forms.Label
    Friend WithEvents ListBoxShape As System.Windows.Forms.ListBox
    Friend WithEvents LabelFileCreati As System.Windows.Forms.Label
    Friend WithEvents TextBoxRadice As System.Windows.Forms.TextBox
    Friend WithEvents LabelRadice As System.Windows.Forms.Label
    Friend WithEvents SmartGridDBF As Renvaren.Controls.SmartGrid.SmartGrid
    Friend WithEvents Attributo As Renvaren.Controls.SmartGrid.Column
    Friend WithEvents Informazione As Renvaren.Controls.SmartGrid.Column
    Friend WithEvents Lunghezza As Renvaren.Controls.SmartGrid.Column
    Friend WithEvents Tipo As Renvaren.Controls.SmartGrid.Column
    Friend WithEvents Decimale As Renvaren.Controls.SmartGrid.Column
    Friend WithEvents StyleText As Renvaren.Controls.SmartGrid.Style
    Friend WithEvents PanelShape As System.Windows.Forms.Panel
    Friend WithEvents ImageButtonConferma As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButtonEsce As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents PanelRosso As System.Windows.Forms.Panel
    Friend WithEvents ImageButtonDXF As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents LabelLavoro As System.Windows.Forms.Label
    Friend WithEvents PanelPrincipale As System.Windows.Forms.Panel
    Friend WithEvents ImageButtonVia As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButtonASCII As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents ImageButtonSHAPE As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents PanelDXF As System.Windows.Forms.Panel
    Friend WithEvents ImageButtonPregeo As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents PanelBasso As System.Windows.Forms.Panel
    Friend WithEvents ListBoxScheda As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxFoto As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxNumeri As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxElenco As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxCopia As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxTitoli As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxAreaEst As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxAreaNord As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxAreaQuota As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxOrdinePiani As System.Windows.Forms.ListBox
    Friend WithEvents TextBoxTampone As System.Windows.Forms.TextBox
    Friend WithEvents ListBoxElencoSHP As System.Windows.Forms.ListBox
    Friend WithEvents PanelContienefile As System.Windows.Forms.Panel
    Friend WithEvents ListBoxDaTrasferire As System.Windows.Forms.ListBox
    Friend WithEvents ComboBoxSeparatore As System.Windows.Forms.ComboBox
    Friend WithEvents LabelSeparatore As System.Windows.Forms.Label
    Friend WithEvents NumericCoordinateCartesiane As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelDecimaliCartesiane As System.Windows.Forms.Label
    Friend WithEvents NumericCoordinateGeografiche As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelDecimaliGeografiche As System.Windows.Forms.Label
    Friend WithEvents PanelASCII As System.Windows.Forms.Panel
    Friend WithEvents CheckBoxScheda As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxTipoG As System.Windows.Forms.ComboBox
    Friend WithEvents LabelGeo As System.Windows.Forms.Label
    Friend WithEvents LabelEstensione As System.Windows.Forms.Label
    Friend WithEvents ComboBoxEstensione As System.Windows.Forms.ComboBox
    Friend WithEvents PaginaPercorso1 As Renvaren.Controls.CommonControls.TabPage
    Friend WithEvents PaginaPercorso3 As Renvaren.Controls.CommonControls.TabPage
    Friend WithEvents CheckBoxPqPercorso As System.Windows.Forms.CheckBox
    Friend WithEvents LabelF As System.Windows.Forms.Label
    Friend WithEvents CheckBoxQualita As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBoxColoreRTK As System.Windows.Forms.PictureBox
    Friend WithEvents TextBoxSpazioLimite As System.Windows.Forms.TextBox
    Friend WithEvents PanelRiga As System.Windows.Forms.Panel
    Friend WithEvents TextBoxIntervalloSpazio As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHAntennaPercorso As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNomePercorso As System.Windows.Forms.TextBox
    Friend WithEvents LabelColoreRTK As System.Windows.Forms.Label
    Friend WithEvents LabelColoreDGPS As System.Windows.Forms.Label
    Friend WithEvents PictureBoxColoreDGPS As System.Windows.Forms.PictureBox
    Friend WithEvents LabelColoreAutonomous As System.Windows.Forms.Label
    Friend WithEvents LabelSpazioLimite As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownIntervalloTempoPercorso As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelIntervalloTempo As System.Windows.Forms.Label
    Friend WithEvents PictureBoxColorePercorso As System.Windows.Forms.PictureBox
    Friend WithEvents LabelNomePercorso As System.Windows.Forms.Label
    Friend WithEvents LabelHAntennaPercorso As System.Windows.Forms.Label
    Friend WithEvents LabelIntervalloSpazio As System.Windows.Forms.Label
    Friend WithEvents CheckBoxChiudePercorso As System.Windows.Forms.CheckBox
    Friend WithEvents PaginaPercorso2 As Renvaren.Controls.CommonControls.TabPage
    Friend WithEvents TextBoxLunghezzaInclinata As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLunghezzaOrizzontale As System.Windows.Forms.TextBox
    Friend WithEvents LabelLunghezzaInclinata As System.Windows.Forms.Label
    Friend WithEvents LabelLunghezzaOrizzontale As System.Windows.Forms.Label
    Friend WithEvents TabControlPregeo As Renvaren.Controls.CommonControls.TabControl
    Friend WithEvents TabPage1 As Renvaren.Controls.CommonControls.TabPage
    Friend WithEvents TabPage2 As Renvaren.Controls.CommonControls.TabPage
    Friend WithEvents PanelDefinizioniPregeo As System.Windows.Forms.Panel
    Friend WithEvents LabelProtocollo As System.Windows.Forms.Label
    Friend WithEvents TextBoxProtocollo As System.Windows.Forms.TextBox
    Friend WithEvents LabelData As System.Windows.Forms.Label
    Friend WithEvents TextBoxData As System.Windows.Forms.TextBox
    Friend WithEvents LabelFoglio As System.Windows.Forms.Label
    Friend WithEvents TextBoxFoglio As System.Windows.Forms.TextBox
    Friend WithEvents LabelComune As System.Windows.Forms.Label
    Friend WithEvents TextBoxComune As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxProvincia As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxQualifica As System.Windows.Forms.ComboBox
    Friend WithEvents LabelProvincia As System.Windows.Forms.Label
    Friend WithEvents LabelQualifica As System.Windows.Forms.Label
    Friend WithEvents LabelNome As System.Windows.Forms.Label
    Friend WithEvents TextBoxNome As System.Windows.Forms.TextBox
    Friend WithEvents LabelCognome As System.Windows.Forms.Label
    Friend WithEvents TextBoxCognome As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxAngolare As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxLineare As System.Windows.Forms.ComboBox
    Friend WithEvents LabelPrecisioneAngolare As System.Windows.Forms.Label
    Friend WithEvents LabelPrecisioneLineare As System.Windows.Forms.Label
    Friend WithEvents LabelQuota As System.Windows.Forms.Label
    Friend WithEvents TextBoxQuota As System.Windows.Forms.TextBox
    Friend WithEvents LabelMappali As System.Windows.Forms.Label
    Friend WithEvents TextBoxMappali As System.Windows.Forms.TextBox
    Friend WithEvents LabelEst As System.Windows.Forms.Label
    Friend WithEvents TextBoxEst As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxTipo As System.Windows.Forms.ComboBox
    Friend WithEvents LabelTipo As System.Windows.Forms.Label
    Friend WithEvents CheckBox4_5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMat As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPuntiSingoli As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAntenna As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxNota As System.Windows.Forms.TextBox
    Friend WithEvents LabelNota As System.Windows.Forms.Label
    Friend WithEvents TextBoxOraInizio As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxOraFine As System.Windows.Forms.TextBox
    Friend WithEvents LabelOraInizio As System.Windows.Forms.Label
    Friend WithEvents TextBoxDataFine As System.Windows.Forms.TextBox
    Friend WithEvents LabelOraFine As System.Windows.Forms.Label
    Friend WithEvents LabelDataFine As System.Windows.Forms.Label
    Friend WithEvents LabelDataInizio As System.Windows.Forms.Label
    Friend WithEvents TextBoxDataInizio As System.Windows.Forms.TextBox
    Friend WithEvents PanelRicevitore As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonDoppia As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonMono As System.Windows.Forms.RadioButton
    Friend WithEvents PanelMetodo As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonRTK As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonBase As System.Windows.Forms.RadioButton
    Friend WithEvents LabelHantenna As System.Windows.Forms.Label
    Friend WithEvents TextBoxHAntenna As System.Windows.Forms.TextBox
    Friend WithEvents LabelGz As System.Windows.Forms.Label
    Friend WithEvents TextBoxGz As System.Windows.Forms.TextBox
    Friend WithEvents LabelGy As System.Windows.Forms.Label
    Friend WithEvents TextBoxGy As System.Windows.Forms.TextBox
    Friend WithEvents LabelGx As System.Windows.Forms.Label
    Friend WithEvents TextBoxGx As System.Windows.Forms.TextBox
    Friend WithEvents LabelBase As System.Windows.Forms.Label
    Friend WithEvents TextBoxBase As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxStrumento As System.Windows.Forms.ComboBox
    Friend WithEvents LabelStrumento As System.Windows.Forms.Label
    Friend WithEvents ListBoxPunti As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxNascostaPunti As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxListaPregeo As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxProvvisoriaPunti As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxProvvisoriaBasi As System.Windows.Forms.ListBox
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents LabelDxfdec As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownDXF As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxAssociaYX As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAssociaXY As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonAssociati As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxAssociaNome As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAssociaQuota As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAssociaInfo As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonSeparati As System.Windows.Forms.RadioButton
    Friend WithEvents PanelSimbolo As System.Windows.Forms.Panel
    Friend WithEvents PanelVisualizzazione As System.Windows.Forms.Panel
    Friend WithEvents LabelAttributi As System.Windows.Forms.Label
    Friend WithEvents RadioButtonBlocco As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPoint As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxEstensionePianoXY As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEstensionePianoInfo As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEstensionePianoQuota As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEstensionePianoNome As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDownDecimaliQuota As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelDecimaliRappresentazioneQuota As System.Windows.Forms.Label
    Friend WithEvents ListBoxOdineSimboli As System.Windows.Forms.ListBox
    Friend WithEvents PanelAttesa As System.Windows.Forms.Panel
    Friend WithEvents ImageButtonAttesa As Renvaren.Controls.OutlookControls.ImageButton
    Friend WithEvents ListBoxQuota As System.Windows.Forms.ListBox

End Class

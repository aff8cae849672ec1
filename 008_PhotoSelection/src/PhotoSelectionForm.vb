Public Class PhotoSelectionForm

#Region "variabili condivise"
   Dim nomefiledafotografare As String = ""
   Dim nomecartellafoto As String = ""
   Dim indice As Integer
   Dim cella As Renvaren.Controls.SmartGrid.Cell = Nothing
   Dim haifattoZoom As Boolean = False
   ''' <summary>
   ''' Every message field starts as "Error" rather than empty, so a message used before it is given
   ''' its real text still reads "Error" and is never Nothing.
   ''' </summary>
   Dim allarme_folder_fotografie As String = "Error"
   Dim Allarme_fotografie_selezione As String = "Error"
   Dim allarme_elenco_fotografie_taglia As String = "Error"
   Dim allarme_elenco_fotografie_incolla As String = "Error"
   Dim Allarme_fotografie_taglia_incolla As String = "Error"
   Dim Allarme_fotografie_aggiornamento As String = "Error"
   Dim Allarme_fotografie_elimina As String = "Error"
   Dim Allarme_fotografie_titolo_elimina As String = "Error"
   Dim Allarme_fotografie_elimina_una As String = "Error"
   Dim Allarme_fotografie_titolo_elimina_una As String = "Error"
   Dim Allarme_fotografie_cancella_tutte As String = "Error"
   Dim Allarme_fotografie_titolo_all_delete As String = "Error"
   Dim percorsofoto As String = ""
   Dim chiave_txt As String = ""
   Dim haitoscrittoiltesto As Boolean
   Dim testofoto As String = ""
   Dim haiscrittounaltrotesto As Boolean
   Dim Max_Property_Value As Double = 2
   Dim gpslocationfoto As Boolean
   Dim elenco_file_da_selezione As String()
   Dim ValoreSelezionatiTagliaIncolla As String
   Dim IsTagliato As Boolean
   Dim ValoreTagliato As String
   Dim ZoomFoto As Boolean = False
#End Region

   ''' <summary>
   ''' Builds the controls, then wires the form and control events.
   ''' </summary>
   Public Sub New()
      InitializeComponent()
      ' InitializeComponent must run before these lines because it creates the controls, and
      ' AddHandler on a control still Nothing throws NullReferenceException. Each handler is
      ' attached once here, so adding a Handles clause to the same method would run it twice per
      ' event.
      AddHandler Me.Activated, AddressOf PhotoSelectionForm_Activated
      AddHandler Me.Closing, AddressOf PhotoSelectionForm_Closing
      AddHandler Me.Load, AddressOf PhotoSelectionForm_Load
      AddHandler ImageButtonEsceSelezioneFotografie.Click, AddressOf ImageButtonEsceSelezioneFotografie_Click
      AddHandler ListBoxFotoSelezionate.SelectedIndexChanged, AddressOf ListBoxFotoSelezionate_SelectedIndexChanged
      AddHandler ImageButtonConfermaSelezioneFotografie.Click, AddressOf ImageButtonConfermaSelezioneFotografie_Click
      AddHandler SmartGridFoto.CellClick, AddressOf SmartGridFoto_CellClick
      AddHandler SmartGridFoto.Click, AddressOf SmartGridFoto_Click
      AddHandler ImageButtonEsceImmagine.Click, AddressOf ImageButtonEsceImmagine_Click
      AddHandler ImageButtonEliminaUno.Click, AddressOf ImageButtonEliminaUno_Click
      AddHandler ImageButtonElimina.Click, AddressOf ImageButtonElimina_Click
      AddHandler ImageButtonCancellaUnaFoto.Click, AddressOf ImageButtonCancellaUnaFoto_Click
      AddHandler ImageButtonCancellaTutteFoto.Click, AddressOf ImageButtonCancellaTutteFoto_Click
      AddHandler ImageButtonVediFoto.Click, AddressOf ImageButtonVediFoto_Click
      AddHandler ImageButtonAssociaFoto.Click, AddressOf ImageButtonAssociaFoto_Click
   End Sub

End Class

' Runs a symbol-and-icon picking dialog. On load it draws every image in SymbolImageList side by
' side into one strip bitmap that SymbolPictureBox paints, and lays ImageSourceList's icons into
' IconSmartGrid eight per row, with their keys listed in ImageListBox. A mouse press on the strip
' maps its x position to a symbol slot, outlines it in red and puts that symbol's key in
' SymbolTextBox. ImagePictureBox opens a separate icon panel where a grid cell previews an icon
' and confirming copies it back to ImagePictureBox. The confirm and escape buttons set
' DialogResult and close, and closing disposes the strip bitmap.
Imports System.Globalization
Imports System.Security.Cryptography
Public Class SymbolSelectionForm

    Dim AccessoFileToIn As Integer
    Dim IndiceCarattere As Double
    ''' <summary>
    ''' These string fields are filled from EmbeddedResources.GetString as each form instance is
    ''' built, before the constructor body runs InitializeComponent.
    ''' </summary>
    Dim Lingua As String = EmbeddedResources.GetString(478)
    Dim LetturaLingua As String = EmbeddedResources.GetString(526)
    Dim TestoLingua As String = EmbeddedResources.GetString(840)
    Dim LetturaGroup As String = EmbeddedResources.GetString(898)
    Dim TestoGroup As String = EmbeddedResources.GetString(1330)
    Dim LetturaAnno As String = EmbeddedResources.GetString(1384)
    Dim TestoAnno As String = EmbeddedResources.GetString(1887)
    Dim LetturaComune As String = EmbeddedResources.GetString(1906)
    Dim TestoComune As String = EmbeddedResources.GetString(1931)
    Dim LetturaItem As String = EmbeddedResources.GetString(1956)
    Dim TestoItem As String = EmbeddedResources.GetString(1977)
    Dim Codice As Integer


    Dim LetturaCodice As String
    Dim TestoCodice As String
    Dim LetturaTag As String = EmbeddedResources.GetString(1990)
    Dim TestoTag As String
    ''' <summary>
    ''' Created in Load, drawn in Paint and disposed in Closing, so Paint must tolerate Nothing.
    ''' </summary>
    Dim StrisciaSimboli As Bitmap
    Dim ConterTabellaV As Integer
    Dim VToInserire() As String
    Dim attuale As CultureInfo
    ''' <summary>
    ''' Stays empty until the first press on a valid slot, and Paint draws the outline only when it
    ''' is non-empty.
    ''' </summary>
    Dim RiquadroSimbolo As Rectangle
    Dim ValoreTag As String
    Dim ValoreTest As String
    Dim ConterLoop As Integer
    Dim LarghezzImg As Double
    Dim AltezzaImg As Double
    Dim MetroquadroImg As Double
    Dim PerimetroImg As Double
    Dim Punto As Short()
    Dim tabX As Double()
    Dim tabY As Double()
    Dim ItemToInsert As String()
    Dim Ritornosorgente As Boolean
    Dim ConterIcone As Integer
    Dim FlagStato As Boolean

    Public Sub New()
        InitializeComponent()
        ' Handlers are attached here with AddHandler rather than Handles clauses, so each is wired
        ' exactly once per instance.
        AddHandler Me.Closing, AddressOf SymbolSelectionForm_Closing
        AddHandler Me.Load, AddressOf SymbolSelectionForm_Load
        AddHandler SymbolPanel.Click, AddressOf SymbolPanel_Click
        AddHandler SymbolPanel.GotFocus, AddressOf SymbolPanel_GotFocus
        AddHandler SymbolPictureBox.Paint, AddressOf SymbolPictureBox_Paint
        AddHandler SymbolPictureBox.MouseDown, AddressOf SymbolPictureBox_MouseDown
        AddHandler SymbolPictureBox.Click, AddressOf SymbolPictureBox_Click
        AddHandler EscapeButton.Click, AddressOf EscapeButton_Click
        AddHandler ConfirmButton.Click, AddressOf ConfirmButton_Click
        AddHandler ImagePictureBox.Click, AddressOf ImagePictureBox_Click
        AddHandler IconConfirmButton.Click, AddressOf IconConfirmButton_Click
        AddHandler IconPictureBox.Click, AddressOf IconPictureBox_Click
        AddHandler IconEscapeButton.Click, AddressOf IconEscapeButton_Click
        AddHandler IconSmartGrid.Click, AddressOf IconSmartGrid_Click
        AddHandler IconSmartGrid.CellClick, AddressOf IconSmartGrid_CellClick
    End Sub

    ''' <summary>
    ''' Width of one symbol in the strip drawn on SymbolPictureBox.
    ''' </summary>
    Private Function LarghezzaSimbolo() As Integer
        ' The extra 4 pixels give a 2-pixel margin on each side, matching the +2 offset used when
        ' drawing; 16-pixel images give 20-pixel slots.
        Return SymbolImageList.ImageSize.Width + 4
    End Function

    Private Sub SymbolSelectionForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        ' The symbols side by side, in one bitmap that SymbolPictureBox_Paint draws.
        Dim w = LarghezzaSimbolo()
        ' Math.Max keeps the width at least 1, because a Bitmap cannot have zero width when the
        ' list is empty.
        StrisciaSimboli = New Bitmap(Math.Max(1, SymbolImageList.Images.Count * w), SymbolImageList.ImageSize.Height + 4)
        Using g = Graphics.FromImage(StrisciaSimboli)
            For i = 0 To SymbolImageList.Images.Count - 1
                ' Symbol i starts at i*w+2; with w = 20, symbol 3 is drawn at x = 62.
                g.DrawImage(SymbolImageList.Images(i), i * w + 2, 2)
            Next
        End Using
        SymbolPictureBox.Size = StrisciaSimboli.Size
        ' The icons eight to a row, their names in ImageListBox.
        Dim riga As New List(Of Object)
        For i = 0 To ImageSourceList.Images.Count - 1
            ' List order matches grid order, so icon k sits at row k \ 8, column k Mod 8.
            ImageListBox.Items.Add(ImageSourceList.Images.Keys(i))
            riga.Add(ImageSourceList.Images(i))
            If riga.Count = 8 Then
                IconSmartGrid.AddRow(riga.ToArray())
                riga.Clear()
            End If
        Next
        ' Adds the final partial row; 19 icons give rows of 8, 8 and 3.
        If riga.Count > 0 Then IconSmartGrid.AddRow(riga.ToArray())
    End Sub

    Private Sub SymbolPictureBox_Paint(ByVal sender As Object, ByVal e As PaintEventArgs)
        If StrisciaSimboli IsNot Nothing Then e.Graphics.DrawImage(StrisciaSimboli, 0, 0)
        If Not RiquadroSimbolo.IsEmpty Then e.Graphics.DrawRectangle(Pens.Red, RiquadroSimbolo)
    End Sub

    Private Sub SymbolPictureBox_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim w = LarghezzaSimbolo()
        ' Integer division maps the pixel to a slot; with w = 20, x = 45 selects slot 2.
        Dim i = e.X \ w
        ' Presses beyond the last symbol are ignored, which also covers an empty list whose strip
        ' is 1 pixel wide.
        If i < 0 OrElse i >= SymbolImageList.Images.Count Then Return
        IndiceCarattere = i
        ' Width w-1 and height minus 1 keep the outline inside the slot, since DrawRectangle
        ' covers one pixel more than the given size.
        RiquadroSimbolo = New Rectangle(i * w, 0, w - 1, SymbolPictureBox.Height - 1)
        SymbolTextBox.Text = SymbolImageList.Images.Keys(i)
        ' Forces Paint to redraw the strip with the new outline.
        SymbolPictureBox.Invalidate()
    End Sub

    Private Sub SymbolPictureBox_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' SymbolPictureBox_MouseDown has already put the chosen symbol's name in SymbolTextBox.
    End Sub

    Private Sub SymbolPanel_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' A click beside the symbols chooses none, so the name in SymbolTextBox stays.
    End Sub

    Private Sub SymbolPanel_GotFocus(ByVal sender As Object, ByVal e As EventArgs)
        ' Focus alone chooses no symbol; SymbolTextBox already holds the chosen one's name.
    End Sub

    Private Sub ImagePictureBox_Click(ByVal sender As Object, ByVal e As EventArgs)
        IconsPanel.Visible = True
        IconsPanel.BringToFront()
    End Sub

    Private Sub IconSmartGrid_CellClick(ByVal sender As Object, ByVal cellaIcona As Renvaren.Controls.SmartGrid.Cell)
        ' Cells without a value are ignored, so the previous preview stays.
        If cellaIcona.Value Is Nothing Then Return
        ' Reverses the eight-per-row layout; row 2, column 3 gives icon 19.
        ConterIcone = cellaIcona.Row * 8 + cellaIcona.Column
        IconPictureBox.Image = CType(cellaIcona.Value, Image)
    End Sub

    Private Sub IconSmartGrid_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' IconSmartGrid_CellClick has already chosen the icon under the pointer.
    End Sub

    Private Sub IconConfirmButton_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' With no preview, ImagePictureBox keeps its current image, but the panel hides either
        ' way.
        If IconPictureBox.Image IsNot Nothing Then ImagePictureBox.Image = IconPictureBox.Image
        IconsPanel.Visible = False
    End Sub

    Private Sub IconPictureBox_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Clicking the preview acts the same as confirming it.
        IconConfirmButton_Click(sender, e)
    End Sub

    Private Sub IconEscapeButton_Click(ByVal sender As Object, ByVal e As EventArgs)
        IconsPanel.Visible = False
    End Sub

    Private Sub ConfirmButton_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' The caller of ShowDialog reads this result after Close.
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub EscapeButton_Click(ByVal sender As Object, ByVal e As EventArgs)
        DialogResult = DialogResult.Cancel
        Close()
    End Sub

    Private Sub SymbolSelectionForm_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' Clearing the field after disposal makes any later Paint skip the strip instead of
        ' drawing a disposed bitmap.
        If StrisciaSimboli IsNot Nothing Then StrisciaSimboli.Dispose()
        StrisciaSimboli = Nothing
    End Sub

End Class

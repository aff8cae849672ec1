Imports System.Drawing
Imports System.Reflection
Imports System.Windows.Forms
Imports PhotoSelection

''' <summary>
''' J16: the photo selection dialog on photos written into the Images folder beside the program.
''' </summary>
Public Class PhotoSelectionTests
    <Fact> Sub ChooseAssociateRemoveConfirm()
        Dim cartella = Path.Combine(Path.GetDirectoryName(GetType(PhotoSelectionForm).Assembly.Location), "Images")
        If Directory.Exists(cartella) Then Directory.Delete(cartella, True)
        Directory.CreateDirectory(cartella)
        For Each nome In {"a.jpg", "b.jpg", "c.jpg", "d.jpg"}
            Using foto As New Bitmap(8, 8)
                foto.Save(Path.Combine(cartella, nome), Imaging.ImageFormat.Jpeg)
            End Using
        Next
        Dim schermo = Apri(Of PhotoSelectionForm)("PhotoSelectionForm")
        Completo(schermo)
        Dim nomi = schermo.ListBoxNomiFoto.Items.Cast(Of String)().ToList()
        Assert.Equal({"a.jpg", "b.jpg", "c.jpg", "d.jpg"}, nomi.OrderBy(Function(n) n))
        Assert.Equal(2, schermo.SmartGridFoto.Rows.Count)
        ' The second cell of the first row, twice associated, is listed once.
        Clicca(schermo.SmartGridFoto, New Point(74 + 10, 10))
        Premi(schermo, "ImageButtonAssociaFoto")
        Premi(schermo, "ImageButtonAssociaFoto")
        Assert.Equal({nomi(1)}, schermo.ListBoxFotoSelezionate.Items.Cast(Of String)())
        schermo.ListBoxFotoSelezionate.SelectedIndex = 0
        Premi(schermo, "ImageButtonEliminaUno")
        Assert.Empty(schermo.ListBoxFotoSelezionate.Items)
        ' The first cell of the second row, then the first cell of the first row.
        Clicca(schermo.SmartGridFoto, New Point(10, 60 + 10))
        Premi(schermo, "ImageButtonAssociaFoto")
        Clicca(schermo.SmartGridFoto, New Point(10, 10))
        Premi(schermo, "ImageButtonAssociaFoto")
        ' A photo deleted from the folder leaves the chosen ones too.
        PremiSi(schermo, "ImageButtonCancellaUnaFoto")
        Assert.DoesNotContain(nomi(0), schermo.ListBoxNomiFoto.Items.Cast(Of String)())
        Premi(schermo, "ImageButtonConfermaSelezioneFotografie")
        Assert.Equal(DialogResult.OK, schermo.DialogResult)
        Assert.False(schermo.Visible)
        Assert.Equal({nomi(3)}, CType(GetType(PhotoSelectionForm).GetField("elenco_file_da_selezione", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(schermo), String()))
    End Sub
End Class

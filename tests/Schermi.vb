Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Windows.Forms

''' <summary>
''' Opens the program's screens as a user does, from the main window's buttons.
''' </summary>
Public Module Schermi
    ''' <summary>Clicks the main window's button nome and returns the screen it opened.</summary>
    Function Apri(Of T As Form)(ByVal nome As String) As T
        Using principale As New App.MainWindow()
            principale.Show()
            CType(principale.Controls.Find(nome, True).Single(), Button).PerformClick()
            Application.DoEvents()
            Return Application.OpenForms.OfType(Of T)().Last()
        End Using
    End Function

    ''' <summary>Every control the Designer file declares exists and stands inside the screen.</summary>
    Sub Completo(ByVal schermo As Form)
        For Each campo In schermo.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
            If campo.GetCustomAttribute(Of AccessedThroughPropertyAttribute)() Is Nothing Then Continue For
            Dim valore = campo.GetValue(schermo)
            Assert.True(valore IsNot Nothing, campo.Name & " is not created")
            If TypeOf valore Is Control Then Assert.True(CType(valore, Control).FindForm() Is schermo, campo.Name & " is not on the screen")
        Next
    End Sub

    ''' <summary>Clicks a control at a point, as the mouse does.</summary>
    Sub Clicca(ByVal controllo As Control, ByVal punto As Drawing.Point)
        Dim metodi = BindingFlags.Instance Or BindingFlags.NonPublic
        GetType(Control).GetMethod("OnMouseDown", metodi).Invoke(controllo, {New MouseEventArgs(MouseButtons.Left, 1, punto.X, punto.Y, 0)})
        GetType(Control).GetMethod("OnClick", metodi).Invoke(controllo, {EventArgs.Empty})
    End Sub

    ''' <summary>Clicks the screen's button nome and answers Yes to the message it asks.</summary>
    Sub PremiSi(ByVal schermo As Form, ByVal nome As String)
        Using orologio As New Timer With {.Interval = 100}
            AddHandler orologio.Tick, Sub()
                                          For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(m) m.Modal).ToList()
                                              f.DialogResult = DialogResult.Yes
                                          Next
                                      End Sub
            orologio.Start()
            Premi(schermo, nome)
        End Using
    End Sub

    ''' <summary>Clicks the screen's button nome.</summary>
    Sub Premi(ByVal schermo As Form, ByVal nome As String)
        CType(schermo.Controls.Find(nome, True).Single(), Button).PerformClick()
    End Sub
End Module

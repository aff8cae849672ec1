Imports Renvaren.Controls.KeyboardPro

''' <summary>
''' Example: a form with a text box and the soft keyboard attached at the form's bottom, shown on
''' start (the panel is the plain stand-in window of stubs/).
''' </summary>
Module Program
    Sub Main()
        Dim form As New Form With {.Text = "KeyboardPro", .Size = New Size(320, 320)}
        form.Controls.Add(New TextBox With {.Location = New Point(10, 10), .Width = 280})
        Dim keyboard As New KeyboardPro()
        AddHandler form.Shown, Sub()
                                   keyboard.Attach(form)
                                   keyboard.PanelPlacement = PanelPlacementType.FormBottom
                                   keyboard.Show(True)
                               End Sub
        Application.Run(form)
        keyboard.Dispose()
    End Sub
End Module

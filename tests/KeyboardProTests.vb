Imports System.Drawing
Imports System.Windows.Forms
Imports Renvaren.Controls.KeyboardPro

''' <summary>
''' J8: the keyboard component on forms, its panel being the stand-in window of stubs/.
''' </summary>
Public Class KeyboardProTests
    Implements IDisposable

    ''' <summary>A form whose deactivation the test can raise.</summary>
    Class Modulo
        Inherits Form
        ''' <summary>
        ''' Calls the protected OnDeactivate directly, so a test can raise the form's Deactivate
        ''' event without moving focus to another window.
        ''' </summary>
        Sub Disattiva()
            OnDeactivate(EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>
    ''' Shows a 320 by 240 form and pumps the message queue once, so the form's show-time messages
    ''' are handled before a keyboard attaches to it.
    ''' </summary>
    Shared Function Aperto() As Modulo
        Dim f As New Modulo With {.Size = New Size(320, 240)}
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Sub Dispose() Implements IDisposable.Dispose
        ' _ActiveMode is shared, and xUnit disposes the test class after each test, so resetting
        ' it here keeps one test's True from reaching the next.
        KeyboardPro._ActiveMode = False
    End Sub

    ''' <summary>
    ''' VisibilityChanged is counted once for each change: showing brings the count to 1, and hiding
    ''' brings it to 2.
    ''' </summary>
    <Fact> Sub ShowHide_RaisesVisibilityChanged()
        Using f = Aperto(), kb As New KeyboardPro()
            kb.Attach(f)
            Dim cambi = 0
            AddHandler kb.VisibilityChanged, Sub() cambi += 1
            kb.Show(True)
            Assert.True(kb.Visible)
            Assert.Equal(1, cambi)
            kb.Show(False)
            Assert.False(kb.Visible)
            Assert.Equal(2, cambi)
        End Using
    End Sub

    ''' <summary>
    ''' A keyboard with no form attached cannot show, so Show throws InvalidOperationException.
    ''' </summary>
    <Fact> Sub Show_WithoutForm_Throws()
        Using kb As New KeyboardPro()
            Assert.Throws(Of InvalidOperationException)(Sub() kb.Show(True))
        End Using
    End Sub

    <Fact> Sub TwoForms_ShareOnePanel_UntilTheLastIsDisposed()
        Using f1 = Aperto(), f2 = Aperto()
            Dim kb1 As New KeyboardPro(), kb2 As New KeyboardPro()
            kb1.Attach(f1)
            kb2.Attach(f2)
            kb1.Show(True)
            kb2.Show(True)
            ' A location set through kb2 is read back through kb1, so both keyboards drive the
            ' same panel, and disposing kb1 leaves it visible for kb2.
            kb2.Location = New Point(10, 20)
            Assert.Equal(New Point(10, 20), kb1.Location)
            kb1.Dispose()
            Assert.True(kb2.Visible)
            kb2.Dispose()
            ' A panel made again after the last was disposed while shown is a new show.
            Dim kb3 As New KeyboardPro(), cambi = 0
            kb3.Attach(f1)
            AddHandler kb3.VisibilityChanged, Sub() cambi += 1
            ' kb3 raises VisibilityChanged once here, after the earlier panel was disposed while
            ' still shown.
            kb3.Show(True)
            Assert.Equal(1, cambi)
            kb3.Dispose()
        End Using
    End Sub

    <Fact> Sub LayoutAndBounds_ReachThePanel()
        ' Set before the constructor that takes the form, and reset by Dispose.
        KeyboardPro._ActiveMode = True
        Using f = Aperto(), kb As New KeyboardPro(f)
            kb.Show(True)
            kb.SetNumLayout()
            Assert.Equal("Layout_Num", KeyboardProWrapper.GetLayout())
            kb.SetTextLayout()
            Assert.Equal("Layout_Text", kb.Layout)
            kb.Bounds = New Rectangle(5, 50, 200, 100)
            Assert.Equal(New Rectangle(5, 50, 200, 100), kb.Bounds)
            ' Moving Top keeps the height of 100, so Top 70 gives Bottom 170.
            kb.Top = 70
            Assert.Equal(170, kb.Bottom)
            ' Moving Bottom also keeps the height, so Bottom 300 gives Top 200. VisibleDesktop
            ' then spans y 0 to Top 200 at the panel's x 5 and width 200.
            kb.Bottom = 300
            Assert.Equal(200, kb.Top)
            ' The desktop left visible is the strip above the panel.
            Assert.Equal(New Rectangle(5, 0, 200, 200), kb.VisibleDesktop)
        End Using
    End Sub

    <Fact> Sub DevicePath_ButtonDefinitions_FxPhrase_SkinButtonCallback()
        KeyboardPro._ActiveMode = True
        Using f = Aperto(), kb As New KeyboardPro(f)
            ' The expected text is a byte order mark, a header, a row holding only the SkinID,
            ' then the button's row. Fields containing a comma or a quote are quoted, and inner
            ' quotes are written as backslash-quote.
            kb.OverrideButtons({New ButtonDefinition With {.SkinID = "En", .ScanCode = 16, .Character = "q"c, .HoldChar = "1"c, .ShiftChar = "Q"c, .AdvChars = "a,b", .AdvShiftChars = "say ""hi"""}})
            Assert.Equal(ChrW(&HFEFF) & "SkinID,ScanCode,Label,HoldKey,ShiftKey,Keys,ShiftKeys" & vbCrLf & "En,,,,,," & vbCrLf &
                         "En,16,q,1,Q,""a,b"",""say \""hi\""""" & vbCrLf, KeyboardProWrapper.Params(SetParamCodesFlag.SP_OverrideButtons))
            ' The phrase reaches the wrapper under the parameter code the next assertion reads.
            Assert.True(kb.SetFxPhrase(3, "frase"))
            Assert.Equal("frase", KeyboardProWrapper.Params(CType(&H10003, SetParamCodesFlag)))
            ' The "OK" callback is set before Show and is found in ButtonCallbacks under "OK" once
            ' the keyboard is shown.
            kb.SkinButtons("OK").SetCallback(Function(b) ButtonCallbackResult.Handled)
            kb.Show(True)
            Assert.True(KeyboardProWrapper.ButtonCallbacks.ContainsKey("OK"))
            ' The global callback is stored under the empty key, and the typing callback as a
            ' non-zero pointer.
            kb.SetGlobalButtonCallback(Function(b, t) ButtonCallbackResult.Unhandled)
            kb.SetTypingCallback(Function(k, c) ButtonCallbackResult.Unhandled)
            Assert.True(KeyboardProWrapper.ButtonCallbacks.ContainsKey(""))
            Assert.NotEqual(IntPtr.Zero, KeyboardProWrapper.TypingCallback)
            ' Deactivating the form removes the "OK" callback and sets the typing callback pointer
            ' back to zero.
            f.Disattiva()
            Assert.False(KeyboardProWrapper.ButtonCallbacks.ContainsKey("OK"))
            Assert.Equal(IntPtr.Zero, KeyboardProWrapper.TypingCallback)
        End Using
    End Sub
End Class

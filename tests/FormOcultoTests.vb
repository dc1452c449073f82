''' <summary>
''' Job 10: the mouse held on the main window with Ctrl, Alt and Caps Lock opens FormOculto; its
''' password unlocks the reset of the stored activation state. The test plays the keys and the
''' mouse on the virtual display through libX11 and its XTest extension; Xvfb drops the Caps Lock
''' it sets when the connection that set it closes.
''' </summary>
Public Class FormOcultoTests
    ''' <summary>
    ''' IntPtr.Zero as the name makes XOpenDisplay open the display named in the DISPLAY environment
    ''' variable, so the faked events go to the same X server the forms draw on, as input from a
    ''' second client.
    ''' </summary>
    Private Declare Function XOpenDisplay Lib "libX11.so.6" (ByVal name As IntPtr) As IntPtr
    Private Declare Function XCloseDisplay Lib "libX11.so.6" (ByVal display As IntPtr) As Integer
    Private Declare Function XFlush Lib "libX11.so.6" (ByVal display As IntPtr) As Integer
    Private Declare Function XKeysymToKeycode Lib "libX11.so.6" (ByVal display As IntPtr, ByVal keysym As IntPtr) As Byte
    Private Declare Function XkbLockModifiers Lib "libX11.so.6" (ByVal display As IntPtr, ByVal device As UInteger, ByVal affect As UInteger, ByVal values As UInteger) As Boolean
    Private Declare Function XTestFakeKeyEvent Lib "libXtst.so.6" (ByVal display As IntPtr, ByVal keycode As UInteger, ByVal press As Boolean, ByVal delay As IntPtr) As Integer
    Private Declare Function XTestFakeButtonEvent Lib "libXtst.so.6" (ByVal display As IntPtr, ByVal button As UInteger, ByVal press As Boolean, ByVal delay As IntPtr) As Integer
    Private Declare Function XTestFakeMotionEvent Lib "libXtst.so.6" (ByVal display As IntPtr, ByVal screen As Integer, ByVal x As Integer, ByVal y As Integer, ByVal delay As IntPtr) As Integer

    ''' <summary>
    ''' UseCoreKeyboard selects the core keyboard for XkbLockModifiers; LockMask is the X Lock
    ''' modifier bit. Passing LockMask as both affect and values locks it; values 0 unlocks it
    ''' again.
    ''' </summary>
    Private Const UseCoreKeyboard As UInteger = &H100, LockMask As UInteger = 2

    <Fact>
    Public Sub HeldGesture_OpensFormOcultoWhosePasswordUnlocksTheReset()
        ' The answer sets all three flags in one pass of the message loop, from the first read
        ' through Close, so once WaitFor sees shown set, every flag has its final value.
        Dim shown As String = Nothing, lockedByWrongPassword As Boolean, unlocked As Boolean
        Dim user As New Gui With {.Answer = Function(f)
                                               Dim oculto = TryCast(f, FormOculto)
                                               If oculto Is Nothing Then Return False
                                               shown = oculto.TextBoxMensagem.Text
                                               ' A wrong password first must leave PanelGeral
                                               ' disabled; only then is the real one entered on the
                                               ' same window.
                                               oculto.TextBoxSenha.Text = "senha errada"
                                               oculto.ButtonConfirmar.PerformClick()
                                               lockedByWrongPassword = Not oculto.PanelGeral.Enabled
                                               oculto.TextBoxSenha.Text = senhaAtivarFormOculto
                                               oculto.ButtonConfirmar.PerformClick()
                                               unlocked = oculto.PanelGeral.Enabled
                                               ' shown is read again after the reset, so the final
                                               ' assertion checks the reset's own message and not
                                               ' the one the window opened with.
                                               oculto.ButtonResetReg.PerformClick()
                                               shown = oculto.TextBoxMensagem.Text
                                               oculto.Close()
                                               Return True
                                           End Function}
        ' The value is removed first (False: no error if it is already absent), so that finding
        ' chaveNullValue at the end shows the reset wrote it.
        Microsoft.Win32.Registry.CurrentUser.CreateSubKey(pathRegistro).DeleteValue(nomeChave, False)
        user.Run(
            Sub()
                Dim main = Gui.StartMain()
                ' Hidden here, so the assertion after the gesture shows that the unlock made it
                ' available again.
                main.MenuP_Ativar.Visible = False
                ' This scans a 10 by 10 grid of points 40 pixels apart, from (10, 40), and takes
                ' the first one with no child control, so the press lands on the main window
                ' itself. First throws if every point is covered.
                Dim free = Enumerable.Range(0, 100).Select(Function(i) New Point(10 + (i Mod 10) * 40, 40 + (i \ 10) * 40)).
                    First(Function(p) main.GetChildAtPoint(p) Is Nothing)
                Dim spot = main.PointToScreen(free)
                Dim display = XOpenDisplay(IntPtr.Zero)
                Dim keys = {XKeysymToKeycode(display, New IntPtr(&HFFE3)), XKeysymToKeycode(display, New IntPtr(&HFFE9))}
                Try
                    XkbLockModifiers(display, UseCoreKeyboard, LockMask, LockMask)
                    ' Screen -1 makes XTest use the pointer's current screen; the coordinates are
                    ' screen coordinates, hence PointToScreen.
                    XTestFakeMotionEvent(display, -1, spot.X, spot.Y, IntPtr.Zero)
                    For Each code In keys
                        XTestFakeKeyEvent(display, code, True, IntPtr.Zero)
                    Next
                    ' Button 1 stays pressed, with Ctrl and Alt held, while WaitFor runs the loop
                    ' until the window has been answered.
                    XTestFakeButtonEvent(display, 1, True, IntPtr.Zero)
                    ' XFlush sends the buffered requests; without it the faked events could sit in
                    ' this connection's buffer and never reach the server.
                    XFlush(display)
                    Gui.WaitFor(Function() shown IsNot Nothing)
                Finally
                    ' The button, keys and Caps Lock are released even if the wait times out, so
                    ' no held input carries over to later tests.
                    XTestFakeButtonEvent(display, 1, False, IntPtr.Zero)
                    For Each code In keys
                        XTestFakeKeyEvent(display, code, False, IntPtr.Zero)
                    Next
                    XkbLockModifiers(display, UseCoreKeyboard, LockMask, 0)
                    XCloseDisplay(display)
                End Try
                Assert.True(main.MenuP_Ativar.Available)
            End Sub)
        Assert.True(lockedByWrongPassword)
        Assert.True(unlocked)
        Assert.Equal("StringReg=new" & vbCrLf & "Saved" & vbCrLf, shown)
        Assert.Equal(chaveNullValue, Microsoft.Win32.Registry.CurrentUser.OpenSubKey(pathRegistro).GetValue(nomeChave))
    End Sub
End Class

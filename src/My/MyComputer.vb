''' <summary>
''' Stand-in for one member of Visual Basic's run-time library, Keyboard.CapsLock, which under
''' Mono on X11 always reads False. My.Computer.Keyboard gives this keyboard; its other members
''' are the run-time's own.
''' </summary>
Namespace My
    Partial Friend Class MyComputer
        Private ReadOnly TastieraX As New MyKeyboard()

        Public Shadows ReadOnly Property Keyboard As MyKeyboard
            Get
                Return TastieraX
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Off Windows, Caps Lock is read from the X server of DISPLAY (the first indicator of the
    ''' core keyboard); on Windows it is the run-time's own value.
    ''' </summary>
    Friend Class MyKeyboard
        Inherits Global.Microsoft.VisualBasic.Devices.Keyboard

        Private Declare Function XOpenDisplay Lib "libX11.so.6" (ByVal Nome As IntPtr) As IntPtr
        Private Declare Function XkbGetIndicatorState Lib "libX11.so.6" (ByVal Display As IntPtr, ByVal Dispositivo As UInteger, ByRef Stato As UInteger) As Integer
        Private Declare Function XCloseDisplay Lib "libX11.so.6" (ByVal Display As IntPtr) As Integer

        Public Shadows ReadOnly Property CapsLock As Boolean
            Get
                If Environment.OSVersion.Platform = PlatformID.Win32NT Then Return MyBase.CapsLock
                Dim Display As IntPtr = XOpenDisplay(IntPtr.Zero)
                If Display = IntPtr.Zero Then Return False
                Dim Stato As UInteger
                ' &H100 is XkbUseCoreKbd.
                XkbGetIndicatorState(Display, &H100UI, Stato)
                XCloseDisplay(Display)
                Return (Stato And 1UI) <> 0
            End Get
        End Property
    End Class
End Namespace

' Stand-in for the Visual Basic runtime's My.Computer.Keyboard, whose CapsLock, NumLock and ScrollLock
' always read False under Mono. This partial of the compiler's My.MyComputer shadows Keyboard with a
' class that reads each lock state from the X server that the program shows on (the indicators that
' `xset q` lists), every time it is read. Built only where the runtime's own member fails: see
' src/Cpuinfo.vbproj.
Namespace My

    Partial Class MyComputer
        Public Shadows ReadOnly Property Keyboard As New XKeyboard
    End Class

    ''' <summary>The lock states of the X server's core keyboard.</summary>
    Friend Class XKeyboard
        Private Declare Function XOpenDisplay Lib "libX11.so.6" (name As IntPtr) As IntPtr
        Private Declare Function XCloseDisplay Lib "libX11.so.6" (display As IntPtr) As Integer
        Private Declare Ansi Function XInternAtom Lib "libX11.so.6" (display As IntPtr, name As String, onlyIfExists As Boolean) As IntPtr
        Private Declare Function XkbGetNamedIndicator Lib "libX11.so.6" (display As IntPtr, indicator As IntPtr, index As IntPtr,
                                                                       ByRef state As Boolean, map As IntPtr, real As IntPtr) As Boolean

        Public ReadOnly Property CapsLock As Boolean
            Get
                Return Indicator("Caps Lock")
            End Get
        End Property

        Public ReadOnly Property NumLock As Boolean
            Get
                Return Indicator("Num Lock")
            End Get
        End Property

        Public ReadOnly Property ScrollLock As Boolean
            Get
                Return Indicator("Scroll Lock")
            End Get
        End Property

        Private Shared Function Indicator(name As String) As Boolean
            Dim display = XOpenDisplay(IntPtr.Zero)
            Try
                Dim state As Boolean
                XkbGetNamedIndicator(display, XInternAtom(display, name, False), IntPtr.Zero, state, IntPtr.Zero, IntPtr.Zero)
                Return state
            Finally
                XCloseDisplay(display)
            End Try
        End Function
    End Class

End Namespace

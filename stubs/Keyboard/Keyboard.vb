' Stand-in for My.Computer.Keyboard.NumLock on Mono, whose Visual Basic runtime answers False
' whatever the key's state. The program compiles this file in only when it is not built on
' Windows, where the runtime's member works. It reads the Num Lock LED of the X server's
' keyboard through libX11.
Namespace My

    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property Keyboard As New X11Keyboard
    End Class

    Friend Class X11Keyboard
        Inherits Microsoft.VisualBasic.Devices.Keyboard

        Private Const XkbUseCoreKbd As UInteger = &H100
        Private Const NumLockLed As UInteger = 2

        Private Declare Function XOpenDisplay Lib "libX11.so.6" (ByVal name As IntPtr) As IntPtr
        Private Declare Function XkbGetIndicatorState Lib "libX11.so.6" (ByVal display As IntPtr, ByVal deviceSpec As UInteger, ByRef state As UInteger) As Integer

        Private Shared ReadOnly Display As IntPtr = XOpenDisplay(IntPtr.Zero)

        Public Shadows ReadOnly Property NumLock As Boolean
            Get
                Dim state As UInteger
                If Display = IntPtr.Zero OrElse XkbGetIndicatorState(Display, XkbUseCoreKbd, state) <> 0 Then Return False
                Return (state And NumLockLed) <> 0
            End Get
        End Property
    End Class

End Namespace

' Stands in for the WindowsInput library (InputSimulator): presses keys through System.Windows.Forms.SendKeys.
Namespace WindowsInput.Native
    Public Enum VirtualKeyCode
        CAPITAL = &H14
    End Enum
End Namespace

Namespace WindowsInput
    Public Class InputSimulator
        Public ReadOnly Property Keyboard As New KeyboardSimulator()
    End Class

    Public Class KeyboardSimulator
        Public Function KeyPress(keyCode As Native.VirtualKeyCode) As KeyboardSimulator
            ' Only CAPITAL is pressed, through SendKeys; any other key code does nothing and no
            ' error is raised, unlike the WindowsInput library, which sends any virtual key it is
            ' given.
            Select Case keyCode
                Case Native.VirtualKeyCode.CAPITAL
                    SendKeys.Send("{CAPSLOCK}")
            End Select
            Return Me
        End Function
    End Class
End Namespace

' On-screen numeric keypad: each button sends its Tag as keystrokes to the active window, NUM
' presses Caps Lock through InputSimulator, and a Resizer scales controls on load and resize.
Imports WindowsInput
Imports WindowsInput.Native

Public Class numeric_keyboard
    Private rs As New Resizer

    Private Sub btn_Click(sender As Object, e As EventArgs) Handles enter_btn.Click, seven_btn.Click, point_btn.Click, plus_btn.Click, nine_btn.Click, multiple_btn.Click, six_btn.Click, five_btn.Click, four_btn.Click, zero_btn.Click, two_btn.Click, minuce_btn.Click, three_btn.Click, one_btn.Click, eight_btn.Click, div_btn.Click, BACKSPACE_btn.Click
        ' The Tag string is read in SendKeys syntax, so keys like Enter or Backspace need brace
        ' codes.
        My.Computer.Keyboard.SendKeys(sender.tag)
    End Sub

    Private Sub numeric_keyboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        rs.FindAllControls(Me)
        rs.ResizeAllControls(Me)
    End Sub

    Private Sub numeric_keyboard_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        rs.ResizeAllControls(Me)
    End Sub

    Private Sub NUM_btn_Click(sender As Object, e As EventArgs) Handles NUM_btn.Click
        Dim sim = New InputSimulator()
        ' The virtual key pressed is CAPITAL (Caps Lock).
        sim.Keyboard.KeyPress(VirtualKeyCode.CAPITAL)
    End Sub
End Class

' Dialog that collects a weight, shows weight times unit price as a subtotal, and reports through
' Valide whether the user confirmed. Confirmation comes from the button or the Enter key, and only
' with a non-zero weight. Closing any other way leaves Valide False, so the caller should read it
' after the form closes.
Imports DevComponents.DotNetBar.Keyboard
Public Class GetWeightForm
    ''' <summary>
    ''' Set only by the two confirmation handlers and never reset in this class.
    ''' </summary>
    Public Valide As Boolean = False
    Private Sub Annuler_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Annuler_btn.Click

        Me.Close()
    End Sub

    Private Sub GetWeightForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Creates the numeric only keyboard layout
    ''' </summary>
    Private Function CreateNumericKeyboard() As Keyboard
        Dim numpadKeyboard As Keyboard = New Keyboard()
        Dim numpadLayout As LinearKeyboardLayout = New LinearKeyboardLayout()

        ' Digit keys are 10 wide. The command keys are 21 wide, and Annuler and Entrer are 32
        ' high.
        numpadLayout.AddKey("Backspace", "{BACKSPACE}", "", 21, 10)
        numpadLayout.AddKey("7", Nothing, "", 10, 10)
        numpadLayout.AddKey("8", Nothing, "", 10, 10)
        numpadLayout.AddKey("9", Nothing, "", 10, 10)
        numpadLayout.AddKey("Effacer", "{DELETE}", "", 21, 10)
        numpadLayout.AddLine()
        numpadLayout.AddKey("Annuler", "{Escape}", "", 21, 32)
        numpadLayout.AddKey("4", Nothing, "", 10, 10)
        numpadLayout.AddKey("5", Nothing, "", 10, 10)
        numpadLayout.AddKey("6", Nothing, "", 10, 10)
        numpadLayout.AddKey("Entrer", "{ENTER}", "", 21, 32)
        numpadLayout.AddLine()
        ' AddSpace(22) leaves room at the left of the lower rows, matching the 21-wide Annuler key
        ' plus a gap.
        numpadLayout.AddSpace(22)
        numpadLayout.AddKey("1", Nothing, "", 10, 10)
        numpadLayout.AddKey("2", Nothing, "", 10, 10)
        numpadLayout.AddKey("3", Nothing, "", 10, 10)
        numpadLayout.AddLine()
        numpadLayout.AddSpace(22)
        numpadLayout.AddKey("0", Nothing, "", 10, 10)
        numpadLayout.AddKey(",", Nothing, "", 10, 10)
        numpadLayout.AddKey(".", Nothing, "", 10, 10)
        numpadKeyboard.Layouts.Add(numpadLayout)
        Return numpadKeyboard
    End Function
    Private Sub Poids_dbl_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Poids_dbl.ValueChanged
        ' Example: a price of 2.50 and a weight of 1.2 give 3.0. Only weight changes trigger this.
        sous_total_dbl.Value = Prix_Input_dbl.Value * Poids_dbl.Value
    End Sub

    Private Sub Ebcaisser_btn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ebcaisser_btn.Click
        ' With a zero weight the form stays open and Valide stays False.
        If Not Poids_dbl.Value = 0 Then
            Valide = True
            Me.Close()
        End If
    End Sub

    Private Sub Poids_dbl_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Poids_dbl.KeyUp
        ' Repeats the button's check so Enter confirms the same way.
        If e.KeyValue = Keys.Enter And Not Poids_dbl.Value = 0 Then
            Valide = True
            Me.Close()
        End If
    End Sub
End Class

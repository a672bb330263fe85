''' <summary>
''' Wraps Prix_Input in a small dialog whose only result is the Valider flag: Enter in Prix_Input
''' sets it True and closes the form, while the Annuler_btn click sets it False and closes it.
''' </summary>
Public Class PrixForm
    ''' <summary>
    ''' Starts False, so closing the form any other way counts as not confirmed; it is public so
    ''' code holding the form can read it after closing.
    ''' </summary>
    Public Valider As Boolean = False

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub Ebcaisser_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Valider = True
        Me.Close()
    End Sub

    Private Sub Annuler_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Valider = False
        Me.Close()
    End Sub

    Private Sub Prix_Input_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Prix_Input.KeyUp
        ' Any other key leaves the form open.
        If e.KeyCode = Keys.Enter Then
            Valider = True
            Me.Close()
        End If

    End Sub

    Private Sub Prix_Input_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Prix_Input.ValueChanged

    End Sub

    Private Sub PrixForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Sets Valider to False explicitly rather than relying on its initial value.
    ''' </summary>
    Private Sub Annuler_btn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Annuler_btn.Click
        Valider = False
        Me.Close()
    End Sub
End Class

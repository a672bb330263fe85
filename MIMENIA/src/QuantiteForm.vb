' Lets the user enter one amount in three linked fields: units, cartons and pallets. Carto is the
' number of units per carton and Palet the number of cartons per pallet. Each ValueChanged handler
' recomputes the other two fields only while its own control has focus, so values set by code do
' not start a chain of updates. Enter in the units or carton field closes the form with Valider
' True, and the cancel button closes it with Valider False.
Imports System.Windows.Forms.Control
Public Class QuantiteForm
    Public Carto As Double = 0
    Public Palet As Double = 0
    ''' <summary>
    ''' Lets the units handler convert while its field is not focused, so a quantity set by code
    ''' before the form is shown also fills cartons and pallets.
    ''' </summary>
    Public First_load As Boolean = True
    Public Valider As Boolean = False
    Private Sub Qte_Input_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Qte_Input.KeyUp
        If e.KeyCode = Keys.Enter Then
            Valider = True
            Me.Close()
        End If
    End Sub

    Private Sub Qte_Input_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Qte_Input.ValueChanged
        If Qte_Input.Focused Or First_load Then
            If Carto <> 0 Then
                ' Example: with Carto 12, 30 units give 2.5 cartons, and with Palet 10 that is
                ' 0.25 pallets.
                Carton_dbl.Value = Qte_Input.Value / Carto
                If Palet <> 0 Then
                    ' When Palet is zero, the pallet field keeps its old value.
                    Palette_dbl.Value = (Carton_dbl.Value / Palet)
                End If
            Else
                Carton_dbl.Value = 0
                Palette_dbl.Value = 0
            End If
        End If


    End Sub

    Private Sub Carton_dbl_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Carton_dbl.KeyUp
        If e.KeyCode = Keys.Enter Then
            Valider = True
            Me.Close()
        End If
    End Sub

    Private Sub Carton_dbl_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Carton_dbl.ValueChanged
        If Carton_dbl.Focused Then
            If Carto <> 0 Then
                Qte_Input.Value = (Carton_dbl.Value * Carto)
                If Palet <> 0 Then
                    Palette_dbl.Value = (Carton_dbl.Value / Palet)
                Else
                    Palette_dbl.Value = 0
                End If
            Else
                ' Without units per carton no conversion is possible, so all three fields are
                ' cleared and a beep marks the rejected entry.
                Carton_dbl.Value = 0

                Palette_dbl.Value = 0
                Qte_Input.Value = 0
                Beep()
            End If

        End If

    End Sub

    Private Sub Palette_dbl_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Palette_dbl.ValueChanged
        If Palette_dbl.Focused Then
            If Palet <> 0 Then
                ' Example: with Palet 10, 0.5 pallets give 5 cartons, and with Carto 12 that is 60
                ' units.
                Carton_dbl.Value = Palette_dbl.Value * Palet
                If Carto <> 0 Then
                    Qte_Input.Value = (Carton_dbl.Value * Carto)
                Else
                    Carton_dbl.Value = 0

                    Palette_dbl.Value = 0
                    Qte_Input.Value = 0
                    Beep()
                End If

            Else
                Carton_dbl.Value = 0

                Palette_dbl.Value = 0
                Qte_Input.Value = 0
                Beep()
            End If

        End If
    End Sub

    Private Sub Ebcaisser_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Valider = True
        Me.Close()
    End Sub

    Private Sub Annuler_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Annuler_btn.Click
        Valider = False
        Me.Close()
    End Sub

    Private Sub QuantiteForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Precision As Integer
        ' Uses VALPAR from the first row of the "Qte precision" parameter as the number of
        ' decimals, so 2 gives the format "N2".
        Precision = Parametre.GetByDESIGPAR("Qte precision")(0)("VALPAR")
        Qte_Input.DisplayFormat = "N" & Precision.ToString
    End Sub
End Class

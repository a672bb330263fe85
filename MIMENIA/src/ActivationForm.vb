Imports Microsoft.Win32

Public Class ActivationForm

    ''' <summary>
    ''' Writes the three codes as typed into the registry values rc2.btnApplicationStatus reads,
    ''' then runs that check. Codes that do not pass are taken out again and the former values and
    ''' state come back.
    ''' </summary>
    Public Function Activer(ByVal Serie As String, ByVal Cle As String, ByVal CodeMachine As String) As Boolean
        ' Noms and Saisies line up by index, so entry i of each names and fills the same registry
        ' value.
        Dim Noms() As String = {"USERID", "LOCALPATH", "CompID"}
        Dim Saisies() As String = {Serie, Cle, CodeMachine}
        ' Anciens keeps each value as it was before the write, or Nothing if it was absent, so
        ' rollback knows whether to restore it or delete it.
        Dim Anciens(2) As Object
        Dim Etat As Boolean = Principale.mblnFullVersion
        ' CreateSubKey opens the subkey, or creates it if missing, so the writes also work on a
        ' first run.
        Dim RegKey As RegistryKey = Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey(Principale.kstrRegSubKeyName)
        For i As Integer = 0 To 2
            Anciens(i) = RegKey.GetValue(Noms(i))
            RegKey.SetValue(Noms(i), Saisies(i))
        Next
        RegKey.Close()

        Dim Reussi As Boolean = False
        ' Clearing the flag first means only this check, not an earlier activation, can make
        ' Reussi true.
        Principale.mblnFullVersion = False
        Try
            rc2.btnApplicationStatus()
            Reussi = Principale.mblnFullVersion
        Finally
            ' This block runs even when the check throws, so the old state returns before the
            ' exception reaches the caller.
            If Not Reussi Then
                RegKey = Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey(Principale.kstrRegSubKeyName)
                For i As Integer = 0 To 2
                    ' Passing False to DeleteValue keeps it from throwing when the value does not
                    ' exist.
                    If Anciens(i) Is Nothing Then RegKey.DeleteValue(Noms(i), False) Else RegKey.SetValue(Noms(i), Anciens(i))
                Next
                RegKey.Close()
                Principale.mblnFullVersion = Etat
            End If
        End Try
        Return Reussi
    End Function

    Private Sub Activer_btn_Click(sender As Object, e As EventArgs) Handles Activer_btn.Click
        Try
            If Activer(Serie_txt.Text.Trim, Cle_txt.Text.Trim, CodeMachine_txt.Text.Trim) Then
                MsgBox("Activation réussie.", MsgBoxStyle.Information)
                Me.Close()
            Else
                MsgBox("Code d'activation invalide !", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Fermer_btn_Click(sender As Object, e As EventArgs) Handles Fermer_btn.Click
        Me.Close()
    End Sub
End Class

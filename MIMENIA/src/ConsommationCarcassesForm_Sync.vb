' Records consumption of a scanned item against a selected order while showing the live weight
' from a serial scale. The order is picked in a selector dialog that sets the order id, and
' changing the id refills the order number and lot fields from the EFFET lookup. A scan is
' accepted only when an order id is present. It then fills the item's designation, id, previous
' quantity and lot reference. Connecting the port starts a timer that polls the scale and parses
' its reply in the chosen mode.
Imports System.Windows.Forms

Public Class ConsommationCarcassesForm_Sync


  Private Sub ok_btn_Click(sender As Object, e As EventArgs) Handles ok_btn.Click

    Dim reference_scanned As String = BarCode_txt.Text
    If id_of_txt.Text = "" Then
      MsgBox("Veuillez sélectionner un OF", MsgBoxStyle.Critical)
      Exit Sub
    End If
    If reference_scanned = "" Then
      Beep()
      Exit Sub
    End If
    ' Only the first returned row is used, even if several lines share the reference.
    Dim dt_result As DataTable = Effet.Get_Ligne_Effet_ByReference(BarCode_txt.Text)
    ' With no match, the previous scan's fields are cleared and an error is shown.
    If dt_result.Rows.Count > 0 Then
      ProductSCanned_txt.Text = dt_result(0)("Designation").ToString()
      ProductScanned_id_txt.Text = dt_result(0)("id_article").ToString()
      Poids_old_dbl.Value = dt_result(0)("Quantite")
      LOTCODE_CONSOMME_txt.Text = dt_result(0)("reference").ToString()
    Else
      ProductSCanned_txt.Text = ""
      ProductScanned_id_txt.Text = ""
      Poids_old_dbl.Value = 0
      LOTCODE_CONSOMME_txt.Text = ""
      MsgBox("Référence introuvable : " & reference_scanned, MsgBoxStyle.Critical)
    End If

    ' Cleared on both paths so the next scan starts from an empty field.
    BarCode_txt.Text = ""

  End Sub

  Private Sub BallanceTimer_Tick(sender As Object, e As EventArgs) Handles BallanceTimer.Tick
    ' The timer is stopped during polling so ticks cannot overlap a read, and it is restarted on
    ' both the success and the error path.
    BallanceTimer.Enabled = False
    Dim datareceived As String = ""
    Try
      Dim element As String = ""
      SerialPortCommunication.MyPhysicalCOMPort.Write("$")
      ' ReadExisting returns only what is already buffered and does not wait, so a short reply can
      ' make the parsing below throw.
      element = SerialPortCommunication.MyPhysicalCOMPort.ReadExisting()
      datareceived = element
      datareceivedBrute_txt.Text = element
      Dim tokens As String() = Split(element, " ")

      If ModeBalance_box.Text = "Mode02" Then
        ' Mode02 takes the seventh space-separated token, and a reply with fewer tokens throws
        ' into the Catch. Mode01 drops the first five characters.
        Poids_new_dbl.Value = Val(tokens(6))
      ElseIf ModeBalance_box.Text = "Mode01" Then
        Poids_new_dbl.Value = Val(datareceived.Substring(5))
      End If
      BallanceTimer.Enabled = True
    Catch ex As Exception

      MsgBox(ex.Message & datareceived)
      BallanceTimer.Enabled = True

    End Try
  End Sub

  Private Sub Connect_btn_Click(sender As Object, e As EventArgs) Handles Connect_btn.Click
    If ModeBalance_box.Text = "" Then
      ' Defaults to the first mode so the timer always has a mode to parse with.
      ModeBalance_box.SelectedIndex = 0
    End If

    ' Tag 0 means disconnected and 1 means connected, and the state changes only if the port call
    ' succeeds.
    If Connect_btn.Tag = 0 Then
      If SerialPortCommunication.Connect_physicalPort(SerialPort_txt.Text) Then
        Connect_btn.Text = "Déconnecter"
        Connect_btn.Tag = 1
        BallanceTimer.Enabled = True

      End If

    Else
      If SerialPortCommunication.Deconnect_physicalPort(SerialPort_txt.Text) Then
        Connect_btn.Text = "Connecter"
        Connect_btn.Tag = 0
        BallanceTimer.Enabled = False
      End If

    End If

  End Sub

  Private Sub id_of_txt_TextChanged(sender As Object, e As EventArgs) Handles id_of_txt.TextChanged
    If id_of_txt.Text = "" Then
      num_of_txt.Text = ""
      abattage_lot_id_txt.Text = ""
    Else
      Dim dt As DataTable = Effet.GetEffetByID(id_of_txt.Text)
      num_of_txt.Text = If(dt.Rows.Count > 0, dt(0)("num_effet"), "")
      abattage_lot_id_txt.Text = If(dt.Rows.Count > 0, dt(0)("PRODUCTIONLOT_ID"), "")
    End If

  End Sub

  Private Sub select_OF_btn_Click(sender As Object, e As EventArgs) Handles select_OF_btn.Click
    Dim frm As New SelecteurForm
    frm.TableName = "EFFET"
    frm.FirstField = "ID"
    frm.SecondField = "num_effet"
    frm.ThirdField = "date_effet"
    frm.QuartField = "PRODUCTIONLOT_ID"
    frm.FirstFieldVisible = False
    frm.ReturnedFirstField = String.Empty
    frm.ReturnedSecondField = String.Empty
    frm.ReturnedThirdField = String.Empty
    frm.ReturnedQuartField = String.Empty
    frm.Filtre = " "
    frm.ShowDialog()
    ' An empty first field means nothing was selected. Setting id_of_txt fires TextChanged, which
    ' reloads the number and lot before the number is set here.
    If frm.ReturnedFirstField <> String.Empty Then
      abattage_lot_id_txt.Text = frm.ReturnedQuartField
      id_of_txt.Text = frm.ReturnedFirstField
      num_of_txt.Text = frm.ReturnedSecondField
    End If
  End Sub
End Class

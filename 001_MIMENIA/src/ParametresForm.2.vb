Imports System.Data.SqlClient
Imports System.Drawing.Printing
Partial Public Class ParametresForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Shared by the 25 favourite buttons. The button number comes from the control name: for
    ''' "PROD_BTN_12_btn", the text after the 9-character prefix is "12_btn", and cutting at its
    ''' first underscore gives "12".
    ''' </summary>
    Private Sub PROD_BTN_1_btn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PROD_BTN_1_btn.DoubleClick, PROD_BTN_2_btn.DoubleClick, PROD_BTN_3_btn.DoubleClick, PROD_BTN_4_btn.DoubleClick, PROD_BTN_5_btn.DoubleClick, PROD_BTN_6_btn.DoubleClick, PROD_BTN_7_btn.DoubleClick, PROD_BTN_8_btn.DoubleClick, PROD_BTN_9_btn.DoubleClick, _
        PROD_BTN_10_btn.DoubleClick, PROD_BTN_11_btn.DoubleClick, PROD_BTN_12_btn.DoubleClick, PROD_BTN_13_btn.DoubleClick, PROD_BTN_14_btn.DoubleClick, PROD_BTN_15_btn.DoubleClick, PROD_BTN_16_btn.DoubleClick, PROD_BTN_17_btn.DoubleClick, PROD_BTN_18_btn.DoubleClick, PROD_BTN_19_btn.DoubleClick, _
        PROD_BTN_20_btn.DoubleClick, PROD_BTN_21_btn.DoubleClick, PROD_BTN_22_btn.DoubleClick, PROD_BTN_23_btn.DoubleClick, PROD_BTN_24_btn.DoubleClick, PROD_BTN_25_btn.DoubleClick
        ' Without a loaded favourite group there is no FAVID to edit, so the double-click is
        ' ignored.
        If Not fav_id_txt.Text = "" Then
            Dim form As New FAV_BTN_form
            Dim i As Object = sender.name.substring(9, sender.name.substring(9).indexOf("_"))
            form.BTNID_txt.Text = i
            form.FAVID_txt.Text = fav_id_txt.Text

            ' A tag that names no existing article (Val of an empty tag is 0) is cleared in
            ' storage before the editor opens, so the editor starts blank.
            If Not Article.GetArticleCount(Val(sender.tag)) = 0 Then

                form.PRODID_txt.Text = sender.Tag
                form.PROD_LIBELLE_txt.Text = sender.text

            Else
                form.PRODID_txt.Text = ""
                POS.Modifier(i, fav_id_txt.Text, "", "")
            End If
            form.ShowDialog()
            ' Reload so the buttons show whatever the dialog saved.
            CHARGER_BTNS(fav_id_txt.Text)
        End If
    End Sub
    Private Sub Reinitialiser_btn_Click(sender As Object, e As EventArgs) Handles Reinitialiser_btn.Click
        If MsgBox("Voullez-vous réinitilaiser les Favories !", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' Everything is removed first, then rebuilt as 12 groups × 25 buttons = 300 empty rows
            ' in one INSERT.
            Principale.cmd.CommandText = "  DELETE FROM [dbo].[FAVPRODUCTBTN] ; "
            Principale.cmd.Connection = Principale.con
            Principale.cmd.ExecuteNonQuery()

            Principale.cmd.CommandText = "  INSERT INTO  [dbo].[FAVPRODUCTBTN] ([BTNID],[FAVID],[LIBELLE],[PRODID]) VALUES  "
            Principale.cmd.Connection = Principale.con

            For i As Integer = 1 To 12
                For j As Integer = 1 To 25
                    Principale.cmd.CommandText &= "   ( " & j.ToString() & "," & i.ToString() & ",'','')"
                    ' A comma follows every row except the last one (group 12, button 25).
                    If i <> 12 Or j <> 25 Then Principale.cmd.CommandText &= " , "
                Next
            Next
            Principale.cmd.CommandText &= " ; "
            Principale.cmd.ExecuteNonQuery()
        End If
    End Sub

    Private Sub PROD_BTN_1_btn_Click_1(sender As Object, e As EventArgs) Handles PROD_BTN_1_btn.Click

    End Sub

    ''' <summary>
    ''' The two opening modes exclude each other: checking one unchecks the other, whose own handler
    ''' then disables its controls.
    ''' </summary>
    Private Sub CausseR11_check_CheckedChanged(sender As Object, e As EventArgs) Handles CausseR11_check.CheckedChanged
        If CausseR11_check.Checked Then
            CaisseCOM_check.Checked = False
            RJ11_lbl.Enabled = True
            CaisseImprimante_combo.Enabled = True
        Else
            RJ11_lbl.Enabled = False
            CaisseImprimante_combo.Enabled = False
        End If
    End Sub

    Private Sub CaisseCOM_check_CheckedChanged(sender As Object, e As EventArgs) Handles CaisseCOM_check.CheckedChanged
        If CaisseCOM_check.Checked Then
            CausseR11_check.Checked = False
            CaisseCOM_lbl.Enabled = True
            SerialPortDrawer_txt.Enabled = True
        Else
            CaisseCOM_lbl.Enabled = False
            SerialPortDrawer_txt.Enabled = False
        End If
    End Sub

    Private Sub Comptoir_Paint(sender As Object, e As PaintEventArgs) Handles Comptoir.Paint

    End Sub

    Private Sub ModifierNumerotation_btn_Click(sender As Object, e As EventArgs) Handles ModifierNumerotation_btn.Click
        If NumerotationDataGridViewX.Rows.Count = 0 Then Exit Sub
        If IsNothing(NumerotationDataGridViewX.CurrentRow) Then
            MsgBox("Veuillez sélectionner une ligne !", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim Frm As New NumerotationLigneForm

        Frm.Tag = 1

        LoadForm(Frm, Numerotation.GetBychamp(NumerotationDataGridViewX.CurrentRow.Cells("champs").Value))

        Frm.ShowDialog()
        Actualiser()

    End Sub

End Class

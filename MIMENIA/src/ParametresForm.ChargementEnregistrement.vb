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
            ' Opens the product editor for one favourite slot and fills in the button number, the
            ' group and, when one exists, the article already on the button.
            Dim form As New FAV_BTN_form
            ' The result is the button number as a String, for example "12". It becomes BTNID in
            ' the editor and the first argument of POS.Modifier below.
            Dim i As Object = sender.name.substring(9, sender.name.substring(9).indexOf("_"))
            form.BTNID_txt.Text = i
            form.FAVID_txt.Text = fav_id_txt.Text

            ' A tag that names no existing article (Val of an empty tag is 0) is cleared in
            ' storage before the editor opens, so the editor starts blank.
            If Not Article.GetArticleCount(Val(sender.tag)) = 0 Then

                ' Tag holds the PRODID and Text the label, as CHARGER_BTNS sets them.
                form.PRODID_txt.Text = sender.Tag
                form.PROD_LIBELLE_txt.Text = sender.text

            Else
                form.PRODID_txt.Text = ""
                POS.Modifier(i, fav_id_txt.Text, "", "")
            End If
            ' The dialog is modal, so the reload below runs only after the editor closes.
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
            ' The command and connection are Principale's shared objects. Each step sets
            ' CommandText again before it runs, so nothing from an earlier command carries over.
            Principale.cmd.Connection = Principale.con
            Principale.cmd.ExecuteNonQuery()

            Principale.cmd.CommandText = "  INSERT INTO  [dbo].[FAVPRODUCTBTN] ([BTNID],[FAVID],[LIBELLE],[PRODID]) VALUES  "
            Principale.cmd.Connection = Principale.con

            For i As Integer = 1 To 12
                For j As Integer = 1 To 25
                    ' The button number j goes into BTNID and the group i into FAVID. For example,
                    ' i = 1 and j = 1 append "( 1,1,'','')".
                    Principale.cmd.CommandText &= "   ( " & j.ToString() & "," & i.ToString() & ",'','')"
                    ' A comma follows every row except the last one (group 12, button 25).
                    If i <> 12 Or j <> 25 Then Principale.cmd.CommandText &= " , "
                Next
            Next
            ' The statement is closed only after all 300 rows have been appended, so both loops
            ' must finish before it runs.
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
        ' CheckedChanged also fires when Checked is set from code. Unchecking CaisseCOM_check here
        ' runs its handler, which then disables the COM label and port box.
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
        ' An empty grid needs no message. A grid with rows but no current row gets the message
        ' below.
        If NumerotationDataGridViewX.Rows.Count = 0 Then Exit Sub
        If IsNothing(NumerotationDataGridViewX.CurrentRow) Then
            MsgBox("Veuillez sélectionner une ligne !", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim Frm As New NumerotationLigneForm

        Frm.Tag = 1

        ' The selected row's "champs" cell picks the Numerotation record that LoadForm receives
        ' together with the dialog.
        LoadForm(Frm, Numerotation.GetBychamp(NumerotationDataGridViewX.CurrentRow.Cells("champs").Value))

        Frm.ShowDialog()
        ' Runs only after the modal dialog closes, so it sees whatever the dialog saved.
        Actualiser()

    End Sub

    ''' <summary>
    ''' Each PARAMETRES row (CDPAR or DESIGPAR), the value column its readers use, and the control
    ''' that shows it.
    ''' </summary>
    Private Function Liens() As Object()()
        ' Load and Enregistrer both walk this list. Adding one entry makes a setting both read and
        ' written, and the control's type picks the conversion used each way. An Integer key looks
        ' the row up by ID; a String key looks it up by DESIGPAR.
        Return New Object()() {
            New Object() {2, "VALPAR_BIT", Autoriser_vente_zero_check},
            New Object() {4, "VALPAR_STRING", ColonnesComptoir_txt},
            New Object() {5, "VALPAR_STRING", HeaderColComptoir_txt},
            New Object() {6, "VALPAR_STRING", VisibileColComptoir_txt},
            New Object() {7, "VALPAR_STRING", LargeurColComptoir_txt},
            New Object() {"VENTE TTC", "VALPAR_BIT", VenteTTC_Check},
            New Object() {"TTC precision", "VALPAR", TTC_Numric},
            New Object() {"Qte precision", "VALPAR", PrecisionQte_Numeric},
            New Object() {"IMPRIMER TICKET", "VALPAR_BIT", Imprimer_ticket_check},
            New Object() {"TICKETPRINTER", "VALPAR_STRING", TOCKETPRINTER_Box},
            New Object() {"BARCODE DEFAULT", "VALPAR_BIT", BARCODE_DEFAULT_Check},
            New Object() {"VIEW POS_FAV", "VALPAR_BIT", POS_FAV_Check},
            New Object() {"DIRECT_PAYEMENT", "VALPAR_BIT", DirectPayement_check},
            New Object() {"GLOBAL_PAYEMENT", "VALPAR_BIT", GlobalPayment_check},
            New Object() {"numero_bon_modifiable", "VALPAR_BIT", numero_bon_modifiable_check},
            New Object() {"Accepte CRedit TPV", "VALPAR_BIT", accepte_credit_tpv_check},
            New Object() {"Divers_products", "VALPAR_BIT", Divers_products_check},
            New Object() {"DEFAULTCOMPTE", "VALPAR_STRING", Tresorerie_txt},
            New Object() {"DEFAULTMODEPAI", "VALPAR_STRING", DefaultModePAiement_txt}}
    End Function

    Private Function Ligne(ByVal Cle As Object) As DataRow
        ' The key's runtime type picks the lookup. For example, 2 goes to GetByID(2) and "VENTE
        ' TTC" goes to GetByDESIGPAR.
        Dim dt As DataTable = If(TypeOf Cle Is Integer, Parametre.GetByID(Cle), Parametre.GetByDESIGPAR(Cle))
        ' No table or no row gives Nothing. When several rows match, only the first is used.
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then Return Nothing
        Return dt.Rows(0)
    End Function

    ''' <summary>
    ''' Modifier and EditByDESIG overwrite the three value columns: the two not changed here are
    ''' written back as they are.
    ''' </summary>
    Private Sub Ecrire(ByVal Cle As Object, ByVal Colonne As String, ByVal Valeur As Object)
        Dim r As DataRow = Ligne(Cle)
        ' When the row does not exist, nothing is written and no message is shown.
        If r Is Nothing Then Return
        ' Only the in-memory row changes here. The three values written below are then read back
        ' from it, so the changed column carries the new value and the other two carry their
        ' stored ones.
        r(Colonne) = Valeur
        ' Null numeric and bit columns are written back as 0 and False. For example, a row with
        ' VALPAR null and VALPAR_BIT True, saved with VALPAR_STRING "x", becomes (0, True, "x").
        Dim VALPAR As Integer = If(IsDBNull(r("VALPAR")), 0, r("VALPAR"))
        Dim VALPAR_BIT As Boolean = If(IsDBNull(r("VALPAR_BIT")), False, r("VALPAR_BIT"))
        If TypeOf Cle Is Integer Then
            Parametre.Modifier(Cle, VALPAR, VALPAR_BIT, r("VALPAR_STRING").ToString)
        Else
            Parametre.EditByDESIG(Cle, VALPAR, VALPAR_BIT, r("VALPAR_STRING").ToString)
        End If
    End Sub

    Private Sub ParametresForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Actualiser runs before any PARAMETRES value is copied into the controls.
        Actualiser()
        ' The printer lists are filled before the loop below sets TOCKETPRINTER_Box's text.
        For Each Imprimante As String In PrinterSettings.InstalledPrinters
            TOCKETPRINTER_Box.Items.Add(Imprimante)
            CUISINEPRIBTER_box.Items.Add(Imprimante)
            CaisseImprimante_combo.Items.Add(Imprimante)
        Next
        For Each l As Object() In Liens()
            Dim r As DataRow = Ligne(l(0))
            Dim Colonne As String = l(1)
            ' A missing row or a null value leaves the control as the designer set it.
            If r Is Nothing OrElse IsDBNull(r(Colonne)) Then Continue For
            If TypeOf l(2) Is CheckBox Then
                CType(l(2), CheckBox).Checked = r(Colonne)
            ElseIf TypeOf l(2) Is NumericUpDown Then
                ' NumericUpDown.Value raises ArgumentOutOfRangeException for a value outside its
                ' Minimum..Maximum.
                CType(l(2), NumericUpDown).Value = r(Colonne)
            Else
                CType(l(2), Control).Text = r(Colonne).ToString
            End If
        Next
        Dim Tiroir As DataRow = Ligne("OPEN_DRAWER")
        If Tiroir IsNot Nothing AndAlso Not IsDBNull(Tiroir("VALPAR_BIT")) Then OpenDrawer_check.IsOn = Tiroir("VALPAR_BIT")
        Dim Port As DataRow = Ligne("DRAWER_SERIAL_PORT")
        If Port IsNot Nothing Then SerialPortDrawer_txt.Text = Port("VALPAR_STRING").ToString
        ' A stored port turns on the COM mode. Its CheckedChanged handler then enables the port
        ' box and unchecks the RJ11 mode.
        CaisseCOM_check.Checked = SerialPortDrawer_txt.Text <> ""
        ' These two options are read from user settings, not from PARAMETRES.
        formeReception_box.Text = My.Settings.formeReception
        direct_print_bon_versement_check.Checked = My.Settings.direct_print_bon_versement
        ' Only the group captions are loaded here. Product buttons fill once a group is clicked.
        CHARGER_FAVS()
    End Sub

    Private Sub Enregistrer_btn_Click(sender As Object, e As EventArgs) Handles Enregistrer_btn.Click
        ' Each entry does its own lookup and update, so a missing row skips just that setting. The
        ' drawer settings are saved by EnregistrerTiroirCaisse_btn instead.
        For Each l As Object() In Liens()
            If TypeOf l(2) Is CheckBox Then
                Ecrire(l(0), l(1), CType(l(2), CheckBox).Checked)
            ElseIf TypeOf l(2) Is NumericUpDown Then
                ' CInt rounds the Decimal to the nearest even integer on a tie, so 2.5 gives 2 and
                ' 3.5 gives 4.
                Ecrire(l(0), l(1), CInt(CType(l(2), NumericUpDown).Value))
            Else
                Ecrire(l(0), l(1), CType(l(2), Control).Text)
            End If
        Next
        My.Settings.formeReception = formeReception_box.Text
        My.Settings.direct_print_bon_versement = direct_print_bon_versement_check.Checked
        ' Save persists the two user settings. The PARAMETRES rows were already written by the
        ' loop.
        My.Settings.Save()
        MsgBox(My.Settings.OperationReussie)
    End Sub

    Private Sub EnregistrerTiroirCaisse_btn_Click(sender As Object, e As EventArgs) Handles EnregistrerTiroirCaisse_btn.Click
        Ecrire("OPEN_DRAWER", "VALPAR_BIT", OpenDrawer_check.IsOn)
        Ecrire("DRAWER_SERIAL_PORT", "VALPAR_STRING", If(CaisseCOM_check.Checked, SerialPortDrawer_txt.Text, ""))
        MsgBox(My.Settings.OperationReussie)
    End Sub

    Private Sub Sortir_btn_Click(sender As Object, e As EventArgs) Handles Sortir_btn.Click
        Me.Close()
    End Sub

    Private Sub SelectTresorerie_btn_Click(sender As Object, e As EventArgs) Handles SelectTresorerie_btn.Click
        Dim f As New SelecteurForm
        f.TableName = "Compte"
        f.FirstField = "Solde"
        f.SecondField = "Libelle"
        f.FirstFieldVisible = False
        ' Both return fields are emptied first, so a non-empty first field after the dialog means
        ' a row was chosen.
        f.ReturnedFirstField = String.Empty
        f.ReturnedSecondField = String.Empty
        f.ShowDialog()
        ' The account's Libelle, the second field, is what gets stored as DEFAULTCOMPTE.
        If f.ReturnedFirstField <> String.Empty Then Tresorerie_txt.Text = f.ReturnedSecondField
    End Sub

    Private Sub Clear_Tresorerie_btn_Click(sender As Object, e As EventArgs) Handles Clear_Tresorerie_btn.Click
        Tresorerie_txt.Text = ""
    End Sub

    Private Sub Select_DefaultModePAiement_btn_Click(sender As Object, e As EventArgs) Handles Select_DefaultModePAiement_btn.Click
        Dim f As New SelecteurForm
        f.TableName = "Mode_Payement"
        f.FirstField = "Libelle"
        f.SecondField = "delai"
        f.ReturnedFirstField = String.Empty
        f.ShowDialog()
        ' The payment mode's Libelle, the first field here, is kept.
        If f.ReturnedFirstField <> String.Empty Then DefaultModePAiement_txt.Text = f.ReturnedFirstField
    End Sub

    Private Sub Clear_DefaultModePAiement_btn_Click(sender As Object, e As EventArgs) Handles Clear_DefaultModePAiement_btn.Click
        DefaultModePAiement_txt.Text = ""
    End Sub

    ''' <summary>
    ''' Caption (FAVCODE while LIBELLE is empty) and FAVID of each FAVORIS group on FAV_1 to FAV_12.
    ''' </summary>
    Private Sub CHARGER_FAVS()
        Dim ListeFAV As DataTable = POS.Charger_FAVS
        ' Without a table, the group buttons keep their current captions and tags.
        If ListeFAV Is Nothing Then Return
        Dim Boutons() As DevExpress.XtraEditors.SimpleButton = {FAV_1_btn, FAV_2_btn, FAV_3_btn, FAV_4_btn, FAV_5_btn, FAV_6_btn, FAV_7_btn, FAV_8_btn, FAV_9_btn, FAV_10_btn, FAV_11_btn, FAV_12_btn}
        ' Math.Min keeps the index within both the rows and the 12 buttons. For example, 5 rows
        ' fill FAV_1 to FAV_5 and leave the rest untouched, and rows beyond 12 are ignored.
        For i As Integer = 0 To Math.Min(ListeFAV.Rows.Count, Boutons.Length) - 1
            Boutons(i).Text = If(ListeFAV(i)("LIBELLE").ToString <> "", ListeFAV(i)("LIBELLE").ToString, ListeFAV(i)("FAVCODE").ToString)
            ' FAV_x_btn_Click reads this tag as the group's FAVID.
            Boutons(i).Tag = ListeFAV(i)("FAVID").ToString
        Next
    End Sub

    ''' <summary>
    ''' Shows one group's products on PROD_BTN_n, n being the row's BTNID: Text is the label and
    ''' Tag the PRODID, as PROD_BTN_1_btn_Click reads them.
    ''' </summary>
    Private Sub CHARGER_BTNS(ByVal FAVID As String)
        ' Every control in the panel is blanked first, so a slot with no row ends with an empty
        ' Tag. Val then turns that Tag into 0 in the double-click handler.
        For Each b As Control In FlowLayoutPanel1.Controls
            b.Text = ""
            b.Tag = ""
        Next
        Dim BTN_Table As DataTable = POS.Charger_BTN_by_FAVID(FAVID)
        If BTN_Table Is Nothing Then Return
        For Each r As DataRow In BTN_Table.Rows
            ' BTNID 7 looks for "PROD_BTN_7_btn" among the panel's direct children only. A BTNID
            ' with no matching button is skipped.
            Dim b() As Control = FlowLayoutPanel1.Controls.Find("PROD_BTN_" & r("BTNID").ToString & "_btn", False)
            If b.Length > 0 Then
                b(0).Text = r("LIBELLE").ToString
                b(0).Tag = r("PRODID").ToString
            End If
        Next
    End Sub

    Private Sub FAV_x_btn_Click(sender As Object, e As EventArgs) Handles FAV_1_btn.Click, FAV_2_btn.Click, FAV_3_btn.Click, FAV_4_btn.Click, FAV_5_btn.Click, FAV_6_btn.Click,
        FAV_7_btn.Click, FAV_8_btn.Click, FAV_9_btn.Click, FAV_10_btn.Click, FAV_11_btn.Click, FAV_12_btn.Click
        ' A group button that CHARGER_FAVS never filled has no tag and does nothing.
        If sender.Tag Is Nothing OrElse sender.Tag.ToString = "" Then Return
        ' Setting fav_id_txt is what enables double-click editing and Savz_fav_btn for this group.
        fav_id_txt.Text = sender.Tag.ToString
        fav_selected_txt.Text = sender.Text
        CHARGER_BTNS(fav_id_txt.Text)
    End Sub

    Private Sub Savz_fav_btn_Click(sender As Object, e As EventArgs) Handles Savz_fav_btn.Click
        If fav_id_txt.Text = "" Then Return
        ' Sends the group ID and the text now in fav_selected_txt. Captions are reloaded only when
        ' FAV_EDIT reports success.
        If POS.FAV_EDIT(fav_id_txt.Text, fav_selected_txt.Text) Then
            CHARGER_FAVS()
            MsgBox(My.Settings.OperationReussie)
        End If
    End Sub

    Private Sub ModifierProduitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModifierProduitToolStripMenuItem.Click
        ' SourceControl is the button the menu was opened on. It goes through the same name
        ' parsing as a double-click, so it must be one of the PROD_BTN_n_btn buttons.
        PROD_BTN_1_btn_Click(FAV_BTN_ContextMenuStrip.SourceControl, e)
    End Sub

End Class

''' <summary>
''' Moves an old Access database into the SQL Server database behind Principale.con, runs an
''' embedded update script, and runs SQL typed by the user. The import empties the target tables,
''' reads each old table over one OleDb connection and writes it back as INSERT text built row by
''' row. Tiers and products are written before the headers, payments and lines that point at them.
''' Fixed ID offsets keep several old tables apart in TIERS and EFFET, and later sections add the
''' same offsets to their references. Historique_txt holds the import and MAJ logs, and Button1
''' sends its whole text to ExecuteSQL.
''' </summary>
Public Class ImportOldBDDForm
    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Runs the text as ";"-separated statements in one transaction on Principale.con. Each result
    ''' set is appended to resutl_txt as a text table.
    ''' </summary>
    Public Sub ExecuteSQL(ByVal Requetes As String)
        Dim cmd As System.Data.SqlClient.SqlCommand
        Dim reader As System.Data.SqlClient.SqlDataReader
        Dim trans As System.Data.SqlClient.SqlTransaction

        ' One command object serves every statement of the call, and only CommandText changes
        ' between runs. resutl_txt is never cleared here, so the output of each call is added
        ' below the output of earlier calls.
        cmd = Principale.con.CreateCommand()
        cmd.Connection = Principale.con

        ' All statements share one transaction: either they are all committed, or the Catch rolls
        ' them all back. Principale.con must be open and have no other transaction running, since
        ' a SqlConnection allows only one at a time.
        trans = Principale.con.BeginTransaction("ExecuterSQLTransaction")

        cmd.Connection = Principale.con
        ' While the connection has a pending local transaction, SqlClient refuses to run a command
        ' whose Transaction property does not point to it. This assignment therefore has to stay
        ' before the first ExecuteReader.
        cmd.Transaction = trans

        Try
            Dim Lignes_Req() As String
            Dim i As Integer

            ' Splitting on ";" also cuts at a semicolon inside a string literal, so statements
            ' given here must not contain one. Trim only touches the ends of the whole text. A
            ' trailing ";" leaves one empty piece, which is skipped.
            Lignes_Req = Trim(Requetes).Split(";")
            ' Empty input gives one empty piece, which is skipped, so nothing runs and an empty
            ' transaction is committed. For "SELECT 1; SELECT 2" the pieces are "SELECT 1" and "
            ' SELECT 2", and the leading space does no harm to SQL Server.
            For i = 0 To Lignes_Req.Length - 1
                ' Only a piece that is fully empty is skipped. A piece holding just a space or a
                ' line break, as between two semicolons, is not "" and is sent as a statement of
                ' its own.
                If Lignes_Req(i) <> "" Then
                    cmd.CommandText = Lignes_Req(i)
                    ' Each statement may run for up to 180 seconds, longer than the 30-second
                    ' default.
                    cmd.CommandTimeout = 180

                    ' ExecuteReader is used for every statement so that SELECT results can be
                    ' shown. A statement with no result set has FieldCount 0, which gives an empty
                    ' header and a two-dash line.
                    reader = cmd.ExecuteReader()

                    ' Affichage des données dans resutl_txt
                    Dim output As New System.Text.StringBuilder()

                    ' Ajouter les en-têtes de colonnes
                    For col As Integer = 0 To reader.FieldCount - 1
                        ' PadRight widens short names to 15 characters but never cuts longer ones.
                        ' Columns only line up when every value fits in 15 characters.
                        output.Append(reader.GetName(col).PadRight(15) + " | ")
                    Next
                    ' This ends the header line, so the dash line below counts that line's CRLF as
                    ' well. With no columns the header is just CRLF, which is where the two dashes
                    ' come from.
                    output.AppendLine()
                    ' The dash line is as long as everything written so far, newline included. Two
                    ' columns give 2 × 18 = 36 characters plus CRLF, so 38 dashes.
                    output.AppendLine(New String("-", output.Length))

                    ' Afficher les données
                    While reader.Read()
                        ' The inner loop writes every column of the current row in reader order,
                        ' so each row lines up under the header only while every value fits in its
                        ' 15 characters.
                        For col As Integer = 0 To reader.FieldCount - 1
                            ' A database Null comes back as DBNull, whose ToString is "", so a
                            ' Null cell prints as 15 spaces followed by the separator.
                            output.Append(reader(col).ToString().PadRight(15) + " | ")
                        Next
                        ' Each row ends with a line break. A statement that returns columns but no
                        ' rows therefore leaves only the header and the dash line.
                        output.AppendLine()
                    End While

                    ' Ajouter les résultats à la zone de texte
                    resutl_txt.AppendText(output.ToString() + vbCrLf + vbCrLf)

                    ' The reader must be closed before the next statement runs on the same
                    ' connection.
                    reader.Close()
                End If
            Next
            ' Commit is reached only when every statement and every read succeeded. The first
            ' exception jumps straight to the Catch, and the statements after it are never sent.
            trans.Commit()
        Catch ex As Exception
            ' The box shows "Invalid" followed directly by the exception message, with no space or
            ' separator between them.
            MessageBox.Show("Invalid" & ex.Message)
            ' Rollback undoes every statement of this call, including those whose result tables
            ' are already in resutl_txt. That text is not removed, so the box can show results of
            ' work that was rolled back.
            trans.Rollback()
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Runs the embedded script MIMENIA.bdd_updates.txt, whose name is the default namespace plus
    ''' the file name. A line that is exactly "#" ends a statement, and text after the last "#" is
    ''' never run. Each statement runs on its own, without a transaction. A failure is logged in red
    ''' and the next statement still runs. Every click runs the whole script again.
    ''' </summary>
    Public Sub MAJ()
        Dim con As New SqlClient.SqlConnection
        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = Principale.con
        Dim SQL As String

        ' The resource is looked up in the running assembly by its exact name.
        ' GetManifestResourceStream returns Nothing when no resource has that name, and the
        ' StreamReader constructor then throws before any statement runs.
        Dim asm As Reflection.Assembly = Reflection.Assembly.GetExecutingAssembly()
        Dim strmReader As New System.IO.StreamReader(asm.GetManifestResourceStream("MIMENIA.bdd_updates.txt"))
        Dim Ligne As String
        Do
            ' ReadLine strips the line ending. It returns Nothing only at the end of the stream,
            ' and that is the loop's only exit.
            Ligne = strmReader.ReadLine

            ' The Nothing check must come first: comparing Nothing with "#" would take the append
            ' branch and the loop would never end.
            If Not IsNothing(Ligne) Then
                ' Only a line that is exactly "#" ends a statement. "# " with a trailing space, or
                ' " #", is not equal to "#" and is appended to the SQL text like any other line.
                If Ligne <> "#" Then

                    ' Lines are joined with no separator, so a line break does not count as a
                    ' space. "ALTER TABLE T" followed by "ADD C INT" becomes "ALTER TABLE TADD C
                    ' INT". SQL starts as Nothing, which & treats as "".
                    SQL = SQL & Ligne
                Else
                    Try
                        ' Moving the caret to the end before setting SelectionColor makes the
                        ' color apply only to the text appended next.
                        Historique_txt.Select(Historique_txt.TextLength, 0)
                        Historique_txt.SelectionColor = Color.Black
                        ' The statement is logged in black before it runs, so the green OK or the
                        ' red error line always comes right after the statement it belongs to.
                        Historique_txt.AppendText("REQ: " + SQL + vbCrLf)
                        ' A "#" with no text before it sends an empty command, which fails and is
                        ' logged in red.
                        cmd = New SqlClient.SqlCommand(SQL)
                        cmd.Connection = Principale.con
                        ' The text between two "#" lines is sent as one batch, so it may hold
                        ' several statements. A GO line inside it is not understood by SQL Server
                        ' and makes the batch fail.
                        cmd.ExecuteNonQuery()
                        Historique_txt.Select(Historique_txt.TextLength, 0)
                        Historique_txt.SelectionColor = Color.Green
                        ' "Résultat: OK" is written only when ExecuteNonQuery returned without an
                        ' exception. It does not report how many rows changed.
                        Historique_txt.AppendText("Résultat: OK" + vbCrLf)
                    Catch ex As Exception
                        Historique_txt.Select(Historique_txt.TextLength, 0)
                        Historique_txt.SelectionColor = Color.Red
                        Historique_txt.AppendText("-----Erreur : " + ex.Message + vbCrLf)
                    Finally
                        ' SQL is cleared in Finally so that a failed statement is not prefixed to
                        ' the next one.
                        SQL = ""
                    End Try

                End If
            Else
                ' The loop stops at the end of the resource. Text gathered after the last "#" is
                ' dropped here without being run or logged.
                Exit Do
            End If
        Loop
        ' Closing the StreamReader also closes the resource stream it wraps.
        strmReader.Close()
    End Sub

    ''' <summary>
    ''' Numeric columns are pasted into the SQL text without quotes, so each value is checked first.
    ''' A comma decimal is accepted because it is turned into a point before parsing with the
    ''' invariant culture: "12,5" passes as 12.5. Empty values, including Null, pass without a
    ''' check. The FormatException names the column and the value. The calling section's Catch shows
    ''' it, and that section then writes nothing.
    ''' </summary>
    Private Shared Sub VerifierNombres(ByVal DT As DataTable, ByVal ParamArray Colonnes() As String)
        Dim Valeur As Double
        ' Every listed column is checked in every row, row by row, so the first bad value in row
        ' order stops the check. A column name that is not in DT makes Item throw an
        ' ArgumentException instead of the FormatException.
        For Each Ligne As DataRow In DT.Rows
            For Each Colonne As String In Colonnes
                ' NumberStyles.Float allows a sign, one decimal point, an exponent and spaces at
                ' either end. "1 234,5" fails because of its inner space. "1.234,5" becomes
                ' "1.234.5" and fails. "-3,5E2" becomes "-3.5E2" and passes as -350.
                Dim Texte As String = Ligne.Item(Colonne).ToString.Replace(",", ".")
                ' Only the parse result matters here, and Valeur is overwritten for each value. A
                ' value that passes is not changed in DT, so the callers still replace "," with
                ' "." themselves when they write it.
                If Texte <> "" AndAlso Not Double.TryParse(Texte, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, Valeur) Then
                    Throw New FormatException("Valeur numérique invalide dans la colonne " & Colonne & " : " & Texte)
                End If
            Next
        Next
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        ' The filter lists only files ending in .ACCDB. Cancel leaves BDD_txt as it was, so a path
        ' chosen earlier stays selected.
        Dim dialog As New OpenFileDialog()
        dialog.Filter = "All Files|*.ACCDB"
        If dialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The import reads its path only from BDD_txt, so this is where the file to import is
            ' chosen.
            BDD_txt.Text = dialog.FileName
        End If
    End Sub

    ''' <summary>
    ''' The data is copied section by section in a fixed order: accounts, a bulk delete with the
    ''' families, products, clients, suppliers, headers, payments, purchase lines and sale lines. No
    ''' transaction is used, so each statement commits on its own. A section that fails after some
    ''' batches keeps those batches. Later sections write IDs that must match rows written earlier,
    ''' using the offsets given at each SELECT.
    ''' </summary>
    Private Sub Importer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Importer_btn.Click
        ' The empty-path check runs before the log is cleared, so a click with no file keeps the
        ' previous log on screen.
        If BDD_txt.Text = "" Then MsgBox("Veuillez choisir une base de données !", vbCritical) : Exit Sub
        Historique_txt.Text = ""
        ' Both identical prompts must be answered Yes before any table is touched.
        If MsgBox("Cette opération supprimra les données de votre Base de données SQL Server, Voulez-vous continuer", MsgBoxStyle.YesNo, "Avertissement !") = MsgBoxResult.No Then
            Exit Sub
        End If

        If MsgBox("Cette opération supprimra les données de votre Base de données SQL Server, Voulez-vous continuer", MsgBoxStyle.YesNo, "Avertissement !") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' The whole import runs on the UI thread. These progress lines appear only when a message
        ' box lets the form repaint, or when the handler ends.
        Historique_txt.Text += vbCrLf + " Connexion à la base de données ....."
        ' Microsoft.ACE.OLEDB.12.0 is the Access engine's OLE DB provider. It has to be installed
        ' with the same bitness as the running process for Open to find it.
        Dim Connstrin As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + BDD_txt.Text + ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
        Dim Conn As New System.Data.OleDb.OleDbConnection()
        Dim Command As New System.Data.OleDb.OleDbCommand()
        ' This one SqlCommand carries every SQL Server statement of the import. Each use sets
        ' Connection and CommandText again before running.
        Dim cmd As New System.Data.SqlClient.SqlCommand()
        Conn.ConnectionString = Connstrin
        ' Conn.Open is outside every Try. A bad file or a missing ACE provider ends the handler
        ' with an unhandled error before any table is changed.
        Conn.Open()
        ' Command is bound to Conn here and reused by the account and family sections. The later
        ' sections build their own command on the same Conn.
        Command.Connection = Conn
        ' This line is written only after Open succeeded, so seeing it in the log means the Access
        ' file was opened.
        Historique_txt.Text += vbCrLf + " Connexion à la base de données " + BDD_txt.Text + " ....."
        Historique_txt.Text += vbCrLf + " Importation des Comptes ....."
        Dim SQL As String

        ' Each section has its own Try. An error shows its message and the import moves on, so
        ' later sections run even after an earlier one failed.
        Try
            Dim DT As New DataTable
            Dim Data_Adapter As New System.Data.OleDb.OleDbDataAdapter(Command)
            'Suppression des Comptes
            SQL = "SELECT     Libelle, Solde, date_creation FROM  Compte"

            Command.CommandText = SQL
            ' Conn is already open, so Fill uses it and leaves it open. DT gets one column per
            ' item of the SELECT.
            Data_Adapter.Fill(DT)
            ' The check runs before the DELETE, so a bad Solde leaves the current Compte rows in
            ' place.
            VerifierNombres(DT, "Solde")

            ' When the old Compte table is empty, nothing is deleted and the current accounts
            ' stay.
            If DT.Rows.Count > 0 Then
                SQL = "insert into Compte (Libelle, Solde, date_creation) Values "
                ' Item("SOLDE") and Item("DATE_CREATION") find the Solde and date_creation columns
                ' because DataTable column lookup falls back to a case-insensitive match. Libelle
                ' has each ' doubled so it stays inside its quotes: O'Neil is written as
                ' 'O''Neil'.
                For i = 0 To DT.Rows.Count - 1
                    If i < (DT.Rows.Count - 1) Then
                        ' The date is cut to the first 10 characters of its text in the current
                        ' culture: "25/03/2021 00:00:00" gives "25/03/2021". SQL Server then reads
                        ' that string with its own date settings. A Null date gives "" and
                        ' Substring throws, which ends the section.
                        SQL = SQL & " (" & "'" & DT(i).Item("Libelle").ToString.Replace("'", "''") & "'" & "," & _
                                            DT(i).Item("SOLDE").ToString & "," & _
                                            "'" & DT(i).Item("DATE_CREATION").ToString.Substring(0, 10).Replace("'", "''") & "'" & "),"
                    Else
                        ' The last row closes the single INSERT with ";". Three accounts give
                        ' "insert into Compte (...) Values (...), (...), (...);".
                        SQL = SQL & " (" & "'" & DT(i).Item("Libelle").ToString.Replace("'", "''") & "'" & "," & _
                                            DT(i).Item("SOLDE").ToString & "," & _
                                            "'" & DT(i).Item("DATE_CREATION").ToString.Substring(0, 10).Replace("'", "''") & "'" & ");"
                    End If
                Next

                cmd.Connection = Principale.con
                ' The DELETE runs only after the whole INSERT text is built. A failure while
                ' building, such as a Null date, leaves the old accounts untouched. A failure of
                ' the INSERT itself comes after the DELETE and leaves Compte empty.
                cmd.CommandText = "DELETE FROM Compte;"
                cmd.ExecuteNonQuery()

                cmd.CommandText = SQL
                cmd.ExecuteNonQuery()
            End If

        Catch ex As Exception
            ' The box waits for the user. After OK the handler goes on with the family section.
            MsgBox(ex.Message)
        End Try

        Historique_txt.Text += vbCrLf + " Importation des Familles ....."
        Try

            Dim DT As New DataTable
            Dim Data_Adapter As New System.Data.OleDb.OleDbDataAdapter(Command)
            cmd.Connection = Principale.con
            ' These deletes empty every table filled by the later sections. They run before the
            ' family read, so they happen even if that read fails, and each later section inserts
            ' into an empty table. Compte is cleared separately above.
            cmd.CommandText = "DELETE FROM INVENTAIRE;"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "DELETE FROM LOT;"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "DELETE FROM NOMENCLATURE;"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "DELETE FROM REGLEMENT;"
            cmd.ExecuteNonQuery()
            ' LIGNE_EFFET is emptied before EFFET, and REGLEMENT and EFFET before TIERS. If
            ' foreign keys tie lines to their headers or rows to a tiers, this order lets each
            ' DELETE succeed.
            cmd.CommandText = "DELETE FROM LIGNE_EFFET;"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "DELETE FROM EFFET;"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "DELETE FROM STOCK;"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "DELETE FROM FAMILLE_ARTICLE;"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "DELETE FROM TIERS;"
            ' A failure on any of these deletes jumps to the Catch, which skips the deletes after
            ' it and the family import. The deletes already done stay done.
            cmd.ExecuteNonQuery()
            SQL = "SELECT  ID, libelle FROM  FAMILLE_ARTICLE"

            Command.CommandText = SQL
            ' Command still holds Conn from the account section, so only its CommandText changes
            ' here.
            Data_Adapter.Fill(DT)

            If DT.Rows.Count > 0 Then
                ' Only Libelle is copied and the old family ID is not carried over. Stock keeps
                ' famille as the text read from the old STOCK table.
                SQL = "insert into FAMILLE_ARTICLE (Libelle) " & _
                      " values "
                ' Same row-joining pattern as the accounts: "," after every row but the last, ";"
                ' after the last. An old table with no families writes nothing, and
                ' FAMILLE_ARTICLE stays empty from the delete above.
                For i = 0 To DT.Rows.Count - 1
                    If i < (DT.Rows.Count - 1) Then
                        SQL = SQL & " (" & "'" & DT(i).Item("Libelle").ToString.Replace("'", "''") & "'" & "),"
                    Else
                        SQL = SQL & " (" & "'" & DT(i).Item("Libelle").ToString.Replace("'", "''") & "'" & ");"

                    End If
                Next
                cmd.Connection = Principale.con
                cmd.CommandText = SQL
                ' The families go in as one statement, so one rejected value leaves the table
                ' without any family.
                cmd.ExecuteNonQuery()

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Historique_txt.Text += vbCrLf + " Importation des Produits ....."
        Try


            Dim DT As New DataTable
            Dim CMND As New System.Data.OleDb.OleDbCommand()
            ' The adapter runs the command it was given, so CMND needs its connection before Fill
            ' below. Each section has its own CMND and DT, which keeps one section's columns apart
            ' from the next.
            Dim Data_Adapter As New System.Data.OleDb.OleDbDataAdapter(CMND)
            ' Stock keeps the Access ID, so id_article values copied unchanged into LIGNE_EFFET
            ' still point to the same product. carton, Code_Barre and PIsActif are constants, and
            ' BARCODE is a copy of reference.
            SQL = "SELECT  ID, reference,famille, libelle, Qt_Stock, Qt_Stock_fac, unite,0 as  carton, prix_vente, Min_Stock, tva, prix_revendeur, " & _
                    "prix_achat, prix_achat_moyen, pourcentage, pourcentage_revendeur, Qt_Initiale, Description, Categorie, " & _
                    "Famille_mere, Etat, emplacement, 'Article' as Type, '' as Code_Barre,1 as PIsActif, reference as BARCODE  " & _
                    "FROM  STOCK ;"
            CMND.CommandText = SQL
            ' Without this line Fill has no connection to open and throws, and the Catch skips the
            ' section.
            CMND.Connection = Conn
            Data_Adapter.Fill(DT)
            ' Every column written unquoted into the INSERT is checked, including the constant
            ' carton. A bad value throws before any Stock batch is sent, so Stock stays empty from
            ' the delete above.
            VerifierNombres(DT, "ID", "Qt_Stock", "Qt_Stock_fac", "carton", "prix_vente", "Min_Stock", "tva", "prix_revendeur", _
                            "prix_achat", "prix_achat_moyen", "pourcentage", "pourcentage_revendeur", "Qt_Initiale")
            If DT.Rows.Count > 0 Then
                Dim Reste As Integer = DT.Rows.Count - 1
                Dim N As Integer = -1
                While Reste >= 0
                    ' SQL is reset to the bare INSERT head at the start of each pass, so every
                    ' pass sends its own complete statement with its own rows.
                    SQL = "insert into Stock (ID, reference, famille, libelle, Qt_Stock, Qt_Stock_fac, unite, carton, prix_vente, Min_Stock, tva, prix_revendeur,prix_achat," & _
                          " prix_achat_moyen, pourcentage, pourcentage_revendeur, Qt_Initiale, Description, Categorie, " & _
                          " Famille_mere, Etat, emplacement, Type, Code_Barre, PIsActif, BARCODE) " & _
                          " values "
                    Dim j As Integer
                    ' A batch holds at most 500 rows, which keeps it under SQL Server's limit of
                    ' 1000 rows in one VALUES list. Reste is the number of rows still to go minus
                    ' one, so Reste = 0 means one row is left and the Else branch takes it.
                    If Reste >= 500 Then
                        j = 500
                        Reste -= 500
                    Else
                        j = Reste + 1
                        Reste = -1
                    End If
                    ' Each pass takes rows N+1 to N+j. With 1203 rows, Reste starts at 1202, and
                    ' the passes take i = 0..499, then 500..999, then j = 203 for i = 1000..1202.
                    ' N grows by 500 after every pass. That is only right because every pass
                    ' except the last takes exactly 500 rows.
                    For i = N + 1 To j + N
                        ' The last row of a pass ends the statement with ";" instead of ",". A
                        ' change to the column list has to be made the same way in both branches,
                        ' or the row shapes differ inside one INSERT.
                        If i < (j + N) Then
                            ' Text columns are quoted with ' doubled. Numeric columns are written
                            ' bare with "," turned into ".", so a value shown as 12,5 in a comma
                            ' culture goes out as 12.5 and is not read as two values. PIsActif is
                            ' written as the literal 1 and not read from DT.
                            SQL = SQL & " (" & _
                                        DT(i).Item("ID").ToString & "," & _
                                        "'" & DT(i).Item("reference").ToString.Replace("'", "''") & "'" & "," & _
                                        "'" & DT(i).Item("famille").ToString.Replace("'", "''") & "'" & "," & _
                                        "'" & DT(i).Item("libelle").ToString.Replace("'", "''") & "'" & "," & _
                                        DT(i).Item("Qt_Stock").ToString.Replace(",", ".") & "," & _
                                        DT(i).Item("Qt_Stock_fac").ToString.Replace(",", ".") & "," & _
                                        "'" & DT(i).Item("unite").ToString.Replace("'", "''") & "'" & "," & _
                                        DT(i).Item("carton").ToString.Replace(",", ".") & "," & _
                                        DT(i).Item("prix_vente").ToString.Replace(",", ".") & "," & _
                                        DT(i).Item("Min_Stock").ToString.Replace(",", ".") & "," & _
                                        DT(i).Item("tva").ToString.Replace(",", ".") & "," & _
                                        DT(i).Item("prix_revendeur").ToString.Replace(",", ".") & "," & _
                                        DT(i).Item("prix_achat").ToString.Replace(",", ".") & "," & _
                                        DT(i).Item("prix_achat_moyen").ToString.Replace(",", ".") & "," & _
                                        DT(i).Item("pourcentage").ToString.Replace(",", ".") & "," & _
                                        DT(i).Item("pourcentage_revendeur").ToString.Replace(",", ".") & "," & _
                                        DT(i).Item("Qt_Initiale").ToString.Replace(",", ".") & "," & _
                                        "'" & DT(i).Item("Description").ToString.Replace("'", "''") & "'" & "," & _
                                        "'" & DT(i).Item("Categorie").ToString.Replace("'", "''") & "'" & "," & _
                                        "'" & DT(i).Item("Famille_mere").ToString.Replace("'", "''") & "'" & "," & _
                                        "'" & DT(i).Item("Etat").ToString.Replace("'", "''") & "'" & "," & _
                                        "'" & DT(i).Item("emplacement").ToString.Replace("'", "''") & "'" & "," & _
                                        "'" & DT(i).Item("Type").ToString.Replace("'", "''") & "'" & "," & _
                                        "'" & DT(i).Item("Code_Barre").ToString.Replace("'", "''") & "'" & "," & _
                                        "1" & "," & _
                                        "'" & DT(i).Item("BARCODE").ToString.Replace("'", "''") & "'" & "),"
                        Else
                            SQL = SQL & " (" & _
                                        DT(i).Item("ID").ToString & "," & _
                                        "'" & DT(i).Item("reference").ToString.Replace("'", "''") & "'" & "," & _
                                        "'" & DT(i).Item("famille").ToString.Replace("'", "''") & "'" & "," & _
                                        "'" & DT(i).Item("libelle").ToString.Replace("'", "''") & "'" & "," & _
                                        DT(i).Item("Qt_Stock").ToString.Replace(",", ".") & "," & _
                                        DT(i).Item("Qt_Stock_fac").ToString.Replace(",", ".") & "," & _
                                        "'" & DT(i).Item("unite").ToString.Replace("'", "''") & "'" & "," & _
                                        DT(i).Item("carton").ToString.Replace(",", ".") & "," & _
                                        DT(i).Item("prix_vente").ToString.Replace(",", ".") & "," & _
                                        DT(i).Item("Min_Stock").ToString.Replace(",", ".") & "," & _
                                        DT(i).Item("tva").ToString.Replace(",", ".") & "," & _
                                        DT(i).Item("prix_revendeur").ToString.Replace(",", ".") & "," & _
                                        DT(i).Item("prix_achat").ToString.Replace(",", ".") & "," & _
                                        DT(i).Item("prix_achat_moyen").ToString.Replace(",", ".") & "," & _
                                        DT(i).Item("pourcentage").ToString.Replace(",", ".") & "," & _
                                        DT(i).Item("pourcentage_revendeur").ToString.Replace(",", ".") & "," & _
                                        DT(i).Item("Qt_Initiale").ToString.Replace(",", ".") & "," & _
                                        "'" & DT(i).Item("Description").ToString.Replace("'", "''") & "'" & "," & _
                                        "'" & DT(i).Item("Categorie").ToString.Replace("'", "''") & "'" & "," & _
                                        "'" & DT(i).Item("Famille_mere").ToString.Replace("'", "''") & "'" & "," & _
                                        "'" & DT(i).Item("Etat").ToString.Replace("'", "''") & "'" & "," & _
                                        "'" & DT(i).Item("emplacement").ToString.Replace("'", "''") & "'" & "," & _
                                        "'" & DT(i).Item("Type").ToString.Replace("'", "''") & "'" & "," & _
                                        "'" & DT(i).Item("Code_Barre").ToString.Replace("'", "''") & "'" & "," & _
                                        "1" & "," & _
                                        "'" & DT(i).Item("BARCODE").ToString.Replace("'", "''") & "');"
                        End If
                    Next

                    cmd.Connection = Principale.con
                    cmd.CommandText = SQL
                    ' Each batch commits on its own. If the second of three batches fails, the 500
                    ' rows of the first stay in Stock, and the Catch skips the rest.
                    cmd.ExecuteNonQuery()
                    N += 500
                End While
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Historique_txt.Text += vbCrLf + " Importation des Clients ....."
        Try


            Dim DT As New DataTable
            Dim CMND As New System.Data.OleDb.OleDbCommand()
            Dim Data_Adapter As New System.Data.OleDb.OleDbDataAdapter(CMND)
            ' Clients keep Numero as their TIERS ID, so the id_client values copied into EFFET
            ' still match. The CRLF in observation becomes two spaces, so the text stays on one
            ' line. The old column named if is read as nif.
            SQL = "SELECT     'CLIENT' as TypeTiers, '' as codeAnalytique, '' as codeCompta, nom,adresse, code_postal, '' as pays, ville, '' as mobile, " & _
                    "telephone, fax, email, site_web, nom_contact, REPLACE(observation, CHR(13)+CHR(10),'  ') as Observ,'' as  adresseLivraison, Solde, 0 as SoldeInitiale, rc, " & _
                    "if as nif, ai, '' as ComptBan, '' as RIB,'' as  Nis, Numero as ID  FROM         cLIENT ;"
            CMND.CommandText = SQL
            CMND.Connection = Conn
            Data_Adapter.Fill(DT)
            ' SoldeInitiale is the constant 0 from the SELECT. ID is Numero, which goes into the
            ' INSERT unquoted, so it is checked along with the balances.
            VerifierNombres(DT, "Solde", "SoldeInitiale", "ID")
            If DT.Rows.Count > 0 Then
                ' All client rows go into one INSERT, unlike the batched sections. The old table
                ' must therefore hold at most 1000 rows, or SQL Server rejects the whole statement
                ' and no client is imported. The same holds for the supplier, family and account
                ' inserts.
                SQL = "insert into TIERS (TypeTiers, codeAnalytique, codeCompta, nom, adresse, code_postal, pays, ville, mobile, telephone, fax, email, site_web, nom_contact, " & _
                      "observation, adresseLivraison, Solde, SoldeInitiale, rc, nif, ai, ComptBan, RIB, Nis, ID) " & _
                      " values "
                For i = 0 To DT.Rows.Count - 1
                    If i < (DT.Rows.Count - 1) Then
                        ' The values must follow the TIERS column list above: 25 values in all,
                        ' from TypeTiers to the unquoted ID. Item("observ") finds the Observ
                        ' column through the case-insensitive lookup.
                        SQL = SQL & " (" & _
                                    "'" & DT(i).Item("TypeTiers").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("codeAnalytique").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("codeCompta").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("nom").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("adresse").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("code_postal").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("pays").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("ville").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("mobile").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("telephone").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("fax").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("email").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("site_web").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("nom_contact").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("observ").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("adresseLivraison").ToString.Replace("'", "''") & "'" & "," & _
                                    DT(i).Item("Solde").ToString.Replace(",", ".") & "," & _
                                    DT(i).Item("SoldeInitiale").ToString.Replace(",", ".") & "," & _
                                    "'" & DT(i).Item("rc").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("nif").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("ai").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("ComptBan").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("RIB").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("Nis").ToString.Replace("'", "''") & "'" & "," & _
                                    DT(i).Item("ID").ToString & "),"
                    Else
                        SQL = SQL & " (" & _
                                    "'" & DT(i).Item("TypeTiers").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("codeAnalytique").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("codeCompta").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("nom").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("adresse").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("code_postal").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("pays").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("ville").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("mobile").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("telephone").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("fax").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("email").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("site_web").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("nom_contact").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("observ").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("adresseLivraison").ToString.Replace("'", "''") & "'" & "," & _
                                    DT(i).Item("Solde").ToString.Replace(",", ".") & "," & _
                                    DT(i).Item("SoldeInitiale").ToString.Replace(",", ".") & "," & _
                                    "'" & DT(i).Item("rc").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("nif").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("ai").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("ComptBan").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("RIB").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("Nis").ToString.Replace("'", "''") & "'" & "," & _
                                    DT(i).Item("ID").ToString & ");"

                    End If
                Next

                cmd.Connection = Principale.con
                cmd.CommandText = SQL
                ' The whole client list is one statement, so one rejected row leaves TIERS without
                ' any client.
                cmd.ExecuteNonQuery()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Historique_txt.Text += vbCrLf + " Importation des Fournisseurs ....."
        Try
            Dim DT As New DataTable
            Dim CMND As New System.Data.OleDb.OleDbCommand()
            Dim Data_Adapter As New System.Data.OleDb.OleDbDataAdapter(CMND)
            ' Supplier IDs are shifted by 20000 so they can share TIERS with clients, which keep
            ' their Numero as ID. Client numbers must stay below 20000 to avoid clashing with
            ' supplier 0 and above. Wherever a supplier is referenced later, the same +20000 is
            ' added: EFFET id_tiers and REGLEMENT Code_Tier.
            SQL = "SELECT     'FOURNISSEUR'as TypeTiers, '' as codeAnalytique, '' as codeCompta, nom,adresse, code_postal, '' as pays, ville, '' as mobile," & _
                    "telephone, fax, email, site_web, nom_contact, REPLACE(observation, CHR(13)+CHR(10),'  ') as Observ,'' as  adresseLivraison, Solde, 0 as SoldeInitiale, rc, " & _
                    "if as nif, ai, '' as ComptBan, '' as RIB,'' as  Nis, ID+20000 AS IDS  FROM         fournisseur ;"
            CMND.CommandText = SQL
            CMND.Connection = Conn
            Data_Adapter.Fill(DT)
            ' IDS already includes the shift. Supplier 7 is written as TIERS ID 20007.
            VerifierNombres(DT, "Solde", "SoldeInitiale", "IDS")
            If DT.Rows.Count > 0 Then
                SQL = "insert into TIERS (TypeTiers, codeAnalytique, codeCompta, nom, adresse, code_postal, pays, ville, mobile, telephone, fax, email, site_web, nom_contact, " & _
                      "observation, adresseLivraison, Solde, SoldeInitiale, rc, nif, ai, ComptBan, RIB, Nis, ID) " & _
                      " values "
                For i = 0 To DT.Rows.Count - 1
                    If i < (DT.Rows.Count - 1) Then
                        ' Same value order as the client INSERT. Only the last value comes from
                        ' IDS, where the client rows use ID.
                        SQL = SQL & " (" & _
                                    "'" & DT(i).Item("TypeTiers").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("codeAnalytique").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("codeCompta").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("nom").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("adresse").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("code_postal").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("pays").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("ville").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("mobile").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("telephone").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("fax").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("email").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("site_web").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("nom_contact").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("observ").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("adresseLivraison").ToString.Replace("'", "''") & "'" & "," & _
                                    DT(i).Item("Solde").ToString.Replace(",", ".") & "," & _
                                    DT(i).Item("SoldeInitiale").ToString.Replace(",", ".") & "," & _
                                    "'" & DT(i).Item("rc").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("nif").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("ai").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("ComptBan").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("RIB").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("Nis").ToString.Replace("'", "''") & "'" & "," & _
                                    DT(i).Item("IDS").ToString & "),"

                    Else
                        SQL = SQL & " (" & _
                                    "'" & DT(i).Item("TypeTiers").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("codeAnalytique").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("codeCompta").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("nom").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("adresse").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("code_postal").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("pays").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("ville").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("mobile").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("telephone").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("fax").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("email").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("site_web").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("nom_contact").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("observ").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("adresseLivraison").ToString.Replace("'", "''") & "'" & "," & _
                                    DT(i).Item("Solde").ToString.Replace(",", ".") & "," & _
                                    DT(i).Item("SoldeInitiale").ToString.Replace(",", ".") & "," & _
                                    "'" & DT(i).Item("rc").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("nif").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("ai").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("ComptBan").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("RIB").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("Nis").ToString.Replace("'", "''") & "'" & "," & _
                                    DT(i).Item("IDS").ToString & ");"

                    End If
                Next
                cmd.Connection = Principale.con
                cmd.CommandText = SQL
                cmd.ExecuteNonQuery()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        Historique_txt.Text += vbCrLf + " Importation des Opérations DE vente ....."
        Try
            Dim DT As New DataTable
            Dim CMND As New System.Data.OleDb.OleDbCommand()
            Dim Data_Adapter As New System.Data.OleDb.OleDbDataAdapter(CMND)

            cmd.Connection = Principale.con
            ' trg_EFFET_SOLDE_I is turned off before the batches and on again after the last one,
            ' so it does not fire for the imported rows.
            cmd.CommandText = "ALTER TABLE EFFET DISABLE TRIGGER  trg_EFFET_SOLDE_I "
            ' ALTER TABLE is sent before the old tables are read, so the trigger is off from this
            ' point on, even if the read fails.
            cmd.ExecuteNonQuery()
            ' The offsets keep the four sources apart in one EFFET table: EFFET_achat gets
            ' ID+90000, facture_achat +180000, facture_vente +220000, and EFFET_VENTE keeps its
            ' ID. EFFET_achat ID 15 becomes 90015. Each source's IDs must stay below the gap to
            ' the next offset, so EFFET_VENTE IDs must stay under 90000. Supplier ids get the same
            ' +20000 as in TIERS. Only facture_achat rows with type_effet = 'Facture' are read,
            ' and they are renamed 'Facture achat'.
            SQL = "SELECT     type_effet, num_achat as num_effet, date_effet,id_fournisseur+20000 as  id_tiers, '' as tiers, montant_ht, net_payer,'' as  net_lettres, mode, payement, reste, ancien_solde,timbre, TVA, ID+90000 as IDS" & _
                    " FROM   EFFET_achat "
            SQL += " UNION  SELECT     'Facture achat' as type_effet, num_fac as num_effet, date_effet,id_fournisseur+20000 as  id_tiers,'' as tiers, montant_ht, net_payer,'' as  net_lettres, mode, payement, reste, ancien_solde, timbre, TVA,ID+180000 as IDS" & _
                    " " & vbTab & "FROM   facture_achat WHERE type_effet='Facture' "
            ' Sale invoices keep id_client unchanged, which matches the client rows in TIERS that
            ' keep Numero as their ID.
            SQL += " UNION  SELECT     'Facture vente' as type_effet, num_fac as num_effet, date_effet,id_client as  id_tiers,'' as tiers, montant_ht, net_payer,'' as  net_lettres, mode, payement, reste, ancien_solde, timbre, TVA,ID+220000 as IDS" & _
                    " FROM   facture_VENTE "
            ' UNION drops rows that are equal in every column. The offset IDS differs by source,
            ' so rows from different sources stay apart as long as their IDs stay below the gaps.
            ' The names of the result columns come from the first SELECT.
            SQL += " UNION  SELECT     type_effet, num_vente as num_effet, date_effet,id_client as  id_tiers, '' as tiers, montant_ht, net_payer,'' as  net_lettres," & _
                    "mode, payement, reste,  ancien_solde, timbre, TVA,ID as IDS FROM EFFET_VENTE ;"
            CMND.CommandText = SQL
            CMND.Connection = Conn
            Data_Adapter.Fill(DT)
            ' The check runs before the first batch, so a bad amount stops the section while EFFET
            ' is still empty from the delete above.
            VerifierNombres(DT, "id_tiers", "montant_ht", "net_payer", "payement", "reste", "ancien_solde", "timbre", "TVA", "IDS")


            If DT.Rows.Count > 0 Then
                Dim Reste As Integer = DT.Rows.Count - 1
                Dim N As Integer = -1
                ' Same 500-row batching as Stock. Unlike the payment and line sections, this
                ' section logs no Count line.
                While Reste >= 0
                    SQL = "insert into EFFET (type_effet, num_effet, date_effet, id_tiers, tiers, montant_ht, net_payer, net_lettres, mode, payement, reste, ancien_solde, timbre, TVA, ID) " & _
                          " values "
                    Dim j As Integer
                    If Reste >= 500 Then
                        j = 500
                        Reste -= 500
                    Else
                        j = Reste + 1
                        Reste = -1
                    End If
                    For i = N + 1 To j + N
                        If i < (j + N) Then
                            ' Same batching and date handling as above: the date is the first 10
                            ' characters of its text, and a Null date throws and ends the section.
                            SQL = SQL & " (" & _
                                    "'" & DT(i).Item("type_effet").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("num_effet").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("date_effet").ToString.Substring(0, 10).Replace("'", "''") & "'" & "," & _
                                    DT(i).Item("id_tiers").ToString & "," & _
                                    "'" & DT(i).Item("tiers").ToString.Replace("'", "''") & "'" & "," & _
                                    DT(i).Item("montant_ht").ToString.Replace(",", ".") & "," & _
                                    DT(i).Item("net_payer").ToString.Replace(",", ".") & "," & _
                                    "'" & DT(i).Item("net_lettres").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("mode").ToString.Replace("'", "''") & "'" & "," & _
                                    DT(i).Item("payement").ToString.Replace(",", ".") & "," & _
                                    DT(i).Item("reste").ToString.Replace(",", ".") & "," & _
                                    DT(i).Item("ancien_solde").ToString.Replace(",", ".") & "," & _
                                    DT(i).Item("timbre").ToString.Replace(",", ".") & "," & _
                                    DT(i).Item("TVA").ToString.Replace(",", ".") & "," & _
                                    DT(i).Item("IDS").ToString & "),"
                        Else
                            SQL = SQL & " (" & _
                                    "'" & DT(i).Item("type_effet").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("num_effet").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("date_effet").ToString.Substring(0, 10).Replace("'", "''") & "'" & "," & _
                                    DT(i).Item("id_tiers").ToString & "," & _
                                    "'" & DT(i).Item("tiers").ToString.Replace("'", "''") & "'" & "," & _
                                    DT(i).Item("montant_ht").ToString.Replace(",", ".") & "," & _
                                    DT(i).Item("net_payer").ToString.Replace(",", ".") & "," & _
                                    "'" & DT(i).Item("net_lettres").ToString.Replace("'", "''") & "'" & "," & _
                                    "'" & DT(i).Item("mode").ToString.Replace("'", "''") & "'" & "," & _
                                    DT(i).Item("payement").ToString.Replace(",", ".") & "," & _
                                    DT(i).Item("reste").ToString.Replace(",", ".") & "," & _
                                    DT(i).Item("ancien_solde").ToString.Replace(",", ".") & "," & _
                                    DT(i).Item("timbre").ToString.Replace(",", ".") & "," & _
                                    DT(i).Item("TVA").ToString.Replace(",", ".") & "," & _
                                    DT(i).Item("IDS").ToString & ");"

                        End If
                    Next
                    cmd.Connection = Principale.con
                    cmd.CommandText = SQL
                    ' Each header batch commits on its own. A failing batch leaves the earlier
                    ' ones in EFFET and skips the rest of the section.
                    cmd.ExecuteNonQuery()
                    N += 500
                End While
                cmd.Connection = Principale.con
                cmd.CommandText = "ALTER TABLE EFFET ENABLE TRIGGER  trg_EFFET_SOLDE_I "
                cmd.ExecuteNonQuery()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Historique_txt.Text += vbCrLf + " Importation des Opérations DES REGLEMENTS  ....."
        Try
            Dim DT As New DataTable
            Dim CMND As New System.Data.OleDb.OleDbCommand()
            Dim Data_Adapter As New System.Data.OleDb.OleDbDataAdapter(CMND)

            cmd.Connection = Principale.con
            cmd.CommandText = "ALTER TABLE REGLEMENT DISABLE TRIGGER  trg_REGLEMENT_I "
            cmd.ExecuteNonQuery()
            ' The five SELECTs split each payment by direction and by tiers type. Supplier rows
            ' get Code_Tiers+20000 to match supplier IDs in TIERS. Supplier debits with a piece
            ' get Piece+90000, so they point at the EFFET rows imported from EFFET_achat. Debits
            ' become SENS -1 'Decaissement' with MONTANT = Debit, and credits become SENS 1
            ' 'Encaissement' with MONTANT = Credit. A row with both Debit and Credit above 0 is
            ' imported twice, once per side. A row with neither is not imported. Rows whose
            ' type_tiers is Null match neither = nor <>, so they are left out.
            SQL = "SELECT   Date_R, Compte, Libelle, '' as Piece, Nom, Debit, Credit, Mode, Ref, Code_Tiers+20000 AS Code_tier, REPLACE(Remarque,CHR(13)+CHR(10),'  ') AS Remarques,type_tiers, Frais_pour, Frais_pour_num, id_depence, type_depence, " & _
                      "Piece+90000 as Piece_ID, -1 as SENS, Debit as MONTANT, ID,'Decaissement' as TYPE_OPR FROM REGLEMENT  where debit > 0 and type_tiers = 'Fournisseur' and piece<>'' "
            ' Supplier debits without a piece get Piece_ID ''. ToString gives "" back, the check
            ' lets it pass as empty, and the INSERT writes NULL.
            SQL += " UNION  SELECT   Date_R, Compte, Libelle, '' as Piece, Nom, Debit, Credit, Mode, Ref, Code_Tiers+20000 AS Code_tier, REPLACE(Remarque,CHR(13)+CHR(10),'  ') AS Remarques,type_tiers, Frais_pour, Frais_pour_num, id_depence, type_depence, " & _
                      "Piece as Piece_ID, -1 as SENS, Debit as MONTANT, ID,'Decaissement' as TYPE_OPR FROM REGLEMENT  where debit > 0 and type_tiers = 'Fournisseur' and piece='' "
            ' type_tiers <> 'Fournisseur' covers clients and every other non-Null value. These
            ' rows keep Code_Tiers unchanged, so client payments match the client IDs in TIERS.
            SQL += " UNION  SELECT   Date_R, Compte, Libelle, '' as Piece, Nom, Debit, Credit, Mode, Ref, Code_Tiers as Code_Tier, REPLACE(Remarque,CHR(13)+CHR(10),'  ') AS Remarques,type_tiers, Frais_pour, Frais_pour_num, id_depence, type_depence, " & _
                      "Piece as Piece_ID, -1 as SENS, Debit as MONTANT, ID,'Decaissement' as TYPE_OPR FROM REGLEMENT where debit > 0 and type_tiers <> 'Fournisseur' "
            SQL += " UNION  SELECT   Date_R, Compte, Libelle, '' as Piece, Nom, Debit, Credit, Mode, Ref, Code_Tiers as Code_Tier, REPLACE(Remarque,CHR(13)+CHR(10),'  ') AS Remarques,type_tiers, Frais_pour, Frais_pour_num, id_depence, type_depence, " & _
                     " Piece as Piece_ID, 1 as SENS, Credit as MONTANT, ID,'Encaissement' as TYPE_OPR FROM REGLEMENT  where credit > 0 and type_tiers <> 'Fournisseur' "
            ' The UNION takes its column names from the first SELECT, so this branch's Piecee and
            ' plain Remarque land in Piece and Remarques. Line breaks in Remarque are kept for
            ' supplier credits, while the other branches turn them into two spaces.
            SQL += " UNION   SELECT   Date_R, Compte, Libelle, '' as Piecee, Nom, Debit, Credit, Mode, Ref, Code_Tiers+20000 as Code_Tier , Remarque, type_tiers,Frais_pour, Frais_pour_num, id_depence, type_depence," & _
                     " Piece as Piece_ID, 1 as SENS, Credit as MONTANT, ID,'Encaissement' as TYPE_OPR FROM REGLEMENT  where credit > 0 and type_tiers ='Fournisseur' ;"
            CMND.CommandText = SQL
            CMND.Connection = Conn
            Data_Adapter.Fill(DT)
            ' Code_Tier and Piece_ID go into the INSERT unquoted, so they are checked with the
            ' amounts. An empty value passes here and is written as NULL further down.
            VerifierNombres(DT, "Debit", "Credit", "Code_Tier", "Piece_ID", "SENS", "MONTANT", "ID")


            If DT.Rows.Count > 0 Then
                Dim Reste As Integer = DT.Rows.Count - 1
                Dim N As Integer = -1
                ' Every REGLEMENT row gets Piece '' from the SELECT. The old piece value only
                ' survives in Piece_ID, offset for supplier debits.
                While Reste >= 0
                    SQL = "insert into REGLEMENT (Date_R, Compte, Libelle,Piece, Nom, Debit, Credit, Mode, Ref, Code_Tiers, Remarque,type_tiers, " & _
                            "Frais_pour, Frais_pour_num, id_depence, type_depence, Piece_ID,SENS,MONTANT, ID,TYPE_OPR)  values "
                    ' Logs Reste before it is reduced, which is the rows left minus one: 1203 rows
                    ' log 1202, 702 and 202.
                    Historique_txt.Text += vbCrLf + " Count = " + Reste.ToString + " ....."
                    Dim j As Integer
                    If Reste >= 500 Then
                        j = 500
                        Reste -= 500
                    Else
                        j = Reste + 1
                        Reste = -1
                    End If
                    For i = N + 1 To j + N
                        If i < (j + N) Then
                            ' Same batching as the Stock import. A Null Code_Tier or Piece_ID
                            ' comes back as "" from ToString and is written as NULL.
                            SQL = SQL & " (" & _
                            "'" & DT(i).Item("Date_R").ToString.Substring(0, 10).Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("compte").ToString.Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("libelle").ToString.Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("piece").ToString.Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("nom").ToString.Replace("'", "''") & "'" & "," & _
                            DT(i).Item("Debit").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("Credit").ToString.Replace(",", ".") & "," & _
                            "'" & DT(i).Item("Mode").ToString.Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("Ref").ToString.Replace("'", "''") & "'" & "," & _
                            If(DT(i).Item("Code_Tier").ToString = "", "NULL", DT(i).Item("Code_Tier").ToString) & "," & _
                           "'" & DT(i).Item("remarques").ToString.Replace("'", "''") & "'" & "," & _
                           "'" & DT(i).Item("type_tiers").ToString.Replace("'", "''") & "'" & "," & _
                           "'" & DT(i).Item("Frais_pour").ToString.Replace("'", "''") & "'" & "," & _
                           "'" & DT(i).Item("Frais_pour_num").ToString.Replace("'", "''") & "'" & "," & _
                           "'" & DT(i).Item("id_depence").ToString.Replace("'", "''") & "'" & "," & _
                           "'" & DT(i).Item("type_depence").ToString.Replace("'", "''") & "'" & "," & _
                            If(DT(i).Item("Piece_ID").ToString = "", "NULL", DT(i).Item("Piece_ID").ToString) & "," & _
                            DT(i).Item("SENS").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("MONTANT").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("ID").ToString & "," & _
                            "'" & DT(i).Item("TYPE_OPR").ToString.Replace("'", "''") & "'),"
                        Else
                            SQL = SQL & " (" & _
                             "'" & DT(i).Item("Date_R").ToString.Substring(0, 10).Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("compte").ToString.Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("libelle").ToString.Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("piece").ToString.Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("nom").ToString.Replace("'", "''") & "'" & "," & _
                            DT(i).Item("Debit").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("Credit").ToString.Replace(",", ".") & "," & _
                            "'" & DT(i).Item("Mode").ToString.Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("Ref").ToString.Replace("'", "''") & "'" & "," & _
                            If(DT(i).Item("Code_Tier").ToString = "", "NULL", DT(i).Item("Code_Tier").ToString) & "," & _
                           "'" & DT(i).Item("remarques").ToString.Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("type_tiers").ToString.Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("Frais_pour").ToString.Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("Frais_pour_num").ToString.Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("id_depence").ToString.Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("type_depence").ToString.Replace("'", "''") & "'" & "," & _
                            If(DT(i).Item("Piece_ID").ToString = "", "NULL", DT(i).Item("Piece_ID").ToString) & "," & _
                            DT(i).Item("SENS").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("MONTANT").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("ID").ToString & "," & _
                            "'" & DT(i).Item("TYPE_OPR").ToString.Replace("'", "''") & "');"


                        End If
                    Next
                    cmd.Connection = Principale.con
                    cmd.CommandText = SQL
                    ' Each payment batch commits on its own. Rows from earlier batches stay in
                    ' REGLEMENT if a later batch fails.
                    cmd.ExecuteNonQuery()
                    N += 500
                End While

                cmd.Connection = Principale.con
                cmd.CommandText = "ALTER TABLE REGLEMENT ENABLE TRIGGER  trg_REGLEMENT_I "
                cmd.ExecuteNonQuery()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Historique_txt.Text += vbCrLf + " Importation des Opérations DES lignes des opérations ....."
        Try
            Dim DT As New DataTable
            Dim CMND As New System.Data.OleDb.OleDbCommand()
            Dim Data_Adapter As New System.Data.OleDb.OleDbDataAdapter(CMND)

            cmd.Connection = Principale.con
            cmd.CommandText = "ALTER TABLE LIGNE_EFFET DISABLE TRIGGER  trg_LIGNE_EFFET_STOCK_D "
            cmd.ExecuteNonQuery()
            ' id_effet+90000 matches the IDs given to EFFET_achat rows. An achat line with
            ' id_effet 15 therefore points to EFFET 90015, in both num_effet and EFFETID.
            SQL = "SELECT   id_effet+90000 as num_effet, num, id_article, reference, REPLACE(Designation,CHR(13)+CHR(10),'  ') as Designations,Quantite, prix_u, tva, ris, montant_ht, 0 as  marge,0 as  pourcentage_marge, 0 as Poids, 0 as Carton, '' as UNITE,'' as  CodeBarre,  0 as Palette, 0 as PMP, 0 as U_carton, 0 as Cart_Palet, 0 as U_Poids," & _
                 " 0 as Last_Qte, 0 as Last_Qte_theor, id_effet+90000 as EFFETID, 0 as TTC, 0 as MONTANT_TVA,  0 as RIS_CHIFFRE, 0 as PREPARER" & _
                 " FROM LIGNE_achat ; "
            CMND.CommandText = SQL
            CMND.Connection = Conn
            Data_Adapter.Fill(DT)
            ' Most checked columns are constants from the SELECT. The checks that can fail are on
            ' id_article, Quantite, prix_u, tva, ris, montant_ht and EFFETID.
            VerifierNombres(DT, "id_article", "Quantite", "prix_u", "tva", "ris", "montant_ht", "marge", "pourcentage_marge", "Poids", "Carton", _
                            "Palette", "PMP", "U_carton", "Cart_Palet", "U_Poids", "Last_Qte", "Last_Qte_theor", "EFFETID", "TTC", _
                            "MONTANT_TVA", "RIS_CHIFFRE", "PREPARER")
            If DT.Rows.Count > 0 Then

                Dim Reste As Integer = DT.Rows.Count - 1
                Dim N As Integer = -1
                While Reste >= 0
                    SQL = "insert into LIGNE_EFFET (num_effet, num, id_article, reference, Designation, Quantite, prix_u, tva, ris," & _
                            "montant_ht, marge, pourcentage_marge, Poids, Carton, UNITE, CodeBarre, Palette, PMP," & _
                          "U_carton, Cart_Palet, U_Poids, Last_Qte, Last_Qte_theor, EFFETID, TTC,  MONTANT_TVA, RIS_CHIFFRE, PREPARER) " & _
                          " values "
                    Historique_txt.Text += vbCrLf + " Count = " + Reste.ToString + " ....."
                    Dim j As Integer
                    If Reste >= 500 Then
                        j = 500
                        Reste -= 500
                    Else
                        j = Reste + 1
                        Reste = -1
                    End If
                    For i = N + 1 To j + N
                        ' Same batching as the Stock import. num_effet is sent as a quoted string,
                        ' while EFFETID carries the same value as a number.
                        If i < (j + N) Then
                            ' num is quoted as text while id_article is bare. id_article keeps the
                            ' Access product ID that Stock was given, so each line still names its
                            ' product.
                            SQL = SQL & " (" & _
                            "'" & DT(i).Item("num_effet").ToString.Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("num").ToString.Replace("'", "''") & "'" & "," & _
                            DT(i).Item("id_article").ToString & "," & _
                            "'" & DT(i).Item("reference").ToString.Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("Designations").ToString.Replace("'", "''") & "'" & "," & _
                            DT(i).Item("Quantite").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("prix_u").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("tva").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("ris").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("montant_ht").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("marge").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("pourcentage_marge").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("Poids").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("Carton").ToString.Replace(",", ".") & "," & _
                            "'" & DT(i).Item("UNITE").ToString.Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("CodeBarre").ToString.Replace("'", "''") & "'" & "," & _
                            DT(i).Item("Palette").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("PMP").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("U_carton").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("Cart_Palet").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("U_Poids").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("Last_Qte").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("Last_Qte_theor").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("EFFETID").ToString & "," & _
                            DT(i).Item("TTC").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("MONTANT_TVA").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("RIS_CHIFFRE").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("PREPARER").ToString & "),"
                        Else
                            SQL = SQL & " (" & _
                                        "'" & DT(i).Item("num_effet").ToString.Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("num").ToString.Replace("'", "''") & "'" & "," & _
                            DT(i).Item("id_article").ToString & "," & _
                            "'" & DT(i).Item("reference").ToString.Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("Designations").ToString.Replace("'", "''") & "'" & "," & _
                            DT(i).Item("Quantite").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("prix_u").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("tva").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("ris").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("montant_ht").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("marge").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("pourcentage_marge").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("Poids").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("Carton").ToString.Replace(",", ".") & "," & _
                            "'" & DT(i).Item("UNITE").ToString.Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("CodeBarre").ToString.Replace("'", "''") & "'" & "," & _
                            DT(i).Item("Palette").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("PMP").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("U_carton").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("Cart_Palet").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("U_Poids").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("Last_Qte").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("Last_Qte_theor").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("EFFETID").ToString & "," & _
                            DT(i).Item("TTC").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("MONTANT_TVA").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("RIS_CHIFFRE").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("PREPARER").ToString & ");"
                        End If
                    Next

                    cmd.Connection = Principale.con
                    cmd.CommandText = SQL
                    ' Each batch of purchase lines commits on its own, with the stock trigger off.
                    cmd.ExecuteNonQuery()
                    N += 500
                End While
                cmd.Connection = Principale.con
                cmd.CommandText = "ALTER TABLE LIGNE_EFFET ENABLE TRIGGER  trg_LIGNE_EFFET_STOCK_D "
                cmd.ExecuteNonQuery()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
        Historique_txt.Text += vbCrLf + " Importation des Opérations DES lignes des opérations VENTE ....."
        Try
            Dim DT As New DataTable
            Dim CMND As New System.Data.OleDb.OleDbCommand()
            Dim Data_Adapter As New System.Data.OleDb.OleDbDataAdapter(CMND)

            cmd.Connection = Principale.con
            ' The previous section turned this trigger back on, so it is turned off again for the
            ' vente lines.
            cmd.CommandText = "ALTER TABLE LIGNE_EFFET DISABLE TRIGGER  trg_LIGNE_EFFET_STOCK_D "
            cmd.ExecuteNonQuery()
            ' Vente lines keep id_effet unchanged, which matches EFFET_VENTE rows imported without
            ' an offset. RIS_CHIFFRE is ris percent of prix_u: ris 10 with prix_u 250 gives 25.
            ' marge comes from benefice, while achat lines get 0.
            SQL = "SELECT     id_effet as num_effet, num, id_article, reference, REPLACE(Designation,CHR(13)+CHR(10),'  ') as Designations,Quantite, prix_u, tva, ris, montant_ht, " & _
                  "benefice as marge, 0 as pourcentage_marge, 0 as Poids, 0 as Carton," & _
                  "'' as  UNITE, '' as CodeBarre, 0 as Palette, 0 as PMP, " & _
                " 0 as U_carton, 0 as Cart_Palet, 0 as U_Poids, 0 as Last_Qte, 0 as Last_Qte_theor, id_effet as EFFETID, " & _
                " 0 as  TTC, 0 as MONTANT_TVA, (ris*prix_u)/100 as RIS_CHIFFRE,0 as  PREPARER" & _
                " FROM   LIGNE_vente ; "
            CMND.CommandText = SQL
            CMND.Connection = Conn
            Data_Adapter.Fill(DT)
            ' RIS_CHIFFRE is computed by Access. A Null ris or prix_u makes it Null, and Null
            ' passes this check as an empty value.
            VerifierNombres(DT, "id_article", "Quantite", "prix_u", "tva", "ris", "montant_ht", "marge", "pourcentage_marge", "Poids", "Carton", _
                            "Palette", "PMP", "U_carton", "Cart_Palet", "U_Poids", "Last_Qte", "Last_Qte_theor", "EFFETID", "TTC", _
                            "MONTANT_TVA", "RIS_CHIFFRE", "PREPARER")


            If DT.Rows.Count > 0 Then
                Dim Reste As Integer = DT.Rows.Count - 1
                Dim N As Integer = -1
                While Reste >= 0
                    SQL = "insert into LIGNE_EFFET (num_effet, num, id_article, reference, Designation, Quantite, prix_u, tva, ris," & _
                            "montant_ht, marge, pourcentage_marge, Poids, Carton, UNITE, CodeBarre, Palette, PMP," & _
                          "U_carton, Cart_Palet, U_Poids, Last_Qte, Last_Qte_theor, EFFETID, TTC,  MONTANT_TVA, RIS_CHIFFRE, PREPARER) " & _
                          " values "
                    Historique_txt.Text += vbCrLf + " Count = " + Reste.ToString + " ....."
                    Dim j As Integer
                    If Reste >= 500 Then
                        j = 500
                        Reste -= 500
                    Else
                        j = Reste + 1
                        Reste = -1
                    End If
                    For i = N + 1 To j + N
                        ' Same 500-row batching and value order as the purchase lines. Only the
                        ' values read from LIGNE_vente differ.
                        If i < (j + N) Then
                            SQL = SQL & " (" & _
                            "'" & DT(i).Item("num_effet").ToString.Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("num").ToString.Replace("'", "''") & "'" & "," & _
                            DT(i).Item("id_article").ToString & "," & _
                            "'" & DT(i).Item("reference").ToString.Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("Designations").ToString.Replace("'", "''") & "'" & "," & _
                            DT(i).Item("Quantite").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("prix_u").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("tva").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("ris").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("montant_ht").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("marge").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("pourcentage_marge").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("Poids").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("Carton").ToString.Replace(",", ".") & "," & _
                            "'" & DT(i).Item("UNITE").ToString.Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("CodeBarre").ToString.Replace("'", "''") & "'" & "," & _
                            DT(i).Item("Palette").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("PMP").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("U_carton").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("Cart_Palet").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("U_Poids").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("Last_Qte").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("Last_Qte_theor").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("EFFETID").ToString & "," & _
                            DT(i).Item("TTC").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("MONTANT_TVA").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("RIS_CHIFFRE").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("PREPARER").ToString & "),"
                        Else
                            SQL = SQL & " (" & _
                                        "'" & DT(i).Item("num_effet").ToString.Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("num").ToString.Replace("'", "''") & "'" & "," & _
                            DT(i).Item("id_article").ToString & "," & _
                            "'" & DT(i).Item("reference").ToString.Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("Designations").ToString.Replace("'", "''") & "'" & "," & _
                            DT(i).Item("Quantite").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("prix_u").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("tva").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("ris").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("montant_ht").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("marge").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("pourcentage_marge").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("Poids").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("Carton").ToString.Replace(",", ".") & "," & _
                            "'" & DT(i).Item("UNITE").ToString.Replace("'", "''") & "'" & "," & _
                            "'" & DT(i).Item("CodeBarre").ToString.Replace("'", "''") & "'" & "," & _
                            DT(i).Item("Palette").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("PMP").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("U_carton").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("Cart_Palet").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("U_Poids").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("Last_Qte").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("Last_Qte_theor").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("EFFETID").ToString & "," & _
                            DT(i).Item("TTC").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("MONTANT_TVA").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("RIS_CHIFFRE").ToString.Replace(",", ".") & "," & _
                            DT(i).Item("PREPARER").ToString & ");"
                        End If
                    Next

                    cmd.Connection = Principale.con
                    cmd.CommandText = SQL
                    ' Each batch of sale lines commits on its own. A failing batch leaves the
                    ' earlier ones in LIGNE_EFFET.
                    cmd.ExecuteNonQuery()
                    N += 500
                End While
                cmd.Connection = Principale.con
                cmd.CommandText = "ALTER TABLE LIGNE_EFFET ENABLE TRIGGER  trg_LIGNE_EFFET_STOCK_D "
                cmd.ExecuteNonQuery()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' This message is shown after all sections, whatever their Catch blocks reported.
        MsgBox("Opération réussie !", MsgBoxStyle.Information)

    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click

        ' MAJ only appends to Historique_txt, so its colored lines follow whatever the box already
        ' holds.
        MAJ()

    End Sub

    Private Sub ImportOldBDDForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The designer hides these controls, and they are shown only here. BDD_txt stays disabled,
        ' so the path can only come from the Parcourir dialog.
        ButtonX2.Visible = True
        Importer_btn.Visible = True
        BDD_txt.Visible = True
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Tiers.GetRemise(25)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Sends the whole content of Historique_txt, which the import and MAJ also write their
        ' logs into. The box must hold only SQL when this is clicked, or the log lines are run as
        ' statements.
        ExecuteSQL(Historique_txt.Text)
    End Sub

    Private Sub reindex_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reindex_btn.Click
        BDD.Reindex_Seq()
    End Sub
End Class

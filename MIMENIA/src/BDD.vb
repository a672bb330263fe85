' Maintenance routines for the database behind the shared connection Principale.con. Reindex_Seq
' realigns ID sequences with their tables, Controle_PMP clamps negative average purchase prices,
' and Execute_query runs one caller-supplied statement inside a transaction. Each shows failures
' in a message box and returns only True or False.
Imports System.Data.SqlClient
Imports System
Imports System.Data

Module BDD
    Public ConnectionString = My.Settings.MIMENIAConnectionString

    ''' <summary>
    ''' For each of eight tables in turn, reads MAX(ID) and restarts the matching sequence one past
    ''' it, so the next NEXT VALUE FOR skips existing IDs; a highest BONTRAVAIL ID of 41 restarts
    ''' Seq_BonTravail_Id at 42.
    ''' </summary>
    Public Function Reindex_Seq() As Boolean
        ' Pour reindexer les Sequences
        Dim cmd As New SqlCommand()
        Dim Table As New DataTable
        Dim id As Integer = 0

        Try
            cmd.Connection = Principale.con

            cmd.CommandText = " SELECT Max(ID) from BONTRAVAIL ;"
            Dim dd As Object = cmd.ExecuteScalar()
            ' An empty table makes MAX return DBNull; treating it as 0 restarts the sequence at 1.
            If IsDBNull(dd) Then
                dd = 0
            End If
            ' The start value is written into the statement text because RESTART WITH takes a
            ' constant, not a parameter.
            cmd.CommandText = "ALTER SEQUENCE Seq_BonTravail_Id RESTART WITH " + (dd + 1).ToString + "  ;"
            cmd.ExecuteNonQuery()

            cmd.CommandText = " SELECT Max(ID) from EFFET ;"
            dd = cmd.ExecuteScalar()
            If IsDBNull(dd) Then
                dd = 0
            End If
            cmd.CommandText = "ALTER SEQUENCE seq_EffetId RESTART WITH " + (dd + 1).ToString + "  ;"
            cmd.ExecuteNonQuery()

            cmd.CommandText = " SELECT Max(ID) from INVENTAIRE ;"
            dd = cmd.ExecuteScalar()
            If IsDBNull(dd) Then
                dd = 0
            End If
            cmd.CommandText = "ALTER SEQUENCE seq_InventaireId RESTART WITH " + (dd + 1).ToString + "  ;"
            cmd.ExecuteNonQuery()

            cmd.CommandText = " SELECT Max(ID) from LIGNE_EFFET ;"
            dd = cmd.ExecuteScalar()
            If IsDBNull(dd) Then
                dd = 0
            End If
            cmd.CommandText = "ALTER SEQUENCE seq_LigneEffetId RESTART WITH " + (dd + 1).ToString + "  ;"
            cmd.ExecuteNonQuery()

            cmd.CommandText = " SELECT Max(ID) from LOT ;"
            dd = cmd.ExecuteScalar()
            If IsDBNull(dd) Then
                dd = 0
            End If
            cmd.CommandText = "ALTER SEQUENCE seq_LotId RESTART WITH " + (dd + 1).ToString + "  ;"
            cmd.ExecuteNonQuery()

            cmd.CommandText = " SELECT Max(ID) from REGLEMENT ;"
            dd = cmd.ExecuteScalar()
            If IsDBNull(dd) Then
                dd = 0
            End If
            cmd.CommandText = "ALTER SEQUENCE seq_ReglementId RESTART WITH " + (dd + 1).ToString + "  ;"
            cmd.ExecuteNonQuery()

            cmd.CommandText = " SELECT Max(ID) from STOCK ;"
            dd = cmd.ExecuteScalar()
            If IsDBNull(dd) Then
                dd = 0
            End If
            cmd.CommandText = "ALTER SEQUENCE seq_StockId RESTART WITH " + (dd + 1).ToString + "  ;"
            cmd.ExecuteNonQuery()

            cmd.CommandText = " SELECT Max(ID) from TIERS ;"
            dd = cmd.ExecuteScalar()
            If IsDBNull(dd) Then
                dd = 0
            End If
            cmd.CommandText = "ALTER SEQUENCE seq_TiersId RESTART WITH " + (dd + 1).ToString + "  ;"
            cmd.ExecuteNonQuery()


        Catch ex As Exception
            ' No transaction wraps the steps, so after a failure the sequences already restarted
            ' stay restarted and the later ones are left untouched.
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Only negative prices are changed, for example -3.5 becomes 0; zero and positive values stay
    ''' as they are.
    ''' </summary>
    Public Function Controle_PMP() As Boolean
        Dim cmd As New SqlCommand()
        Dim Table As New DataTable
        Dim id As Integer = 0

        Try

            cmd.Connection = Principale.con

            cmd.CommandText = " UPDATE STOCK SET prix_achat_moyen = 0 WHERE prix_achat_moyen < 0 ;"
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function

    ''' <summary>
    ''' The query text runs as given in a transaction named UpdateBDD, so statements of a batch that
    ''' already ran are undone if it throws.
    ''' </summary>
    Public Function Execute_query(ByVal query As String) As Boolean
        Dim cmd As SqlCommand = Principale.con.CreateCommand()
        ' BeginTransaction is outside the Try, so its failure reaches the caller instead of a
        ' message box.
        Dim tran As SqlTransaction = Principale.con.BeginTransaction("UpdateBDD")

        cmd.Connection = Principale.con
        ' While the transaction is pending, SqlClient rejects commands on this connection that are
        ' not enlisted in it.
        cmd.Transaction = tran

        Try
            cmd.CommandText = query
            cmd.ExecuteNonQuery()
            tran.Commit()
            Return True
        Catch ex As Exception
            MessageBox.Show("Invalid " + ex.Message)
            Try
                ' If the rollback itself fails, its type and message are shown, and False is still
                ' returned.
                tran.Rollback()
            Catch ex2 As Exception
                MsgBox(String.Format("Rollback Exception Type: {0} ", ex2.GetType().ToString()))
                MsgBox(String.Format("  Message: {0}", ex2.Message))
                Return False
            End Try
            Return False
        Finally

        End Try

    End Function


End Module

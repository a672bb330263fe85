' Wraps every SQL statement for promotions (PROMOTION) and their per-product lines
' (PROMOTION_LIGNE, read back through View_promotion_lignes), all on the shared connection
' Principale.con. None of the methods opens or closes that connection: the write methods use
' ExecuteNonQuery, which needs it already open, while the readers go through SqlDataAdapter.Fill,
' which opens and closes it itself when it is closed. Every method catches its own exception,
' shows it in a message box and returns False or Nothing instead of throwing, so callers must test
' the result. A promotion's state moves between 'D' (set by Creer and Desactiver) and 'A' (set by
' Activer).
Imports System.Data.SqlClient

Module Promotion
    Public ConnectionString As Object = My.Settings.MIMENIAConnectionString

    'Create new promo
    Public Function Creer(ByVal Titre As String, ByVal DateDebut As Date, ByVal DateFin As Date, ByVal TauxRemise As Double) As Boolean
        Dim cmd As New SqlCommand
        Try
            cmd.Connection = Principale.con

            cmd.CommandText = "insert into PROMOTION (TITRE,DATEDEBUT,DATEFIN,TAUX_REMISE,ETAT) Values (@TITRE,@DATEDEBUT,@DATEFIN,@TAUX_REMISE,'D');"

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@TITRE", Titre)
            cmd.Parameters.AddWithValue("@DATEDEBUT", DateDebut)
            cmd.Parameters.AddWithValue("@DATEFIN", DateFin)
            cmd.Parameters.AddWithValue("@TAUX_REMISE", TauxRemise)

            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try

        ' True only means no exception was raised.
        Return True
    End Function

    'modif promo
    Public Function Modifer(ByVal ID As String, ByVal Titre As String, ByVal DateDebut As Date, ByVal DateFin As Date, ByVal TauxRemise As Double) As Boolean
        Dim cmd As New SqlCommand

        Try
            cmd.Connection = Principale.con

            cmd.CommandText = "UPDATE PROMOTION SET TITRE=@TITRE, DATEDEBUT=@DATEDEBUT, DATEFIN=@DATEFIN, TAUX_REMISE=@TAUX_REMISE WHERE ID=@ID;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@TITRE", Titre)
            cmd.Parameters.AddWithValue("@DATEDEBUT", DateDebut)
            cmd.Parameters.AddWithValue("@DATEFIN", DateFin)
            cmd.Parameters.AddWithValue("@TAUX_REMISE", TauxRemise)
            ' ID is passed as a string, so the server converts it to the column's type; a value it
            ' cannot convert raises an error, which the Catch turns into False.
            cmd.Parameters.AddWithValue("@ID", ID)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try

        Return True
    End Function

    'Delete Promo
    Public Function Supprimer(ByVal ID As String) As Boolean
        Dim cmd As New SqlCommand

        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "DELETE FROM PROMOTION WHERE ID=@ID;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ID", ID)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Stores the line exactly as given: PRIXPROMOTION is not computed from PRIXINITIAL and
    ''' TAUXREMISE here, so the caller keeps the three values consistent.
    ''' </summary>
    Public Function CreerLignePromotion(ByVal PROMOTIONID As Integer, ByVal STOCKID As Integer, ByVal PRIXINITIAL As Double, ByVal TAUXREMISE As Double, ByVal PRIXPROMOTION As Double) As Boolean
        Dim cmd As New SqlCommand
        Try
            cmd.Connection = Principale.con

            cmd.CommandText = "insert into PROMOTION_LIGNE (PROMOTIONID, STOCKID, PRIXINITIAL, TAUXREMISE, PRIXPROMOTION) 
                                           Values (@PROMOTIONID, @STOCKID, @PRIXINITIAL, @TAUXREMISE, @PRIXPROMOTION);"

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@PROMOTIONID", PROMOTIONID)
            cmd.Parameters.AddWithValue("@STOCKID", STOCKID)
            cmd.Parameters.AddWithValue("@PRIXINITIAL", PRIXINITIAL)
            cmd.Parameters.AddWithValue("@TAUXREMISE", TAUXREMISE)
            cmd.Parameters.AddWithValue("@PRIXPROMOTION", PRIXPROMOTION)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try

        Return True
    End Function

    ''' <summary>
    ''' A line is identified by the pair PROMOTIONID and STOCKID; only the three price fields
    ''' change, so moving a line to another product means deleting it and creating a new one.
    ''' </summary>
    Public Function ModiferLignePromotion(ByVal PROMOTIONID As Integer, ByVal STOCKID As Integer, ByVal PRIXINITIAL As Double, ByVal TAUXREMISE As Double, ByVal PRIXPROMOTION As Double) As Boolean
        Dim cmd As New SqlCommand

        Try
            cmd.Connection = Principale.con

            cmd.CommandText = "UPDATE PROMOTION_LIGNE SET PRIXINITIAL=@PRIXINITIAL, TAUXREMISE=@TAUXREMISE, PRIXPROMOTION=@PRIXPROMOTION WHERE PROMOTIONID=@PROMOTIONID AND STOCKID=@STOCKID;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@PRIXINITIAL", PRIXINITIAL)
            cmd.Parameters.AddWithValue("@TAUXREMISE", TAUXREMISE)
            cmd.Parameters.AddWithValue("@PRIXPROMOTION", PRIXPROMOTION)
            cmd.Parameters.AddWithValue("@PROMOTIONID", PROMOTIONID)
            cmd.Parameters.AddWithValue("@STOCKID", STOCKID)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Deletes at most the line matching both keys; a pair with no row still returns True.
    ''' </summary>
    Public Function SupprimerLignePromotion(ByVal PROMOTIONID As Integer, ByVal STOCKID As Integer) As Boolean
        Dim cmd As New SqlCommand

        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "DELETE FROM PROMOTION_LIGNE WHERE PROMOTIONID=@PROMOTIONID AND STOCKID=@STOCKID;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@PROMOTIONID", PROMOTIONID)
            cmd.Parameters.AddWithValue("@STOCKID", STOCKID)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try

        Return True
    End Function

    'search promtoion by title
    Public Function GetByTitre(ByVal TITRE As String) As DataTable
        Dim Dt As New DataTable
        Dim Cmd As SqlCommand = Principale.con.CreateCommand
        Try
            Cmd.Connection = Principale.con
            ' The title is wrapped in % on both sides, so searching "Noel" also matches "Promo
            ' Noel 2". An empty search string gives '%%' and returns every promotion with a
            ' non-null title. % or _ typed in the search act as LIKE wildcards.
            Cmd.CommandText = "SELECT * from PROMOTION  WHERE TITRE LIKE N'%' + @TITRE + '%' ;"

            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@TITRE", TITRE)

            Dim da As New SqlClient.SqlDataAdapter(Cmd)
            da.Fill(Dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
        Return Dt
    End Function

    'search promtoion by ID
    Public Function GetByID(ByVal ID As Integer) As DataTable
        Dim Dt As New DataTable
        Dim Cmd As SqlCommand = Principale.con.CreateCommand
        Try
            Cmd.Connection = Principale.con
            Cmd.CommandText = "SELECT * from PROMOTION  WHERE ID = @ID;"

            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@ID", ID)

            Dim da As New SqlClient.SqlDataAdapter(Cmd)
            da.Fill(Dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
        Return Dt
    End Function

    ' search all promotion
    Public Function GetList() As DataTable
        Dim Dt As New DataTable
        Dim Cmd As SqlCommand = Principale.con.CreateCommand
        Try
            Cmd.Connection = Principale.con
            Cmd.CommandText = "SELECT id as ID,TITRE as Titre,DATEDEBUT as Debut,DATEFIN as Fin, ETAT as Etat from PROMOTION ;"
            Dim da As New SqlClient.SqlDataAdapter(Cmd)
            da.Fill(Dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
        Return Dt
    End Function

    'Activer promo
    Public Function Activer(ByVal ID As String) As Boolean
        Dim cmd As New SqlCommand

        Try
            cmd.Connection = Principale.con

            cmd.CommandText = "UPDATE PROMOTION SET ETAT='A' WHERE ID=@ID;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ID", ID)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try

        Return True
    End Function

    'Desactiver promo
    Public Function Desactiver(ByVal ID As String) As Boolean
        Dim cmd As New SqlCommand

        Try
            cmd.Connection = Principale.con

            cmd.CommandText = "UPDATE PROMOTION SET ETAT='D' WHERE ID=@ID;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ID", ID)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try

        Return True
    End Function

    'search promotion lines of a product active at a date
    Public Function GetActivePromotionbyPRODID(ByVal PRODID As String, date_ As Date) As DataTable
        Dim Dt As New DataTable
        Dim Cmd As SqlCommand = Principale.con.CreateCommand
        Try
            Cmd.Connection = Principale.con
            ' Both bounds are inclusive: with DATEDEBUT on the 1st and DATEFIN on the 10th, both
            ' days match. date_ is sent with its time of day, so if DATEFIN holds midnight, a call
            ' at 15:00 on the 10th falls outside the range. The query itself does not test ETAT.
            Cmd.CommandText = "SELECT * from View_promotion_lignes WHERE @Date_ >= DATEDEBUT AND @Date_ <= DATEFIN AND STOCKID=@PRODID ;"

            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@Date_", date_)
            Cmd.Parameters.AddWithValue("@PRODID", PRODID)

            Dim da As New SqlClient.SqlDataAdapter(Cmd)
            da.Fill(Dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
        Return Dt
    End Function

    'search promotion lines by ID
    Public Function GetProductLignesID(ByVal ID As Integer) As DataTable
        Dim Dt As New DataTable
        Dim Cmd As SqlCommand = Principale.con.CreateCommand
        Try
            Cmd.Connection = Principale.con
            Cmd.CommandText = "SELECT * from View_promotion_lignes WHERE ID=@ID ;"

            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@ID", ID)

            Dim da As New SqlClient.SqlDataAdapter(Cmd)
            da.Fill(Dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
        Return Dt
    End Function
End Module

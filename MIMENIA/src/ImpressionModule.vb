' Builds FastReport documents from .frx templates in the Etat folder beside the executable. Each
' routine fills a new DataSet with tables from the data-access classes, names each table after the
' data source its template binds to, registers the set, then prints or previews. Each routine
' creates, uses and disposes its own Report and shares no state with the others. The ticket
' routines print silently or preview depending on the "IMPRIMER TICKET" parameter, imprimer_Effet
' always prints silently to the configured ticket printer, and the rest preview.
' ApercuTicketProductionCarton packs its arguments into a one-row table and hands it to
' Print_Ticket_carton_odoo.
Imports FastReport
Imports System.Management
Module ImpressionModule

    ''' <summary>
    ''' Renames the caller's own DataTable and adds it to a new DataSet, so the caller sees the new
    ''' name. A DataTable that already belongs to another DataSet makes the Add throw.
    ''' </summary>
    Public Sub Print_Ticket_Reception(ByVal ReceptionTable As DataTable)
        Dim NewReport As New Report
        NewReport.Load(Application.StartupPath & "\Etat\Ticket_Reception.frx")
        Dim ds As New DataSet()
        Dim dt As New DataTable()
        ReceptionTable.TableName = "IMPRESSION"
        ds.Tables.Add(ReceptionTable)
        NewReport.RegisterData(ds)
        ' Reads only the first row of the parameter, and a missing row throws here. When
        ' VALPAR_BIT is true, the report goes to the printer with no dialog; when it is false, the
        ' preview opens.
        If CBool(Parametre.GetByDESIGPAR("IMPRIMER TICKET")(0)("VALPAR_BIT")) Then

            NewReport.PrintSettings.ShowDialog = False
            NewReport.Print()
        Else
            NewReport.Show()
        End If
        NewReport.Dispose()
    End Sub


    ''' <summary>
    ''' Every column is added without a type, so it is a string column. The dates arrive already
    ''' formatted as text and are stored exactly as given. The column names must match the fields
    ''' that PETIT_POIS.frx reads.
    ''' </summary>
    Sub ApercuTicketProductionCarton(ByVal Produit_fr As String, ByVal Produit_ar As String, ByVal Partie As String, ByVal PArtie_Ar As String, ByVal production_lot As String, ByVal Date_Abattage As String, ByVal Date_production As String, ByVal Date_Conditionnement As String, ByVal Date_Premption As String, ByVal Parent_Lot As String, ByVal PoidsNet As Double, ByVal EAN13 As String, ByVal colisage As String, ByVal fournisseur As String, ByVal adresse_fournisseur As String, ByVal pays_fournisseur As String, ByVal fournisseur_ar As String, ByVal adresse_fournisseur_ar As String, ByVal pays_fournisseur_ar As String)
        Dim Table As New DataTable
        Table.Columns.Add("Designation_fr")
        Table.Columns.Add("Designation_ar")
        Table.Columns.Add("Partie_fr")
        Table.Columns.Add("Partie_ar")
        Table.Columns.Add("date_abattage")
        Table.Columns.Add("date_production")
        Table.Columns.Add("date_conditionnement")
        Table.Columns.Add("date_peremption")
        Table.Columns.Add("poids_net")
        Table.Columns.Add("lot_code")
        Table.Columns.Add("barcode")
        Table.Columns.Add("lot_production")
        Table.Columns.Add("colisage")
        Table.Columns.Add("fournisseur")
        Table.Columns.Add("fournisseur_ar")
        Table.Columns.Add("adresse_fournisseur")
        Table.Columns.Add("adresse_fournisseur_ar")
        Table.Columns.Add("pays_fournisseur")
        Table.Columns.Add("pays_fournisseur_ar")

        Dim NewRow As DataRow
        NewRow = Table.NewRow
        NewRow("Designation_fr") = Produit_fr
        NewRow("Designation_ar") = Produit_ar
        NewRow("Partie_fr") = Partie
        NewRow("Partie_ar") = PArtie_Ar
        NewRow("date_abattage") = Date_Abattage
        NewRow("date_production") = Date_production
        NewRow("date_conditionnement") = Date_Conditionnement
        NewRow("date_peremption") = Date_Premption
        ' F2 rounds to two decimals, and the Replace forces a comma separator. For example, with a
        ' dot-decimal current culture, 7.456 formats as "7.46" and is stored as "7,46".
        NewRow("poids_net") = String.Format("{0:F2}", Val(PoidsNet)).Replace(".", ",")
        NewRow("lot_code") = production_lot
        NewRow("barcode") = EAN13
        NewRow("lot_production") = Parent_Lot
        NewRow("colisage") = colisage
        NewRow("fournisseur") = fournisseur
        NewRow("fournisseur_ar") = fournisseur_ar
        NewRow("adresse_fournisseur") = adresse_fournisseur
        NewRow("adresse_fournisseur_ar") = adresse_fournisseur_ar
        NewRow("pays_fournisseur") = pays_fournisseur
        NewRow("pays_fournisseur_ar") = pays_fournisseur_ar

        ' The table holds a single row, and that row is the one ticket that gets printed or
        ' previewed.
        Table.Rows.Add(NewRow)
        Print_Ticket_carton_odoo(Table)

    End Sub
    ''' <summary>
    ''' Works like Print_Ticket_Reception, but also adds an ENTREPRISE table from
    ''' Entreprise.GetTop_1 so the template can show company details. It renames the caller's table
    ''' in the same way.
    ''' </summary>
    Public Sub Print_Ticket_carton_odoo(ByVal PieceTable As DataTable)
        Dim NewReport As New Report
        NewReport.Load(Application.StartupPath & "\Etat\PETIT_POIS.frx")
        Dim ds As New DataSet()
        Dim dt As New DataTable()
        PieceTable.TableName = "IMPRESSION"
        ds.Tables.Add(PieceTable)
        dt = Entreprise.GetTop_1()
        dt.TableName = "ENTREPRISE"
        ds.Tables.Add(dt)
        NewReport.RegisterData(ds)
        If CBool(Parametre.GetByDESIGPAR("IMPRIMER TICKET")(0)("VALPAR_BIT")) Then
            NewReport.PrintSettings.ShowDialog = False
            NewReport.Print()
        Else
            NewReport.Show()
        End If
        NewReport.Dispose()
    End Sub
    Public Sub Apercu_Effet_frx(ByVal TypeEffet As String, ByVal NumEffet As String)
        Dim NewReport As New Report
        ' The template file name comes from Numerotation.GET_ETATIMPRESSION for the given document
        ' type, so each type can use its own layout.
        NewReport.Load(Application.StartupPath & "\Etat\" & Numerotation.GET_ETATIMPRESSION(TypeEffet))
        Dim ds As New DataSet()
        Dim dt As New DataTable()

        dt = Effet.GetEffetByID(NumEffet)
        dt.TableName = "EFFET"
        ds.Tables.Add(dt)

        ' The header must be fetched first because its id_tiers drives the TIERS lookup. An id
        ' that returns no rows throws here, before any report is shown.
        Dim id_tiers = dt(0)("id_tiers")
        dt = Effet.Get_Ligne_Effet_ByID(NumEffet)
        dt.TableName = "LIGNE_EFFET"
        ds.Tables.Add(dt)


        dt = Tiers.GetTiersByID(id_tiers)
        dt.TableName = "TIERS"
        ds.Tables.Add(dt)

        ' Unlike the ticket routines, ENTREPRISE here holds every row returned by GetAll rather
        ' than just the first.
        dt = Entreprise.GetAll()
        dt.TableName = "ENTREPRISE"
        ds.Tables.Add(dt)

        NewReport.RegisterData(ds)
        NewReport.Show()
        NewReport.Dispose()
    End Sub
    ''' <summary>
    ''' Forwards directly to Apercu_Effet_frx with the same arguments.
    ''' </summary>
    Public Sub Apercu_Effete(ByVal TypeEffet As String, ByVal NumEffet As String)
        Apercu_Effet_frx(TypeEffet, NumEffet)
    End Sub


    Public Sub Apercu_Effet(ByVal TypeEffet As String, ByVal NumEffet As String, ByVal Etat As String)

    End Sub
    ''' <summary>
    ''' Previews a statement of operations for one tiers over a date range. The optional second
    ''' tiers id is passed unchanged to GetEtatTiers.
    ''' </summary>
    Sub ApercuEtatTiers(ByVal Id_tiers As String, ByVal Type_Tiers As String, ByVal Date_Debut As Date, ByVal Date_Fin As Date, ByVal Etat As String, Optional ByVal secondTiers_id As String = "")

        Dim NewReport As New Report
        NewReport.Load(Application.StartupPath & "\Etat\etat_tiers.frx")
        Dim ds As New DataSet()
        Dim dt As New DataTable()


        dt = Tiers.GetTiersByID(Id_tiers)
        dt.TableName = "TIERS"
        ds.Tables.Add(dt)

        Dim x As DataTable = Nothing

        ' The round trip through ToShortDateString and CDate drops the time of day. For example,
        ' 15:30 on a given day becomes midnight of that day, parsed under the current culture.
        dt = Tiers.GetEtatTiers(Id_tiers, Type_Tiers, CDate(Date_Debut.ToShortDateString), CDate(Date_Fin.ToShortDateString), x, secondTiers_id)
        dt.TableName = "Operations"
        ds.Tables.Add(dt)
        dt = Entreprise.GetTop_1()
        dt.TableName = "ENTREPRISE"
        ds.Tables.Add(dt)
        ' The period text uses the current culture's short date format, so its appearance changes
        ' with regional settings.
        NewReport.SetParameterValue("Periode", "PERIODE DU : " + Date_Debut.Date.ToShortDateString + " AU " + Date_Fin.ToShortDateString)
        NewReport.RegisterData(ds)
        NewReport.Show()
        NewReport.Dispose()

    End Sub
    ''' <summary>
    ''' Same as ApercuEtatTiers, but it adds a LignesEffet table built from ids. The ids argument
    ''' defaults to Nothing and is passed on unchanged.
    ''' </summary>
    Sub ApercuEtatDetailTiers(ByVal Id_tiers As String, ByVal Type_Tiers As String, ByVal Date_Debut As Date, ByVal Date_Fin As Date, ByVal Etat As String, Optional ByVal ids() As String = Nothing, Optional ByVal SecondTiers_id As String = "")
        Dim NewReport As New Report
        NewReport.Load(Application.StartupPath & "\Etat\detail_etat_tiers.frx")
        Dim ds As New DataSet()
        Dim dt As New DataTable()

        dt = Tiers.GetTiersByID(Id_tiers)
        dt.TableName = "TIERS"
        ds.Tables.Add(dt)

        Dim x As DataTable = Nothing

        dt = Tiers.GetEtatTiers(Id_tiers, Type_Tiers, CDate(Date_Debut.ToShortDateString), CDate(Date_Fin.ToShortDateString), x, SecondTiers_id)
        dt.TableName = "Operations"
        ds.Tables.Add(dt)
        dt = Effet.Get_Ligne_Effet_ByIDS(ids)
        dt.TableName = "LignesEffet"
        ds.Tables.Add(dt)

        dt = Entreprise.GetTop_1()
        dt.TableName = "ENTREPRISE"
        ds.Tables.Add(dt)
        NewReport.SetParameterValue("Periode", "PERIODE DU : " + Date_Debut.Date.ToShortDateString + " AU " + Date_Fin.ToShortDateString)
        NewReport.RegisterData(ds)
        NewReport.Show()
        NewReport.Dispose()
    End Sub


    ''' <summary>
    ''' Builds the same four tables as Apercu_Effet_frx, but prints without a dialog instead of
    ''' previewing, whatever the "IMPRIMER TICKET" setting says.
    ''' </summary>
    Sub imprimer_Effet(ByVal TypeEffet As String, ByVal NumEffet As String)
        Dim NewReport As New Report
        NewReport.Load(Application.StartupPath & "\Etat\" & Numerotation.GET_ETATIMPRESSION(TypeEffet))
        Dim ds As New DataSet()
        Dim dt As New DataTable()

        dt = Effet.GetEffetByID(NumEffet)
        dt.TableName = "EFFET"
        ds.Tables.Add(dt)

        Dim id_tiers = dt(0)("id_tiers")
        dt = Effet.Get_Ligne_Effet_ByID(NumEffet)
        dt.TableName = "LIGNE_EFFET"
        ds.Tables.Add(dt)


        dt = Tiers.GetTiersByID(id_tiers)
        dt.TableName = "TIERS"
        ds.Tables.Add(dt)

        dt = Entreprise.GetAll()
        dt.TableName = "ENTREPRISE"
        ds.Tables.Add(dt)

        NewReport.RegisterData(ds)
        ' Selects the printer by the name stored in the first row of the TICKETPRINTER parameter,
        ' and a missing row throws before printing.
        NewReport.PrintSettings.Printer = Parametre.GetByDESIGPAR("TICKETPRINTER")(0)("VALPAR_STRING")
        NewReport.PrintSettings.ShowDialog = False
        NewReport.Print()
        NewReport.Dispose()
    End Sub
    Sub imprimer_Effet(ByVal TypeEffet As String, ByVal NumEffet As String, ByVal Etat As String, Optional ByVal Imprimante As String = "")

    End Sub



    ''' <summary>
    ''' Shows a preview despite the name: the report is only displayed, never sent to a printer.
    ''' </summary>
    Sub imprimerEtatFacturation(ByVal Du As Date, ByVal Au As Date, ByVal Type As String)
        Dim NewReport As New Report
        NewReport.Load(Application.StartupPath & "\Etat\EtatFacturation.frx")
        Dim ds As New DataSet()
        Dim dt As New DataTable()

        dt = Effet.GET_ETAT_FACTURATION(Du, Au, Type)
        dt.TableName = "EFFET"
        ds.Tables.Add(dt)

        dt = Entreprise.GetTop_1()
        dt.TableName = "ENTREPRISE"
        ds.Tables.Add(dt)
        ' Uses an explicit dd/MM/yyyy format, so this label does not depend on culture, unlike the
        ' tiers statements. The Type text is placed in front of the period.
        NewReport.SetParameterValue("Periode", "Etat " + Type + " / Période: " + Du.Date.ToString("dd/MM/yyyy") + " - " + Au.Date.ToString("dd/MM/yyyy"))
        NewReport.RegisterData(ds)
        NewReport.Show()
        NewReport.Dispose()
    End Sub

End Module

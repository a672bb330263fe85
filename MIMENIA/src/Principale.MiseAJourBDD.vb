' Upgrades the connected SQL Server database in place, adding the tables, columns, keys, views,
' trigger body and seed rows the program works with, when the BDDMAJ menu item is clicked. The
' handler sends a long, fixed series of T-SQL batches through the shared cmd and con. Most batches
' are guarded by an existence test (OBJECT_ID, COL_LENGTH, IndexProperty, INFORMATION_SCHEMA or a
' row count), so they do nothing when run again. Order matters: later batches rely on sequences,
' tables, columns and keys made by earlier ones, and several steps drop or replace what earlier
' steps built. A failure outside the few inner Try blocks skips every remaining step and shows its
' message, and the ImportOldBDDForm dialog opens in either case.
Imports System.Data.SqlClient
Imports System.Management
Imports devcomp = DevComponents.DotNetBar.Controls
Imports Microsoft.VisualBasic.ControlChars
Imports DevComponents.DotNetBar
Imports System.Data
Imports DevComponents

Partial Public Class Principale
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' No transaction wraps this method. Each ExecuteNonQuery commits its own batch, so a pass that
    ''' stops part way keeps the changes it has already made. Running the handler again completes an
    ''' interrupted upgrade, because the guarded steps skip whatever already exists. A few steps,
    ''' such as the trigger body, the server language setting, the index drop and the column
    ''' widenings, run again on every pass.
    ''' </summary>
    Private Sub BDDMAJToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BDDMAJToolStripMenuItem.Click
        ' An exception from any batch outside the inner Try blocks jumps to the Catch at the end.
        ' Every later step is then skipped on that pass, the exception message is shown, and the
        ' import dialog still opens.
        Try
            ' Creates the table of stock movements that the LIGNE_EFFET trigger further down
            ' writes to. The DDL sits inside exec('...'), so it is compiled only when the IF takes
            ' that branch; any single quote inside that string would have to be doubled. Deleting
            ' a LIGNE_EFFET row cascades to its STOCK_MOVE rows through FK_STOCK_MOVE_LIGNE_ID.
            ' The guard tests only the table, so seq_StockMoveId is expected to be absent whenever
            ' the table is.
            cmd.CommandText = " If OBJECT_ID('dbo.STOCK_MOVE') IS  NULL BEGIN  exec('        
                                    CREATE SEQUENCE [dbo].[seq_StockMoveId] 
                                     AS [int]
                                     START WITH 1
                                     INCREMENT BY 1
                                     MINVALUE -2147483648
                                     MAXVALUE 2147483647
                                     CACHE 
                                    
                                    CREATE TABLE STOCK_MOVE(
                                    [ID] [int] NOT NULL PRIMARY KEY DEFAULT (NEXT VALUE FOR [dbo].[seq_StockMoveId]),
	                                [date] Datetime NOT NULL,
	                                [warehouse_id] [int] NULL,
	                                [location_id] [int] NULL,
                                    [LOTID] [int] NULL,
	                                [PRODID] [int] NOT NULL,
                                    [LIGNE_EFFET_ID] [int] NOT NULL,
	                                [Quantite] [float] NOT NULL DEFAULT(0),
                                    [NBR_UNITE] [float] NOT NULL DEFAULT(0),
	                                [CRUMP] [float] NOT NULL DEFAULT(0),
	                                [MONTANT] [float] NOT NULL
	                                )

                               

                                ALTER TABLE [dbo].[STOCK_MOVE]  WITH CHECK ADD  CONSTRAINT [FK_STOCK_MOVE_Stock] FOREIGN KEY([PRODID])
                                REFERENCES [dbo].[STOCK] ([ID])

                                ALTER TABLE [dbo].[STOCK_MOVE]  WITH CHECK ADD  CONSTRAINT [FK_STOCK_MOVE_LIGNE_ID] FOREIGN KEY([LIGNE_EFFET_ID])
                                REFERENCES [dbo].[LIGNE_EFFET] ([ID])
                                ON DELETE CASCADE
                                ') End "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' Errors in this block are caught and dropped without any message. A failure here can
            ' leave the size setup half done while the routine carries on.
            Try
                ' Adds the first form of the size lookup: TAILLE keyed by its text, and LOT.TAILLE
                ' referencing it with ON UPDATE CASCADE, so renaming a size rewrites the lots that
                ' use it. Later steps remove this link, drop LOT.TAILLE and rebuild TAILLE with an
                ' integer ID, and those steps expect this block to have created TAILLE first.
                cmd.CommandText = " If OBJECT_ID('dbo.TAILLE') IS  NULL BEGIN  exec('        CREATE table TAILLE(   [TAILLE] [nvarchar](254) PRIMARY KEY)   ALTER table LOT ADD  TAILLE NVARCHAR(254)  ALTER table LOT  WITH CHECK ADD  CONSTRAINT [FK_LOT_TAILLE] FOREIGN KEY([TAILLE])  REFERENCES [dbo].[TAILLE]([Taille])  On UPDATE CASCADE  ALTER table LOT CHECK CONSTRAINT [FK_LOT_TAILLE]  ') End "
                cmd.Connection = con
                cmd.ExecuteNonQuery()

            Catch ex As Exception
            End Try
            ' The colour table follows the same pattern inside its own Try, which also swallows
            ' errors. The index created after it needs both LOT.TAILLE and LOT.COULEUR, so it
            ' succeeds only once both columns have been added.
            Try
                cmd.CommandText = " If OBJECT_ID('dbo.COULEUR') IS  NULL BEGIN  exec('        CREATE table COULEUR(   [COULEUR] [nvarchar](254) PRIMARY KEY)   ALTER table LOT ADD  COULEUR NVARCHAR(254)  ALTER table LOT  WITH CHECK ADD  CONSTRAINT [FK_LOT_COULEUR] FOREIGN KEY([COULEUR])  REFERENCES [dbo].[COULEUR]([COULEUR])  On UPDATE CASCADE  ALTER table LOT CHECK CONSTRAINT [FK_LOT_COULEUR]  ') End "
                cmd.Connection = con
                cmd.ExecuteNonQuery()
                ' The unique index allows one LOT row per combination of product, size and colour;
                ' for example, a second lot of product 5 in size M and colour red would be
                ' refused. Further down the index is dropped before LOT.TAILLE is removed, because
                ' SQL Server will not drop a column that an index uses.
                cmd.CommandText = " If OBJECT_ID('TAILLE_COULEUR_LOT_DUPLIQUEE') IS  NULL BEGIN  exec('     CREATE UNIQUE NONCLUSTERED INDEX [TAILLE_COULEUR_LOT_DUPLIQUEE] ON [dbo].[LOT]  ( [PRODID] Asc,[TAILLE] ASC,[COULEUR] ASC )  ') End "
                cmd.Connection = con
                cmd.ExecuteNonQuery()
            Catch ex As Exception
            End Try
            ' Creates COULEUR on its own, without the LOT column or key, for a database where the
            ' guarded block above did not leave the table behind. Unlike that block it is outside
            ' the inner Try, so a failure here ends the pass.
            cmd.CommandText = " If OBJECT_ID('dbo.COULEUR') IS  NULL BEGIN  exec('        CREATE table COULEUR(   [COULEUR] [nvarchar](254) PRIMARY KEY)   ') End "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' Builds promotions: a header table whose ID default, drawn from seq_PROMOTION, is
            ' attached after the table exists, and PROMOTION_LIGNE keyed on (PROMOTIONID,
            ' STOCKID), so each article appears once per promotion. TITRE is UNIQUE yet nullable,
            ' and a SQL Server unique constraint treats NULLs as equal, so only one promotion can
            ' be untitled. DF_PROMOTION fills CreateDate when an insert omits it.
            cmd.CommandText = " If OBJECT_ID('dbo.PROMOTION') IS  NULL BEGIN  exec('         CREATE SEQUENCE [dbo].[seq_PROMOTION]  AS [int]  START WITH 1  INCREMENT BY 1 MINVALUE -2147483648 MAXVALUE 2147483647 CACHE     CREATE table [dbo].PROMOTION(   [ID] [Int] Not NULL PRIMARY KEY ,   [TITRE] [nvarchar](254) UNIQUE NULL,   [ETAT] char(1) NOT NULL,   [DATEDEBUT] DATE NOT NULL,   [DATEFIN] DATE NOT NULL,   [TAUXREMISE] [float] NOT NULL DEFAULT 0, [CreateDate] DateTime null )   ALTER table PROMOTION ADD CONSTRAINT DF_PROMOTION DEFAULT GETDATE() FOR CreateDate   ALTER table [dbo].PROMOTION ADD  DEFAULT (NEXT VALUE FOR [dbo].[seq_PROMOTION]) FOR [ID]   CREATE TABLE [dbo].[PROMOTION_LIGNE](  [PROMOTIONID] [Int] Not NULL, [STOCKID] [Int] Not NULL, [PRIXINITIAL] [float] Not NULL Default 0, [TAUXREMISE] [float] Not NULL Default 0, [PRIXPROMOTION] [float] Not NULL Default 0, PRIMARY KEY([PROMOTIONID], [STOCKID])  )  ALTER table [dbo].[PROMOTION_LIGNE]  WITH CHECK ADD  CONSTRAINT [FK_PROMOLIGNEPROMO] FOREIGN KEY([PROMOTIONID])  REFERENCES [dbo].[PROMOTION]([ID])  ALTER table [dbo].[PROMOTION_LIGNE] CHECK CONSTRAINT [FK_PROMOLIGNEPROMO]  ALTER table [dbo].[PROMOTION_LIGNE]  WITH CHECK ADD  CONSTRAINT [FK_PROMOTION_STOCK] FOREIGN KEY([STOCKID])  REFERENCES [dbo].[STOCK]([ID])  ALTER table [dbo].[PROMOTION_LIGNE] CHECK CONSTRAINT [FK_PROMOTION_STOCK]  ') End "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' Stores extra barcodes per article. CodeBarre is unique across the whole table, so
            ' one code cannot be attached to two articles, and at most one row may hold a NULL
            ' code. ID_article has no foreign key.
            cmd.CommandText = " If OBJECT_ID('dbo.CodeBarreSupplimentaire') IS  NULL BEGIN  exec('         CREATE SEQUENCE [dbo].[seq_CodeBarreSupplimentaire]  AS [int]  START WITH 1  INCREMENT BY 1 MINVALUE -2147483648 MAXVALUE 2147483647 CACHE     CREATE table [dbo].CodeBarreSupplimentaire(   [ID] [Int] Not NULL PRIMARY KEY ,     [ID_article] [Int] NULL,   [CodeBarre] [nvarchar](254) UNIQUE NULL,  [CreateDate] DateTime null )   ALTER table CodeBarreSupplimentaire ADD CONSTRAINT DF_CodeBarreSupplimentaire DEFAULT GETDATE() FOR CreateDate   ALTER table [dbo].CodeBarreSupplimentaire ADD  DEFAULT (NEXT VALUE FOR [dbo].[seq_CodeBarreSupplimentaire]) FOR [ID]  ') End "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' Replaces the primary key of FAVPRODUCTBTN with a composite key on BTNID and
            ' FAVID, so one button can appear under several favourites. It runs only while the
            ' primary key does not yet cover both columns.
            cmd.CommandText = " DECLARE @pk sysname
                                SELECT @pk = CONSTRAINT_NAME FROM INFORMATION_SCHEMA.TABLE_CONSTRAINTS WHERE TABLE_NAME = 'FAVPRODUCTBTN' AND CONSTRAINT_TYPE = 'PRIMARY KEY'
                                If @pk IS NOT NULL AND (SELECT COUNT(*) FROM INFORMATION_SCHEMA.KEY_COLUMN_USAGE WHERE TABLE_NAME = 'FAVPRODUCTBTN' AND CONSTRAINT_NAME = @pk AND COLUMN_NAME IN ('BTNID','FAVID')) < 2 BEGIN  exec('  ALTER TABLE FAVPRODUCTBTN  DROP CONSTRAINT [' + @pk + '];  ALTER TABLE [dbo].[FAVPRODUCTBTN] ADD PRIMARY KEY ( BTNID, FAVID) ') End "
            ' Worked cases for the key check above: with the key on BTNID alone, the count is 1,
            ' so the key is dropped and rebuilt on both columns. With the key already on (BTNID,
            ' FAVID), the count is 2 and nothing runs. When the table has no primary key, @pk
            ' stays NULL and no key is added. The looked-up constraint name is spliced into the
            ' exec string inside brackets.
            cmd.Connection = con
            cmd.ExecuteNonQuery()

            ' COL_LENGTH returns NULL only when the column is missing, which makes these additions
            ' do nothing on later passes. When a nullable column with a DEFAULT is added without
            ' WITH VALUES, SQL Server gives existing rows NULL, not the default; the default
            ' applies only to later inserts.
            cmd.CommandText = " -- check the column if not exists
                IF COL_LENGTH('STOCK','QTE_POIDS') IS NULL
                BEGIN
                    ALTER TABLE [STOCK] ADD [QTE_POIDS] FLOAT default(0)
                END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('STOCK','NBR_UNITE') IS NULL
                            BEGIN
                                ALTER TABLE [STOCK] ADD [NBR_UNITE] FLOAT default(0)
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' The LIGNE_EFFET trigger set further down reads and updates LOT.NBR_UNITE and
            ' LIGNE_EFFET.NBR_UNITE. These columns, like MARGE and stockTailleID, must exist
            ' before that ALTER TRIGGER can compile.
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('LOT','NBR_UNITE') IS NULL
                            BEGIN
                                ALTER TABLE [LOT] ADD [NBR_UNITE] FLOAT default(0)
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('LIGNE_EFFET','NBR_UNITE') IS NULL
                            BEGIN
                                ALTER TABLE [LIGNE_EFFET] ADD [NBR_UNITE] FLOAT default(0)
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('LIGNE_EFFET','DATEPEREMP') IS NULL
                            BEGIN
                                ALTER TABLE [LIGNE_EFFET] ADD [DATEPEREMP] DATE 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('LIGNE_EFFET','DATEALERT') IS NULL
                            BEGIN
                                ALTER TABLE [LIGNE_EFFET] ADD [DATEALERT] DATE 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' Only DATEPEREMP is tested here. DATEALERT is added in the same block, so the two
            ' STOCK columns arrive together.
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('STOCK','DATEPEREMP') IS NULL
                            BEGIN
                                ALTER TABLE [STOCK] ADD [DATEPEREMP] DATE 
                                ALTER TABLE [STOCK] ADD [DATEALERT] DATE 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' The sequence has to exist before the Compte columns below are added, because the new
            ' ID column's default draws from it.
            cmd.CommandText = " If OBJECT_ID('seq_CompteId') IS  NULL BEGIN  exec('        
                                    CREATE SEQUENCE [dbo].[seq_CompteId] 
                                     AS [int]
                                     START WITH 1
                                     INCREMENT BY 1
                                     MINVALUE -2147483648
                                     MAXVALUE 2147483647
                                     CACHE 
                                ') End "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' The DATEOPEN test guards all three columns at once. Existing accounts receive NULL
            ' in ID, because the column is nullable and the default is not applied WITH VALUES.
            ' The steps below number those rows before the column can become a key.
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('Compte','DATEOPEN') IS NULL
                            BEGIN
                                ALTER TABLE [Compte] ADD [ID] [int]  DEFAULT (NEXT VALUE FOR [dbo].[seq_CompteId])
                                ALTER TABLE [Compte] ADD [DATEOPEN] DATETIME 
                                ALTER TABLE [Compte] ADD [STATE] VARCHAR(24) 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' A table holds only one primary key, so the earlier key on Compte is looked up and
            ' dropped before PK_CompteId is added.
            cmd.CommandText = " DECLARE @pk sysname
                                SELECT @pk = CONSTRAINT_NAME FROM INFORMATION_SCHEMA.TABLE_CONSTRAINTS WHERE TABLE_NAME = 'Compte' AND CONSTRAINT_TYPE = 'PRIMARY KEY'
                                If @pk IS NOT NULL AND OBJECT_ID('PK_CompteId') IS NULL BEGIN  exec('        
                                ALTER TABLE [dbo].[Compte] DROP CONSTRAINT [' + @pk + ']
                                ') End "
            ' The OBJECT_ID('PK_CompteId') test stops this from dropping the new key on later
            ' passes: once PK_CompteId exists, nothing here runs.
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' Runs only until the new key exists. The UPDATE assigns to the variable and the
            ' column in one expression, giving every Compte row a distinct negative ID; with three
            ' rows, @id goes from 0 to -1, -2 and -3. MAXDOP 1 keeps the update on a single
            ' thread, so the running counter steps once per row. Negative values stay below
            ' seq_CompteId, which starts at 1. Every row is renumbered, including any that already
            ' had a sequence value.
            cmd.CommandText = " -- check the column if not exists
                            IF OBJECT_ID('PK_CompteId')  IS  NULL
                            BEGIN
                                DECLARE @id INT 
                                SET @id = 0 
                                UPDATE COmpte 
                                SET @id = id = @id - 1 
                                OPTION ( MAXDOP 1 )
                                
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' A primary key column must be NOT NULL. This ALTER succeeds only because the
            ' numbering step left no NULL IDs.
            cmd.CommandText = " -- check the column if not exists
                            IF OBJECT_ID('PK_CompteId')  IS NULL
                            BEGIN
                                ALTER TABLE  Compte  ALTER COLUMN  ID INT NOT NULL;

                                
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' The key is nonclustered, so it does not set the physical order of Compte rows.
            ' POS_SESSION's foreign key further down references Compte(ID) and needs this key to
            ' exist first.
            cmd.CommandText = " -- check the column if not exists
                            IF OBJECT_ID('PK_CompteId')  IS NULL
                            BEGIN
                                
                                ALTER TABLE Compte 
                                ADD CONSTRAINT PK_CompteId PRIMARY KEY NONCLUSTERED (ID);
                                
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' Backfills accounts created before STATE existed. The guard only checks that the
            ' column is present, so this runs on every pass but changes only rows where STATE is
            ' NULL.
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('Compte','STATE') IS NOT NULL
                            BEGIN
                                
                               UPDATE Compte set STATE='closed' WHERE state IS NULL;
                                
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' df_State supplies 'closed' for inserts that omit STATE. It does not change rows
            ' already stored, which is why the backfill comes first.
            cmd.CommandText = " -- check the column if not exists
                            IF OBJECT_ID('df_State')  IS NULL
                            BEGIN
                                    ALTER TABLE Compte ADD CONSTRAINT df_State DEFAULT 'closed' FOR STATE;
                                
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('Compte','IsCashdrawer') IS NULL
                            BEGIN
                                    ALTER TABLE Compte ADD  IsCashdrawer Bit  DEFAULT (0) ;
                                
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' The same backfill for IsCashdrawer, whose DEFAULT (0) did not reach rows that
            ' existed when the column was added.
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('Compte','IsCashdrawer') IS NOT NULL
                            BEGIN
                                
                               UPDATE Compte set IsCashdrawer=0 WHERE IsCashdrawer IS NULL;
                                
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " If OBJECT_ID('seq_DepotId') IS  NULL BEGIN  exec('        
                                    CREATE SEQUENCE [dbo].[seq_DepotId] 
                                     AS [int]
                                     START WITH 1
                                     INCREMENT BY 1
                                     MINVALUE -2147483648
                                     MAXVALUE 2147483647
                                     CACHE 
                                ') End "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' DEPOT takes its ID from seq_DepotId, created just above, so the two must run in this
            ' order. DEPISSYSTEM defaults to 0 for ordinary depots; the CLIENT and FOURNISSEUR
            ' rows seeded below set it to 1.
            cmd.CommandText = " If OBJECT_ID('dbo.DEPOT') IS  NULL BEGIN  exec('       
                                                                                        
                                                CREATE TABLE [dbo].[DEPOT](
	                                                [ID] INT NOT NULL PRIMARY KEY DEFAULT (NEXT VALUE FOR [dbo].[seq_DepotId]),
	                                                [DEPCODE] [varchar](15) NOT NULL,
	                                                [DEPINTITULE] [varchar](50) NULL,
	                                                [DEPISPRINCIPAL] bit NOT NULL,
	                                                [DEPISACTIF] bit NOT NULL,
	                                                [DEPISINVENTAIRE] bit  NULL,
	                                                [DATECREATE] [datetime] NULL,
	                                                [DATEUPDATE] [datetime] NULL,
	                                                [USRMODIF] [varchar](30) NULL,
	                                                [DEPISBLOQUE] bit NOT NULL,
                                                    [DEPISSYSTEM] bit NOT NULL DEFAULT (0)
                                                ) ;
                                          ') End "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' Seeds a principal depot only when no row has DEPISPRINCIPAL = 1, whatever that row's
            ' code is. DEPISSYSTEM is left to its default of 0.
            cmd.CommandText = " -- check the column if not exists
                            DECLARE @Count INT
                            SELECT @Count = count(*) FROM DEPOT where DEPISPRINCIPAL=1
                            IF  @Count = 0
                            BEGIN
                                    INSERT INTO [dbo].[DEPOT] ([DEPCODE],[DEPINTITULE],[DEPISPRINCIPAL],[DEPISACTIF],[DEPISINVENTAIRE],[DATECREATE],[DATEUPDATE],[DEPISBLOQUE]) 
                                       VALUES ('DP','Dépôt principal',1,1,0,GETDATE(),GETDATE(),0);
  
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' The CLIENT depot is recognised by both DEPISSYSTEM = 1 and its code, so a depot
            ' coded CLIENT with DEPISSYSTEM = 0 does not stop this insert. The FOURNISSEUR block
            ' below follows the same rule.
            cmd.CommandText = " -- check the DP CLIENT if not exists
                            DECLARE @Count INT
                            SELECT @Count = count(*) FROM DEPOT where DEPISSYSTEM=1 AND DEPCODE='CLIENT'
                            IF  @Count = 0
                            BEGIN
                                    INSERT INTO [dbo].[DEPOT] ([DEPCODE],[DEPINTITULE],[DEPISPRINCIPAL],[DEPISACTIF],[DEPISINVENTAIRE],[DATECREATE],[DATEUPDATE],[DEPISBLOQUE],[DEPISSYSTEM]) 
                                       VALUES ('CLIENT','Dépôt client',0,1,0,GETDATE(),GETDATE(),0,1);
  
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the DP FOURNISSEUR if not exists
                            DECLARE @Count INT
                            SELECT @Count = count(*) FROM DEPOT where DEPISSYSTEM=1 AND DEPCODE='FOURNISSEUR'
                            IF  @Count = 0
                            BEGIN
                                    INSERT INTO [dbo].[DEPOT] ([DEPCODE],[DEPINTITULE],[DEPISPRINCIPAL],[DEPISACTIF],[DEPISINVENTAIRE],[DATECREATE],[DATEUPDATE],[DEPISBLOQUE],[DEPISSYSTEM]) 
                                       VALUES ('FOURNISSEUR','Dépôt fournisseur',0,1,0,GETDATE(),GETDATE(),0,1);
  
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' Both depot columns on EFFET are nullable, so existing EFFET rows start with NULL,
            ' which the WITH CHECK foreign keys accept.
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('EFFET','SOURCE_DEPID') IS NULL
                            BEGIN
                                    ALTER TABLE EFFET ADD  SOURCE_DEPID INT ;
                                    
                                    ALTER TABLE [dbo].[EFFET]  WITH CHECK ADD  CONSTRAINT [FK_EFFET_SOURCE_DEPOT] FOREIGN KEY([SOURCE_DEPID])
                                REFERENCES [dbo].[DEPOT] ([ID])
                                
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('EFFET','DEST_DEPID') IS NULL
                            BEGIN
                                    ALTER TABLE EFFET ADD  DEST_DEPID INT ;
                                    
                                    ALTER TABLE [dbo].[EFFET]  WITH CHECK ADD  CONSTRAINT [FK_EFFET_DEST_DEPOT] FOREIGN KEY([DEST_DEPID])
                                REFERENCES [dbo].[DEPOT] ([ID])
                                
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' The permission flags are added NOT NULL with DEFAULT (0). For a NOT NULL column, SQL
            ' Server writes the default into existing rows, so every current user starts without
            ' each new right until it is granted.
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('USERS','PComptoirConsulte') IS NULL
                            BEGIN
                                ALTER TABLE  USERS  ADD  PComptoirConsulte bit NOT NULL DEFAULT (0);
                                
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('USERS','PStockManagement') IS NULL
                            BEGIN
                                ALTER TABLE  USERS  ADD  PStockManagement bit NOT NULL DEFAULT (0);
                                
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('USERS','PArticleTaille') IS NULL
                            BEGIN
                                ALTER TABLE  USERS  ADD  PArticleTaille bit NOT NULL DEFAULT (0);
                                
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('USERS','PArticleCouleur') IS NULL
                            BEGIN
                                ALTER TABLE  USERS  ADD  PArticleCouleur bit NOT NULL DEFAULT (0);
                                
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('USERS','PArticleInventaireConsulte') IS NULL
                            BEGIN
                                ALTER TABLE  USERS  ADD  PArticleInventaireConsulte bit NOT NULL DEFAULT (0);
                                
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('USERS','PArticleInventaireAdd') IS NULL
                            BEGIN
                                ALTER TABLE  USERS  ADD  PArticleInventaireAdd bit NOT NULL DEFAULT (0);
                                
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' Seeds the fixed header row -100 once. The INSERT lists no columns, so its four
            ' values must match the column order of INVENTAIRE_ENTETE; adding or reordering a
            ' column in that table makes this statement fail.
            cmd.CommandText = " -- insert reajustement dans entete
                             DECLARE @Count INT
                            SELECT @Count = count(*) FROM INVENTAIRE_ENTETE where ID=-100
                            IF  @Count = 0
                            BEGIN
                                    INSERT INTO [dbo].[INVENTAIRE_ENTETE] values (-100,GETDATE(),'Reajustement',1);
  
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('LOT','Date_congel') IS NULL
                            BEGIN
                                ALTER TABLE [LOT] ADD [Date_congel] DATE 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('LOT','Date_prod') IS NULL
                            BEGIN
                                ALTER TABLE [LOT] ADD [Date_prod] DATE 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('LOT','Date_conditionnement') IS NULL
                            BEGIN
                                ALTER TABLE [LOT] ADD [Date_conditionnement] DATE 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('STOCK','manageTaille') IS NULL
                            BEGIN
                                ALTER TABLE [Stock] ADD [manageTaille] bit default 0 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' Backfills products that existed before manageTaille was added; their value stayed
            ' NULL despite the column's default.
            cmd.CommandText = " -- Set manageTaille to 0 where NULL
                            IF COL_LENGTH('STOCK','manageTaille') IS NOT NULL
                            BEGIN
                                UPDATE [Stock] SET manageTaille = 0 WHERE manageTaille IS NULL 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' The size scheme is rebuilt in this order: drop FK_LOT_TAILLE, drop the unique index,
            ' drop LOT.TAILLE, then replace TAILLE. The key must go first, because SQL Server
            ' refuses to drop a table that another table's foreign key references, and the column
            ' cannot be dropped while an index or constraint uses it.
            cmd.CommandText = " If OBJECT_ID('FK_LOT_TAILLE') IS not  NULL BEGIN  exec('       

                                                ALTER TABLE [LOT] drop constraint FK_LOT_TAILLE ;
                                          ') End "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' IndexProperty returns the index ID when LOT has an index with this name and NULL
            ' otherwise, which makes the drop conditional.
            cmd.CommandText = " If IndexProperty(Object_Id('LOT'), 'TAILLE_COULEUR_LOT_DUPLIQUEE', 'IndexID') Is Not Null BEGIN  exec('       
                                                                                        
                                                drop index LOT.TAILLE_COULEUR_LOT_DUPLIQUEE ;
                                          ') End "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' With the key and index gone, LOT.TAILLE can now be dropped. Any size text stored on
            ' lots is discarded with the column.
            cmd.CommandText = " -- DROP COLUMN  TAILLE 
                            IF COL_LENGTH('LOT','TAILLE') IS NOT NULL
                            BEGIN
                                --DROP INDEX TAILLE_COULEUR_LOT_DUPLIQUEE on [dbo].[LOT]
;
                                ALTER TABLE [LOT] DROP COLUMN TAILLE 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()

            ' seq_TailleId must exist before the rebuilt TAILLE below, whose ID default draws from
            ' it.
            cmd.CommandText = " If OBJECT_ID('seq_TailleId') IS  NULL BEGIN  exec('        
                                    CREATE SEQUENCE [dbo].[seq_TailleId] 
                                     AS [int]
                                     START WITH 1
                                     INCREMENT BY 1
                                     MINVALUE -2147483648
                                     MAXVALUE 2147483647
                                     CACHE 
                                ') End "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' Runs only while TAILLE has no ID column, so only once, replacing the old text-keyed
            ' table. DROP TABLE discards every size already entered; the new table keeps the size
            ' text unique and makes ID the key. TAILLE must exist for this step: if it does not,
            ' COL_LENGTH also returns NULL, the DROP raises, and the pass ends.
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('TAILLE','ID') IS NULL
                            BEGIN
                               
                                DROP TABLE [dbo].[TAILLE]

                                CREATE TABLE [dbo].[TAILLE](
	                                [TAILLE] [nvarchar](254) NOT NULL UNIQUE,
	                                [ID] [int]  NOT NULL PRIMARY KEY DEFAULT (NEXT VALUE FOR [dbo].[seq_TailleId]) )
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " If OBJECT_ID('seq_StockTailleId') IS  NULL BEGIN  exec('        
                                    CREATE SEQUENCE [dbo].[seq_StockTailleId] 
                                     AS [int]
                                     START WITH 1
                                     INCREMENT BY 1
                                     MINVALUE -2147483648
                                     MAXVALUE 2147483647
                                     CACHE 
                                ') End "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' STOCK_TAILLE holds one quantity per product and size and references TAILLE(ID) and
            ' STOCK(ID). It therefore needs both the rebuilt TAILLE and seq_StockTailleId from the
            ' steps above. The LIGNE_EFFET trigger adds line quantities to, and subtracts them
            ' from, QTE by this table's ID.
            cmd.CommandText = " -- check the column if not exists
                            If OBJECT_ID('STOCK_TAILLE') IS  NULL BEGIN  exec('        
                                
                            CREATE TABLE STOCK_TAILLE(
	                            [ID] [int]  NOT NULL PRIMARY KEY DEFAULT (NEXT VALUE FOR [dbo].[seq_StockTailleId]),
	                            [PRODID] [int] NOT NULL,
	                            [TAILLEID] [int] NOT NULL,
	                            [QTE] [float] NOT NULL DEFAULT 0
	                            ) 


                            ALTER TABLE [dbo].[STOCK_TAILLE]  WITH CHECK ADD  CONSTRAINT [FK_STOCK_TAILLE] FOREIGN KEY([TAILLEID])
                            REFERENCES [dbo].[TAILLE] ([ID])
                            ON UPDATE CASCADE


                            ALTER TABLE [dbo].[STOCK_TAILLE]  WITH CHECK ADD  CONSTRAINT [FK_STOCK_TAILLE_STOCK] FOREIGN KEY([PRODID])
                            REFERENCES [dbo].[STOCK] ([ID])
                            ') End "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' The unique index allows one row per (PRODID, TAILLEID): a second row for product 12
            ' in size 3 is refused, so each product-size pair keeps a single running quantity.
            cmd.CommandText = " -- check the column if not exists
                            If IndexProperty(Object_Id('STOCK_TAILLE'), 'UniqueStockTaille', 'IndexID') Is Null
                             BEGIN  exec('        
                              CREATE UNIQUE NONCLUSTERED INDEX [UniqueStockTaille] ON [dbo].[STOCK_TAILLE]
                                    (
	                                    [PRODID] ASC,
	                                    [TAILLEID] ASC
                                    )
                            ') End "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' PRODUCTIONPROD_ID and PRODUCTIONLOT_ID are added as plain nullable ints with no
            ' foreign key.
            cmd.CommandText = " -- DROP COLUMN  TAILLE 
                            IF COL_LENGTH('EFFET','PRODUCTIONPROD_ID') IS  NULL
                            BEGIN
                                ALTER TABLE [EFFET] ADD PRODUCTIONPROD_ID INT 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- DROP COLUMN  TAILLE 
                            IF COL_LENGTH('EFFET','PRODUCTIONLOT_ID') IS  NULL
                            BEGIN
                                ALTER TABLE [EFFET] ADD PRODUCTIONLOT_ID INT 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- ADD COLUMN  TAILLE 
                            IF COL_LENGTH('LIGNE_EFFET','created_date') IS  NULL
                            BEGIN
                                ALTER TABLE [LIGNE_EFFET] ADD created_date Datetime DEFAULT GETDATE() 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' Stored as VARCHAR(5), so this column holds STOCK_TAILLE IDs up to 99999. The trigger
            ' compares it with the integer ID, and SQL Server converts the text to int for that
            ' comparison.
            cmd.CommandText = " -- ADD COLUMN  stockTailleID 
                            IF COL_LENGTH('LIGNE_EFFET','stockTailleID') IS  NULL
                            BEGIN
                                ALTER TABLE [LIGNE_EFFET] ADD stockTailleID VARCHAR(5) 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' The inner joins leave out any STOCK_TAILLE row whose size or product is missing, so
            ' the view lists only fully linked rows.
            cmd.CommandText = " -- ADD view  View_Stock_Taille 
                             If OBJECT_ID('View_Stock_Taille') IS NULL BEGIN  exec(' 
                                
                             CREATE VIEW [dbo].[View_Stock_Taille]
                                AS
                                SELECT        dbo.STOCK_TAILLE.ID, dbo.STOCK_TAILLE.PRODID,dbo.STOCK.LIBELLE, 
                                              dbo.STOCK_TAILLE.TAILLEID, dbo.TAILLE.TAILLE, dbo.STOCK_TAILLE.QTE
                                FROM            dbo.STOCK_TAILLE INNER JOIN
                         dbo.TAILLE ON dbo.STOCK_TAILLE.TAILLEID = dbo.TAILLE.ID
						INNER JOIN dbo.STOCK ON dbo.STOCK_TAILLE.PRODID = dbo.STOCK.ID 
                                   ') END"
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' Removing FK_STOCK_LOT and then allowing NULL in LOT.PRODID lets lots exist with no
            ' product, or with a PRODID that matches no STOCK row.
            cmd.CommandText = " If OBJECT_ID('FK_STOCK_LOT') IS  NOT NULL BEGIN  exec('  ALTER TABLE LOT  DROP CONSTRAINT FK_STOCK_LOT; ') End "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " IF COL_LENGTH('LOT','PRODID') IS  NOT NULL
                            BEGIN
                                ALTER TABLE [LOT] ALTER COLUMN PRODID INT NULL 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' The production rights follow the same NOT NULL DEFAULT (0) rule as the permission
            ' flags above.
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('USERS','PproductionConsulte') IS NULL
                            BEGIN
                                ALTER TABLE  USERS  ADD  PproductionConsulte bit NOT NULL DEFAULT (0);
                                
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('USERS','PproductionAdd') IS NULL
                            BEGIN
                                ALTER TABLE  USERS  ADD  PproductionAdd bit NOT NULL DEFAULT (0);
                                
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('USERS','PproductionEdit') IS NULL
                            BEGIN
                                ALTER TABLE  USERS  ADD  PproductionEdit bit NOT NULL DEFAULT (0);
                                
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('USERS','PproductionDelete') IS NULL
                            BEGIN
                                ALTER TABLE  USERS  ADD  PproductionDelete bit NOT NULL DEFAULT (0);
                                
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('USERS','PproductionProduire') IS NULL
                            BEGIN
                                ALTER TABLE  USERS  ADD  PproductionProduire bit NOT NULL DEFAULT (0);
                                
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' TAUX_REMISE is a second rate column beside the TAUXREMISE created with the table.
            ' The view below reads TAUX_REMISE, so this addition must come before it.
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('PROMOTION','TAUX_REMISE') IS NULL
                            BEGIN
                                ALTER TABLE  PROMOTION  ADD  TAUX_REMISE FLOAT NOT NULL DEFAULT (0);
                                
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' Joins each promotion line to its header and its article. CREATE VIEW must be the
            ' only statement in its batch, so it runs through exec inside the IF.
            cmd.CommandText = " -- ADD view  View_promotion_lignes 
                             If OBJECT_ID('View_promotion_lignes') IS NULL BEGIN  exec(' 
                                
                             CREATE VIEW [dbo].[View_promotion_lignes]
                                AS
                                SELECT        dbo.PROMOTION.ID, dbo.PROMOTION.TITRE, dbo.PROMOTION.ETAT, dbo.PROMOTION.DATEDEBUT, dbo.PROMOTION.DATEFIN, dbo.PROMOTION.TAUX_REMISE, dbo.PROMOTION.CreateDate, 
                         dbo.PROMOTION_LIGNE.STOCKID, dbo.STOCK.BARCODE, dbo.STOCK.libelle, dbo.PROMOTION_LIGNE.TAUXREMISE, dbo.PROMOTION_LIGNE.PRIXINITIAL, dbo.PROMOTION_LIGNE.PRIXPROMOTION
FROM            dbo.PROMOTION_LIGNE INNER JOIN
                         dbo.PROMOTION ON dbo.PROMOTION_LIGNE.PROMOTIONID = dbo.PROMOTION.ID INNER JOIN
                         dbo.STOCK ON dbo.PROMOTION_LIGNE.STOCKID = dbo.STOCK.ID
                                   ') END"
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' Replaces the body of trg_LIGNE_EFFET_STOCK_D on every pass. ALTER TRIGGER needs the
            ' trigger to exist already; otherwise it fails and ends the pass. The body walks the
            ' deleted rows and then the inserted rows with cursors, undoing each old line and
            ' applying each new one, so an UPDATE is handled as a removal plus an insertion. For
            ' example, a line of 5 under an OPERSTOCKSENS of 1, edited to 3, takes 5 off Qt_Stock
            ' and then adds 3, a net change of -2. LOT, STOCK_TAILLE, reserved, invoiced and
            ' delivered quantities are undone and reapplied the same way.
            cmd.CommandText = " 
		                                ALTER TRIGGER [dbo].[trg_LIGNE_EFFET_STOCK_D]
		                                ON [dbo].[LIGNE_EFFET] 
		                                AFTER DELETE,INSERT,UPDATE
		                                AS
		                                BEGIN TRY
		                                BEGIN TRANSACTION
		                                SET NOCOUNT ON;
		                                DECLARE @OPERSENS  INT,@OPERTYPE VARCHAR(24),@EFFET_TYPE VARCHAR(24),@EFFET_ASSOCIE VARCHAR(24),@PRIX_ACHAT FLOAT
		                                DECLARE @LIGNE_ID_ARTICLE INT, @LIGNE_QUANTITE FLOAT, @EFFETID INT, @LIGNE_PRIX FLOAT,@LIGNE_PRIX_RIS FLOAT,@PRIX_VENTE FLOAT,
				                                @LOTID INT,@ID INT,@PMP FLOAT,@MARGE FLOAT,@DATE_EFFET DATETIME,@LIGNE_NBR_UNITE FLOAT,@stockTailleID VARCHAR(5)



		                                  -- METRE A JOUR LES LIGNES SUPRIMEE
			                                DECLARE curseur_ligne CURSOR FOR
			                                SELECT ID,id_article, Quantite,NBR_UNITE,EFFETID,prix_u,ris,LOTID,MARGE,stockTailleID FROM deleted
			                                OPEN curseur_ligne
    
			                                FETCH curseur_ligne INTO @ID,@LIGNE_ID_ARTICLE , @LIGNE_QUANTITE ,@LIGNE_NBR_UNITE, @EFFETID,@LIGNE_PRIX,@LIGNE_PRIX_RIS,@LOTID,@MARGE,@stockTailleID
				                                WHILE @@FETCH_STATUS = 0
					                                BEGIN
						                                SELECT @OPERSENS = [OPERSTOCKSENS] FROM [dbo].[EFFET_TYPE] 
							                                WHERE [libelle]= (SELECT type_effet FROM EFFET WHERE ID=@EFFETID )

						                                SELECT @EFFET_TYPE = type_effet FROM EFFET WHERE ID=@EFFETID

						                                SELECT @EFFET_ASSOCIE = associe FROM EFFET WHERE ID=@EFFETID
						
						                                SELECT @OPERTYPE = [Type_operation] FROM [dbo].[EFFET_TYPE] 
							                                WHERE [libelle]= @EFFET_TYPE

						                                IF @OPERTYPE = 'achat' and @OPERSENS <> 0
						                                   BEGIN
								                                 IF ((SELECT  [Qt_Stock] FROM Stock WHERE ID = @LIGNE_ID_ARTICLE AND [Type]='Article')-(@LIGNE_QUANTITE * @OPERSENS) >0)
									                                BEGIN
										                                SET @PRIX_ACHAT = @LIGNE_PRIX*((100-@LIGNE_PRIX_RIS)/100)
										                                UPDATE Stock SET [prix_achat_moyen]=
										                                (([prix_achat_moyen]*Qt_Stock)-(@PRIX_ACHAT*@LIGNE_QUANTITE* @OPERSENS))/(Qt_Stock-(@LIGNE_QUANTITE * @OPERSENS))
												                                  WHERE [ID] = @LIGNE_ID_ARTICLE AND [Type]='Article'
									                                END
							                                END

						                                ---- CALCULER LA MARGE
						                                IF @OPERTYPE = 'VENTE'
						                                   BEGIN
							                                 UPDATE EFFET SET [MARGE]= MARGE - @MARGE WHERE [ID] = @EFFETID	 
						                                   END	

		
                                                          
						                                  UPDATE STOCK SET Qt_Stock = Qt_Stock - (@OPERSENS * @LIGNE_QUANTITE) 
						                                  WHERE ID= @LIGNE_ID_ARTICLE AND Type='Article'

						                                  UPDATE LOT SET QTE = QTE - (@OPERSENS * @LIGNE_QUANTITE) ,NBR_UNITE = NBR_UNITE - (@OPERSENS * @LIGNE_NBR_UNITE) 
						                                  WHERE ID= @LOTID

                                                          UPDATE STOCK_TAILLE SET QTE = QTE - (@OPERSENS * @LIGNE_QUANTITE) WHERE ID= @stockTailleID

						                                  -- CHANGER LA QUANTITE RESERVE
						                                  IF @EFFET_TYPE='Commande client'
							                                BEGIN
								                                UPDATE STOCK SET Qt_reserve = Qt_reserve - @LIGNE_QUANTITE 
								                                WHERE ID= @LIGNE_ID_ARTICLE AND Type='Article'

							                                END

						                                -- CHANGER LA QUANTITE FACTUREE
						                                  IF @EFFET_TYPE='Facture de vente'
							                                BEGIN
								                                UPDATE LIGNE_EFFET SET QT_INVOICED = QT_INVOICED - @LIGNE_QUANTITE 
								                                WHERE [EFFETID]= @EFFET_ASSOCIE AND  [id_article]= @LIGNE_ID_ARTICLE
							                                END

						                                -- CHANGER LA QUANTITE LIVREE
						                                  IF @EFFET_TYPE='Bon de livraison'
							                                BEGIN
								                                UPDATE LIGNE_EFFET SET QT_DELIVERED = QT_DELIVERED - @LIGNE_QUANTITE 
								                                WHERE [EFFETID]= @EFFET_ASSOCIE AND  [id_article]= @LIGNE_ID_ARTICLE
							                                END

                                                        if @LIGNE_ID_ARTICLE is not NULL 
						                                        DELETE FROM STOCK_MOVE WHERE LIGNE_EFFET_ID=@ID

						                                FETCH curseur_ligne INTO @ID, @LIGNE_ID_ARTICLE , @LIGNE_QUANTITE ,@LIGNE_NBR_UNITE, @EFFETID ,@LIGNE_PRIX,@LIGNE_PRIX_RIS,@LOTID,@MARGE,@stockTailleID
					                                END
			                                CLOSE curseur_ligne
			                                DEALLOCATE curseur_ligne


			                                ----------------- METTRE A JOUR  DES LIGNES AJOUTEE ----------------------------------------

			                                DECLARE curseur_ligne CURSOR FOR
				                                SELECT ID,id_article, Quantite,NBR_UNITE,EFFETID,prix_u,ris,LOTID,ID,PMP,stockTailleID FROM inserted
			                                OPEN curseur_ligne
    
			                                FETCH curseur_ligne INTO @ID,@LIGNE_ID_ARTICLE , @LIGNE_QUANTITE ,@LIGNE_NBR_UNITE, @EFFETID , 
                                                                     @LIGNE_PRIX ,@LIGNE_PRIX_RIS,@LOTID,@ID,@PMP,@stockTailleID
				                                WHILE @@FETCH_STATUS = 0
					                                BEGIN
						                                SELECT @OPERSENS = [OPERSTOCKSENS] FROM [dbo].[EFFET_TYPE] 
							                                WHERE [libelle]= (SELECT type_effet FROM EFFET WHERE ID=@EFFETID )
				
						                                SELECT @EFFET_TYPE = type_effet FROM EFFET WHERE ID=@EFFETID
						
						                                SELECT @EFFET_ASSOCIE = associe FROM EFFET WHERE ID=@EFFETID
						
						                                SELECT @OPERTYPE = [Type_operation] FROM [dbo].[EFFET_TYPE] 
							                                WHERE [libelle]= @EFFET_TYPE
						
						                                IF @OPERTYPE = 'achat' and @OPERSENS <> 0
						                                   BEGIN
							 
							                                 SET @PRIX_ACHAT = @LIGNE_PRIX*((100-@LIGNE_PRIX_RIS)/100)
				   			 
							                                 UPDATE Stock SET [prix_achat]= @PRIX_ACHAT WHERE [ID] = @LIGNE_ID_ARTICLE AND [Type]='Article'
							                                 IF (SELECT Qt_Stock FROM Stock  WHERE [ID] = @LIGNE_ID_ARTICLE )+(@LIGNE_QUANTITE * @OPERSENS) >0
								                                UPDATE Stock SET [prix_achat_moyen]=
									                                (([prix_achat_moyen]*Qt_Stock) +
									                                ( @PRIX_ACHAT *@LIGNE_QUANTITE * @OPERSENS))/ 
									                                (Qt_Stock +(@LIGNE_QUANTITE * @OPERSENS) ) 
										                                WHERE [ID] = @LIGNE_ID_ARTICLE AND [Type]='Article'
							                                END	

						                                ---- CALCULER LA MARGE
						                                IF @OPERTYPE = 'VENTE'
						                                   BEGIN
							                                 SET @PRIX_VENTE = @LIGNE_PRIX*((100-@LIGNE_PRIX_RIS)/100)
							                                 --- SI EST UN DESTOCKAGE DONC BENEFICE SINON BON DE RETOUR (EXEMPLE) ON SUPPRIME LE BENEFICE
							                                 SET @MARGE = (@PRIX_VENTE - @PMP) * @LIGNE_QUANTITE * (- @OPERSENS)

				   			                                 UPDATE LIGNE_EFFET SET [MARGE]= @MARGE WHERE [ID] = @ID 
							 
							                                 UPDATE EFFET SET [MARGE]= MARGE + @MARGE WHERE [ID] = @EFFETID	 	 
						                                   END	
				
						                                --- METTRE A JOUR LES QUANTITES DU STOCK
						                                UPDATE STOCK SET Qt_Stock = Qt_Stock + (@OPERSENS * @LIGNE_QUANTITE) 
							                                where ID= @LIGNE_ID_ARTICLE AND [Type]='Article'

						                                UPDATE LOT SET QTE = QTE + (@OPERSENS * @LIGNE_QUANTITE) ,NBR_UNITE = NBR_UNITE + (@OPERSENS * @LIGNE_NBR_UNITE) 
							                                where ID= @LOTID

                                                        UPDATE STOCK_TAILLE SET QTE = QTE + (@OPERSENS * @LIGNE_QUANTITE)  where ID= @stockTailleID

						                                -- CHANGER LA QUANTITE RESERVE
						                                  IF @EFFET_TYPE='Commande client'
							                                BEGIN
								                                UPDATE STOCK SET Qt_reserve = Qt_reserve + @LIGNE_QUANTITE 
								                                WHERE ID= @LIGNE_ID_ARTICLE AND Type='Article'
							                                END


						                                -- CHANGER LA QUANTITE LIVREE
						                                  IF @EFFET_TYPE='Facture de vente'
							                                BEGIN
								                                UPDATE LIGNE_EFFET SET QT_INVOICED = QT_INVOICED + @LIGNE_QUANTITE 
								                                WHERE [EFFETID]= @EFFET_ASSOCIE AND  [id_article]= @LIGNE_ID_ARTICLE
							                                END

						                                -- CHANGER LA QUANTITE LIVREE
						                                  IF @EFFET_TYPE='Bon de livraison'
							                                BEGIN
								                                UPDATE LIGNE_EFFET SET QT_DELIVERED = QT_DELIVERED + @LIGNE_QUANTITE 
								                                WHERE [EFFETID]= @EFFET_ASSOCIE AND  [id_article]= @LIGNE_ID_ARTICLE
							                                END
				
				                                         --- AJOUTER LIGNE STOCK_MOVE
						                                 IF  @OPERSENS <> 0 AND  @LIGNE_ID_ARTICLE is not NULL 
						                                   BEGIN
								                                SET @PRIX_ACHAT = @LIGNE_PRIX*((100-@LIGNE_PRIX_RIS)/100)
								                                SELECT @DATE_EFFET = [date_effet] from EFFET WHERE ID=@EFFETID
										
								                                 INSERT INTO [dbo].[STOCK_MOVE] ([date],[warehouse_id],[location_id],[LOTID],[PRODID],[LIGNE_EFFET_ID],[Quantite],[NBR_UNITE],[CRUMP],[MONTANT])
								                                 VALUES
									                                   (@DATE_EFFET
									                                   ,NULL
									                                   ,NULL
									                                   ,@LOTID
									                                   ,@LIGNE_ID_ARTICLE
									                                   ,@ID
									                                   ,(@LIGNE_QUANTITE * @OPERSENS)
									                                   ,(@LIGNE_NBR_UNITE * @OPERSENS) 
									                                   ,@PRIX_ACHAT
									                                   ,@PRIX_ACHAT * (@LIGNE_QUANTITE * @OPERSENS) )
							                                END

						                                FETCH curseur_ligne INTO  @ID,@LIGNE_ID_ARTICLE , @LIGNE_QUANTITE ,
                                                                                  @LIGNE_NBR_UNITE, @EFFETID , @LIGNE_PRIX ,
                                                                                  @LIGNE_PRIX_RIS,@LOTID,@ID,@PMP,@stockTailleID
					                                END
			                                CLOSE curseur_ligne
			                                DEALLOCATE curseur_ligne


		                                COMMIT TRANSACTION

		                                END TRY

		                                BEGIN CATCH
			                                IF @@TRANCOUNT > 0
			                                ROLLBACK TRANSACTION;

			                                DECLARE @ErrorNumber INT = ERROR_NUMBER();
			                                DECLARE @ErrorLine INT = ERROR_LINE();
			                                DECLARE @ErrorMessage NVARCHAR(4000) = ERROR_MESSAGE();
			                                DECLARE @ErrorSeverity INT = ERROR_SEVERITY();
			                                DECLARE @ErrorState INT = ERROR_STATE();

   
			                                RAISERROR(@ErrorMessage, @ErrorSeverity, @ErrorState);
		                                  END CATCH

                                 "
            ' In the trigger, purchase lines also keep prix_achat_moyen as a weighted average,
            ' using the line price after its ris discount. For example, with an average of 10 over
            ' 20 units, buying 10 at 100 less 10% gives a price of 90, and the new average is
            ' (10*20 + 90*10) / (20 + 10) = 36.67. The average is recomputed only when the
            ' resulting stock stays above 0, and a deleted purchase line reverses the same
            ' formula.
            cmd.Connection = con
            ' In the trigger, sale lines store a margin of (net price - PMP) * quantity *
            ' (-OPERSENS) and add it to EFFET.MARGE. With a sense of -1, a net price of 50, a PMP
            ' of 30 and a quantity of 2, that is 40; a sense of +1 gives -40. Deleting a line
            ' takes its stored MARGE back off the document. Each inserted line with a non-zero
            ' sense also writes a STOCK_MOVE row whose quantity and amount carry the sign, and
            ' deleted lines remove theirs. The CATCH rolls back and re-raises the error, so the
            ' whole statement on LIGNE_EFFET fails.
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('EFFET','origin_id') IS NULL
                            BEGIN
                                ALTER TABLE  EFFET  ADD  origin_id varchar(10);
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' Adding an IDENTITY column numbers the existing PARAMETRES rows from 25 upward, one
            ' per row, and new rows continue the series.
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('PARAMETRES','CDPAR') IS NULL
                            BEGIN
                                ALTER TABLE  PARAMETRES  ADD  [CDPAR] [int] IDENTITY(25,1) NOT NULL;
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' The parameter rows seeded here use fixed negative codes, below the identity range
            ' that starts at 25. IDENTITY_INSERT is switched on only when CDPAR is an identity
            ' column, so the explicit code is accepted whether or not CDPAR was created that way.
            ' The quoted '-1000' is converted to int.
            cmd.CommandText = " -- check the DP CLIENT if not exists
                            DECLARE @Count INT
                            SELECT @Count = count(*) FROM PARAMETRES where DESIGPAR='Qte precision'
                            IF  @Count = 0
                            BEGIN
                                    IF COLUMNPROPERTY(OBJECT_ID('PARAMETRES'),'CDPAR','IsIdentity') = 1 SET IDENTITY_INSERT [dbo].[PARAMETRES] ON;
                                    INSERT INTO [dbo].[PARAMETRES]
                                       ([CDPAR],[DESIGPAR],[VALPAR],[INTITPAR],[VALPAR_BIT],[VALPAR_STRING])
                                 VALUES
                                       ('-1000','Qte precision',2,'',0,'');
                                    IF COLUMNPROPERTY(OBJECT_ID('PARAMETRES'),'CDPAR','IsIdentity') = 1 SET IDENTITY_INSERT [dbo].[PARAMETRES] OFF;
  
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()


            ' Same seeding pattern, keyed on DESIGPAR so the parameter is inserted at most once,
            ' here with code -1011.
            cmd.CommandText = " -- check the DP CLIENT if not exists
                            DECLARE @Count INT
                            SELECT @Count = count(*) FROM PARAMETRES where DESIGPAR='GLOBAL_PAYEMENT'
                            IF  @Count = 0
                            BEGIN
                                    IF COLUMNPROPERTY(OBJECT_ID('PARAMETRES'),'CDPAR','IsIdentity') = 1 SET IDENTITY_INSERT [dbo].[PARAMETRES] ON;
                                    INSERT INTO [dbo].[PARAMETRES]
                                       ([CDPAR],[DESIGPAR],[VALPAR],[INTITPAR],[VALPAR_BIT],[VALPAR_STRING])
                                 VALUES
                                       ('-1011','GLOBAL_PAYEMENT',2,'2',0,'');
                                    IF COLUMNPROPERTY(OBJECT_ID('PARAMETRES'),'CDPAR','IsIdentity') = 1 SET IDENTITY_INSERT [dbo].[PARAMETRES] OFF;
  
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()

            cmd.CommandText = " -- check the DP CLIENT if not exists
                            DECLARE @Count INT
                            SELECT @Count = count(*) FROM PARAMETRES where DESIGPAR='numero_bon_modifiable'
                            IF  @Count = 0
                            BEGIN
                                    IF COLUMNPROPERTY(OBJECT_ID('PARAMETRES'),'CDPAR','IsIdentity') = 1 SET IDENTITY_INSERT [dbo].[PARAMETRES] ON;
                                    INSERT INTO [dbo].[PARAMETRES]
                                       ([CDPAR],[DESIGPAR],[VALPAR],[INTITPAR],[VALPAR_BIT],[VALPAR_STRING])
                                 VALUES
                                       ('-1001','numero_bon_modifiable',2,'',0,'');
                                    IF COLUMNPROPERTY(OBJECT_ID('PARAMETRES'),'CDPAR','IsIdentity') = 1 SET IDENTITY_INSERT [dbo].[PARAMETRES] OFF;
  
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('EFFET','RECU') IS NULL
                            BEGIN
                                ALTER TABLE [EFFET] ADD [RECU] FLOAT default(0)
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('EFFET','RENDU') IS NULL
                            BEGIN
                                ALTER TABLE [EFFET] ADD [RENDU] FLOAT default(0)
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " If OBJECT_ID('seq_pos_session') IS  NULL BEGIN  exec('        
                                    CREATE SEQUENCE [dbo].[seq_pos_session] 
                                     AS [int]
                                     START WITH 1
                                     INCREMENT BY 1
                                     MINVALUE -2147483648
                                     MAXVALUE 2147483647
                                     CACHE 
                                ') End "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' Each POS session must point at an account through FK_compte_POS_SESSION, which
            ' references Compte(ID) and so depends on PK_CompteId, created above. date_end is NOT
            ' NULL with no default, so every insert has to supply it.
            cmd.CommandText = " If OBJECT_ID('dbo.POS_SESSION') IS  NULL BEGIN  exec('        
                                  
                                    
                                    CREATE TABLE POS_SESSION(
                                    [ID] [int] NOT NULL PRIMARY KEY DEFAULT (NEXT VALUE FOR [dbo].[seq_pos_session]),
	                                [date_start] Datetime NOT NULL,
                                    [date_end] Datetime NOT NULL,
	                                [state] VARCHAR(24) NULL ,
                                    [user] VARCHAR(24) NULL,
	                                [compte_id] [int] NOT NULL,
	                                [stat_amount] [float] NOT NULL DEFAULT(0),
                                    [end_amount] [float] NOT NULL DEFAULT(0),
                                    [compte_amount] [float] NOT NULL DEFAULT(0)
	                                )

                               

                                ALTER TABLE [dbo].[POS_SESSION]  WITH CHECK ADD  CONSTRAINT [FK_compte_POS_SESSION] FOREIGN KEY([compte_id])
                                REFERENCES [dbo].[compte] ([ID])

                                ') End "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('STOCK','prix_carton') IS NULL
                            BEGIN
                                ALTER TABLE [STOCK] ADD [prix_carton] FLOAT default(0)
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' The foreign key to POS_SESSION needs the table created just above. Existing
            ' documents keep NULL here, which the key accepts.
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('EFFET','pos_session_id') IS NULL
                            BEGIN
                                ALTER TABLE [EFFET] ADD [pos_session_id] int

                                 ALTER TABLE [dbo].[EFFET]  WITH CHECK ADD  CONSTRAINT [FK_EFFET_POS_SESSION] FOREIGN KEY([pos_session_id])
                                REFERENCES [dbo].[POS_SESSION] ([ID])
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('POS_SESSION','pos_mac_addresse') IS NULL
                            BEGIN
                                ALTER TABLE [POS_SESSION] ADD [pos_mac_addresse] VARCHAR(50)
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' The supplier details come in pairs: plain VARCHAR columns and _ar NVARCHAR columns.
            ' Only the NVARCHAR columns can hold characters outside the database code page.
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('LOT','fournisseur') IS NULL
                            BEGIN
                                ALTER TABLE [LOT] ADD [fournisseur] VARCHAR(50)
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('LOT','adresse_fournisseur') IS NULL
                            BEGIN
                                ALTER TABLE [LOT] ADD [adresse_fournisseur] VARCHAR(50)
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('LOT','pays_fournisseur') IS NULL
                            BEGIN
                                ALTER TABLE [LOT] ADD [pays_fournisseur] VARCHAR(50)
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()

            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('LOT','fournisseur_ar') IS NULL
                            BEGIN
                                ALTER TABLE [LOT] ADD [fournisseur_ar] NVARCHAR(50)
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('LOT','adresse_fournisseur_ar') IS NULL
                            BEGIN
                                ALTER TABLE [LOT] ADD [adresse_fournisseur_ar] NVARCHAR(50)
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('LOT','pays_fournisseur_ar') IS NULL
                            BEGIN
                                ALTER TABLE [LOT] ADD [pays_fournisseur_ar] NVARCHAR(50)
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' The EFFET text columns are widened to 250 or 255 here while still narrower, then
            ' to 500 from 1087, and the last ALTER wins. The ALTERs to 500 run on every pass, not
            ' only when a change is needed.
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('EFFET','Matricule') IS NOT NULL AND COL_LENGTH('EFFET','Matricule') < 500
                            BEGIN
                                ALTER TABLE [EFFET] ALTER COLUMN [Matricule] NVARCHAR(250)
                            END "
            ' COL_LENGTH reports bytes, and NVARCHAR uses two bytes per character, so
            ' NVARCHAR(250) measures 500 and NVARCHAR(255) measures 510. A Matricule of
            ' NVARCHAR(100), at 200 bytes, is therefore widened here, while a column already at
            ' those sizes or longer is left alone.
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('EFFET','Serie') IS NOT NULL AND COL_LENGTH('EFFET','Serie') < 510
                            BEGIN
                                ALTER TABLE [EFFET] ALTER COLUMN [Serie] NVARCHAR(255)
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('EFFET','Marque') IS NOT NULL AND COL_LENGTH('EFFET','Marque') < 510
                            BEGIN
                                ALTER TABLE [EFFET] ALTER COLUMN [Marque] NVARCHAR(255)
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('EFFET','Type') IS NOT NULL AND COL_LENGTH('EFFET','Type') < 510
                            BEGIN
                                ALTER TABLE [EFFET] ALTER COLUMN [Type] NVARCHAR(255)
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('LIGNE_EFFET','prix_u_remise') IS NULL
                            BEGIN
                                ALTER TABLE [LIGNE_EFFET] ADD [prix_u_remise] FLOAT default(0) ;
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' Sets the server-wide default language option to the value 2. This option governs
            ' logins created afterwards, not the current session or existing logins. sp_configure
            ' needs server-level permission; if the login lacks it, the error ends the pass and
            ' every later step is skipped.
            cmd.CommandText = "  exec('        
                                     sp_configure [default language], 2 ;
                                ')  "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' sp_configure only records the new value and RECONFIGURE makes it take effect, so the
            ' two must run in this order.
            cmd.CommandText = "  exec('        
                                    RECONFIGURE ;
                                ')  "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' These LOT widenings have no size test. They run on every pass while the column
            ' exists, reapplying VARCHAR(500) or NVARCHAR(500) to the supplier columns added
            ' above.
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('LOT','fournisseur') IS NOT NULL
                            BEGIN
                                ALTER TABLE [LOT] ALTER COLUMN  [fournisseur] VARCHAR(500)  ;
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('LOT','adresse_fournisseur') IS NOT NULL
                            BEGIN
                                ALTER TABLE [LOT] ALTER COLUMN  [adresse_fournisseur] VARCHAR(500)  ;
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('LOT','pays_fournisseur') IS NOT NULL
                            BEGIN
                                ALTER TABLE [LOT] ALTER COLUMN  [pays_fournisseur] VARCHAR(500)  ;
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('LOT','fournisseur_ar') IS NOT NULL
                            BEGIN
                                ALTER TABLE [LOT] ALTER COLUMN  [fournisseur_ar] NVARCHAR(500)  ;
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('LOT','adresse_fournisseur_ar') IS NOT NULL
                            BEGIN
                                ALTER TABLE [LOT] ALTER COLUMN  [adresse_fournisseur_ar] NVARCHAR(500)  ;
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('LOT','pays_fournisseur_ar') IS NOT NULL
                            BEGIN
                                ALTER TABLE [LOT] ALTER COLUMN  [pays_fournisseur_ar] NVARCHAR(500)  ;
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' NCHAR is fixed-length, so values in numero_sceau and numero_conteneur are padded
            ' with spaces to 500 characters, and the trailing spaces come back when the values are
            ' read.
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('EFFET','numero_sceau') IS NOT NULL
                            BEGIN
                                ALTER TABLE [EFFET] ALTER COLUMN  [numero_sceau] NCHAR(500)  ;
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('EFFET','numero_conteneur') IS NOT NULL
                            BEGIN
                                ALTER TABLE [EFFET] ALTER COLUMN  [numero_conteneur] NCHAR(500)  ;
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' NVARCHAR(500) measures 1000 bytes, above both thresholds tested earlier, so once
            ' these steps have run, the conditional widenings find nothing to do.
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('EFFET','Matricule') IS NOT NULL
                            BEGIN
                                ALTER TABLE [EFFET] ALTER COLUMN  [Matricule] NVARCHAR(500)  ;
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('EFFET','Marque') IS NOT NULL
                            BEGIN
                                ALTER TABLE [EFFET] ALTER COLUMN  [Marque] NVARCHAR(500)  ;
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('EFFET','Type') IS NOT NULL
                            BEGIN
                                ALTER TABLE [EFFET] ALTER COLUMN  [Type] NVARCHAR(500)  ;
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- check the column if not exists
                            IF COL_LENGTH('EFFET','Serie') IS NOT NULL
                            BEGIN
                                ALTER TABLE [EFFET] ALTER COLUMN  [Serie] NVARCHAR(500)  ;
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' The created_date and updated_date columns added from here on default to GETDATE()
            ' for new rows only; existing rows keep NULL.
            cmd.CommandText = " -- ADD COLUMN  TAILLE 
                            IF COL_LENGTH('TIERS','created_date') IS  NULL
                            BEGIN
                                ALTER TABLE [TIERS] ADD created_date Datetime DEFAULT GETDATE() 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- ADD COLUMN  TAILLE 
                            IF COL_LENGTH('TIERS','updated_date') IS  NULL
                            BEGIN
                                ALTER TABLE [TIERS] ADD updated_date Datetime DEFAULT GETDATE() 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' odoo_id is a nullable int on TIERS, STOCK, EFFET_TYPE, Numerotation, DEPOT, LOT and
            ' EFFET, but NVARCHAR(100) on LIGNE_EFFET further down. Code reading it must allow
            ' NULL and, for lines, text.
            cmd.CommandText = " -- ADD COLUMN  odoo_id 
                            IF COL_LENGTH('TIERS','odoo_id') IS  NULL
                            BEGIN
                                ALTER TABLE [TIERS] ADD odoo_id int null  
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- ADD COLUMN  odoo_id 
                            IF COL_LENGTH('STOCK','odoo_id') IS  NULL
                            BEGIN
                                ALTER TABLE [STOCK] ADD odoo_id int null  
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- ADD COLUMN  created_date 
                            IF COL_LENGTH('STOCK','created_date') IS  NULL
                            BEGIN
                                ALTER TABLE [STOCK] ADD created_date Datetime DEFAULT GETDATE() 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- ADD COLUMN  updated_date 
                            IF COL_LENGTH('STOCK','updated_date') IS  NULL
                            BEGIN
                                ALTER TABLE [STOCK] ADD updated_date Datetime DEFAULT GETDATE() 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- ADD COLUMN  odoo_id 
                            IF COL_LENGTH('EFFET_TYPE','odoo_id') IS  NULL
                            BEGIN
                                ALTER TABLE [EFFET_TYPE] ADD odoo_id int
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- ADD COLUMN  odoo_id 
                            IF COL_LENGTH('Numerotation','odoo_id') IS  NULL
                            BEGIN
                                ALTER TABLE [Numerotation] ADD odoo_id int
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- ADD COLUMN  odoo_id 
                            IF COL_LENGTH('DEPOT','odoo_id') IS  NULL
                            BEGIN
                                ALTER TABLE [DEPOT] ADD odoo_id int null  
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- ADD COLUMN  created_date 
                            IF COL_LENGTH('DEPOT','created_date') IS  NULL
                            BEGIN
                                ALTER TABLE [DEPOT] ADD created_date Datetime DEFAULT GETDATE() 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- ADD COLUMN  updated_date 
                            IF COL_LENGTH('DEPOT','updated_date') IS  NULL
                            BEGIN
                                ALTER TABLE [DEPOT] ADD updated_date Datetime DEFAULT GETDATE() 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' DEPINTITULE goes from VARCHAR(50) to NVARCHAR(500), converting the stored text to
            ' Unicode. The step runs on every pass while the column exists, and an identical block
            ' further down repeats it.
            cmd.CommandText = " -- ADD COLUMN  DEPINTITULE 
                            IF COL_LENGTH('DEPOT','DEPINTITULE') IS  NOT NULL
                            BEGIN
                                ALTER TABLE [DEPOT] ALTER COLUMN DEPINTITULE NVARCHAR(500)
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- ADD COLUMN  odoo_id 
                            IF COL_LENGTH('LOT','odoo_id') IS  NULL
                            BEGIN
                                ALTER TABLE [LOT] ADD odoo_id int
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- ADD COLUMN  created_date 
                            IF COL_LENGTH('LOT','created_date') IS  NULL
                            BEGIN
                                ALTER TABLE [LOT] ADD created_date Datetime DEFAULT GETDATE() 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- ADD COLUMN  updated_date 
                            IF COL_LENGTH('LOT','updated_date') IS  NULL
                            BEGIN
                                ALTER TABLE [LOT] ADD updated_date Datetime DEFAULT GETDATE() 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- ADD COLUMN  DEPINTITULE 
                            IF COL_LENGTH('DEPOT','DEPINTITULE') IS  NOT NULL
                            BEGIN
                                ALTER TABLE [DEPOT] ALTER COLUMN DEPINTITULE NVARCHAR(500)
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- ADD COLUMN  odoo_id 
                            IF COL_LENGTH('EFFET','odoo_id') IS  NULL
                            BEGIN
                                ALTER TABLE [EFFET] ADD odoo_id int
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- ADD COLUMN  created_date 
                            IF COL_LENGTH('EFFET','created_date') IS  NULL
                            BEGIN
                                ALTER TABLE [EFFET] ADD created_date Datetime DEFAULT GETDATE() 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- ADD COLUMN  updated_date 
                            IF COL_LENGTH('EFFET','updated_date') IS  NULL
                            BEGIN
                                ALTER TABLE [EFFET] ADD updated_date Datetime DEFAULT GETDATE() 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- ADD COLUMN  odoo_id 
                            IF COL_LENGTH('LIGNE_EFFET','odoo_id') IS  NULL
                            BEGIN
                                ALTER TABLE [LIGNE_EFFET] ADD odoo_id NVARCHAR(100)
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' LIGNE_EFFET.created_date was already added further up, so this guard normally finds
            ' the column and does nothing.
            cmd.CommandText = " -- ADD COLUMN  created_date 
                            IF COL_LENGTH('LIGNE_EFFET','created_date') IS  NULL
                            BEGIN
                                ALTER TABLE [LIGNE_EFFET] ADD created_date Datetime DEFAULT GETDATE() 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- ADD COLUMN  updated_date 
                            IF COL_LENGTH('LIGNE_EFFET','updated_date') IS  NULL
                            BEGIN
                                ALTER TABLE [LIGNE_EFFET] ADD updated_date Datetime DEFAULT GETDATE() 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' Creates a full-text index on Stock.libelle once. With no catalog named, SQL Server
            ' uses the database's default full-text catalog and raises an error if there is none.
            ' KEY INDEX needs a unique, single-column, non-nullable index named PK_Stock. Any such
            ' error is shown in a message box, and the routine carries on.
            Try
                cmd.CommandText = " -- ADD COLUMN  odoo_id 
                             IF NOT EXISTS (SELECT * FROM sys.fulltext_indexes WHERE object_id = OBJECT_ID('Stock'))
BEGIN
    CREATE FULLTEXT INDEX ON Stock(libelle) KEY INDEX PK_Stock;
END;
 "

                cmd.Connection = con
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' TAILLEID is added as NVARCHAR(24), while TAILLE.ID is an int, so comparisons between
            ' the two involve a type conversion.
            cmd.CommandText = " -- ADD COLUMN  TAILLEID 
                            IF COL_LENGTH('INVENTAIRE','TAILLEID') IS  NULL
                            BEGIN
                                ALTER TABLE [INVENTAIRE] ADD TAILLEID NVARCHAR(24) NULL 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            cmd.CommandText = " -- ADD COLUMN  TAILLEID 
                            IF COL_LENGTH('INVENTAIRE','TAILLECODE') IS  NULL
                            BEGIN
                                ALTER TABLE [INVENTAIRE] ADD TAILLECODE NVARCHAR(50) NULL 
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()

            ' The view is dropped on every pass and recreated in the next batch, so its definition
            ' always matches the text below. Between the two batches the view does not exist.
            cmd.CommandText = " 
                                 IF EXISTS (SELECT * FROM INFORMATION_SCHEMA.VIEWS WHERE TABLE_NAME = 'INVENTAIRE_LIGNE')
                                         DROP VIEW INVENTAIRE_LIGNE;
                              "
            cmd.Connection = con
            cmd.ExecuteNonQuery()

            ' CREATE VIEW must stand alone in its batch, hence the exec inside the IF. The LEFT
            ' JOIN keeps inventory rows whose article is missing from STOCK, giving them a NULL
            ' ARTDESIGNATION. TAILLEID and TAILLECODE come from the two columns added just above,
            ' which must exist first.
            cmd.CommandText = " 
                                 -- Vérifier encore une fois si la vue n'existe pas, puis la créer
                                    IF NOT EXISTS (SELECT * FROM INFORMATION_SCHEMA.VIEWS WHERE TABLE_NAME = 'INVENTAIRE_LIGNE')
                                    BEGIN exec('
                                        CREATE VIEW dbo.[INVENTAIRE_LIGNE] AS
                                        SELECT 
                                            I.ID,
                                            I.ID_article as ARTID,
                                            S.libelle as ARTDESIGNATION,
                                            I.Qt_ancienne_s as QTETHEORIQUES,
                                            I.Qt_nouvelle_s as QTEPHYSIQUES,
                                            I.Qt_ancienne_f as QTETHEORIQUEF,
                                            I.Qt_nouvelle_f as QTEPHYSIQUEF,
                                            I.CUMP as CUMP,
                                            I.LOTID as LOTID,
                                            I.LOTCODE as LOTCODE,
                                            I.TAILLEID as TAILLEID,
                                            I.TAILLECODE as TAILLECODE,
                                            I.Observation as NOTE,
                                            I.ENTETE_ID as INVID
                                        FROM INVENTAIRE as I
                                        LEFT JOIN STOCK as S ON I.ID_article = S.ID;')
                                    END
                              "
            cmd.Connection = con
            cmd.ExecuteNonQuery()

            ' Widens net_lettres to VARCHAR(1000) on every pass while the column exists.
            cmd.CommandText = " 
                            IF COL_LENGTH('EFFET','net_lettres') IS NOT  NULL
                            BEGIN
                                ALTER TABLE EFFET ALTER COLUMN net_lettres VARCHAR(1000);

                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' Unlike the parameters seeded above, this insert leaves CDPAR out, so when CDPAR is
            ' an identity column the row takes the next identity value.
            cmd.CommandText = " -- check the Accepte CRedit TPV if not exists
                            DECLARE @Count INT
                            SELECT @Count = count(*) FROM PARAMETRES where DESIGPAR='Accepte CRedit TPV'
                            IF  @Count = 0
                            BEGIN
                                    INSERT INTO [dbo].[PARAMETRES]
                                       ([DESIGPAR],[VALPAR],[INTITPAR],[VALPAR_BIT],[VALPAR_STRING])
                                 VALUES
                                       ('Accepte CRedit TPV',2,'',0,'');
  
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()

            ' Runs on every pass, after the ALTER TRIGGER above. While the trigger is disabled,
            ' changes to LIGNE_EFFET no longer update stock quantities, average prices, margins or
            ' STOCK_MOVE through it. The trigger's definition stays in place and it can be enabled
            ' again.
            cmd.CommandText = " 
                            DISABLE TRIGGER trg_LIGNE_EFFET_STOCK_D ON LIGNE_EFFET;
                              "
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            ' Dropping UniqueIDART_INVENTAIRE removes whatever uniqueness it enforced on
            ' INVENTAIRE. There is no existence test, so once the index is gone, every later pass
            ' raises an error here; the message is shown and the routine continues.
            Try
                cmd.CommandText = " 
                                 DROP INDEX UniqueIDART_INVENTAIRE ON dbo.INVENTAIRE;
                              "
                cmd.Connection = con
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' Seeds the Divers_products parameter once, leaving CDPAR to the identity like the
            ' entry above.
            cmd.CommandText = " -- check the Divers_products if not exists
                            DECLARE @Count INT
                            SELECT @Count = count(*) FROM PARAMETRES where DESIGPAR='Divers_products'
                            IF  @Count = 0
                            BEGIN
                                    INSERT INTO [dbo].[PARAMETRES]
                                       ([DESIGPAR],[VALPAR],[INTITPAR],[VALPAR_BIT],[VALPAR_STRING])
                                 VALUES
                                       ('Divers_products',2,'',0,'');
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()

            ' Adds favourites 7 to 12 only when FAVORIS holds exactly 6 rows, taking it from 6 to
            ' 12 rows. With 5, 7 or 12 rows nothing is inserted, so a second pass does not
            ' duplicate them.
            cmd.CommandText = " -- check the Divers_products if not exists
                            DECLARE @Count INT
                            SELECT @Count = count(*) FROM FAVORIS 
                            IF  @Count = 6
                            BEGIN
                                    INSERT INTO [dbo].[FAVORIS]
                                       ([FAVID],[FAVCODE],[LIBELLE])
                                 VALUES
                                       ('7','FAV7',''),('8','FAV8',''),('9','FAV9',''),('10','FAV10',''),('11','FAV11',''),('12','FAV12','');
                            END "
            cmd.Connection = con
            cmd.ExecuteNonQuery()

            ' Reached only when no exception from the steps above got to the outer Catch. The
            ' dialog is modal, so the handler returns only after it closes.
            Dim fb As New ImportOldBDDForm
            fb.ShowDialog()
        Catch ex As Exception
            ' On failure, the message of the exception that stopped the pass is shown and the same
            ' dialog still opens, so the import dialog appears whether or not the upgrade
            ' finished.
            MsgBox(ex.Message)
            Dim fb As New ImportOldBDDForm
            fb.ShowDialog()
        End Try


    End Sub


End Class

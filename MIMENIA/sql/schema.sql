-- MIMENIA database: every table, view, sequence and trigger that MIMENIA/src uses, in the
-- state the "BDD MAJ" upgrade (Principale.MiseAJourBDD.vb) leaves, with the rows the program reads.
-- Batches are separated by GO; each statement ends with ';'. It loads through the SQL Server
-- stand-in (stubs/SqlServer) or straight into MariaDB (sql_mode=MSSQL, lower_case_table_names=1)
-- with the mariadb client, into the current database.
-- Types: FLOAT(53) is SQL Server's float (a double in MariaDB); LONGBLOB holds SQL Server's image
-- columns; numero_conteneur/numero_sceau are NVARCHAR(500) (MariaDB has no NCHAR(500)). Tables
-- whose ids the code never supplies take them from sequences (seq_*), as the code expects.
-- Not made: the foreign keys of
-- EFFET.SOURCE_DEPID/DEST_DEPID (the sale forms send '' for them, which is 0, no DEPOT).

-- ============================================================ sequences
CREATE SEQUENCE seq_StockId START WITH 1 INCREMENT BY 1;
CREATE SEQUENCE seq_EffetId START WITH 1 INCREMENT BY 1;
CREATE SEQUENCE seq_LigneEffetId START WITH 1 INCREMENT BY 1;
CREATE SEQUENCE seq_TiersId START WITH 1 INCREMENT BY 1;
CREATE SEQUENCE seq_ReglementId START WITH 1 INCREMENT BY 1;
CREATE SEQUENCE seq_LotId START WITH 1 INCREMENT BY 1;
CREATE SEQUENCE seq_InventaireId START WITH 1 INCREMENT BY 1;
CREATE SEQUENCE seq_InventaireEnteteId START WITH 1 INCREMENT BY 1;
CREATE SEQUENCE seq_RestoSalleId START WITH 1 INCREMENT BY 1;
CREATE SEQUENCE seq_RestoTableId START WITH 1 INCREMENT BY 1;
CREATE SEQUENCE Seq_BonTravail_Id START WITH 1 INCREMENT BY 1;
CREATE SEQUENCE seq_StockMoveId START WITH 1 INCREMENT BY 1;
CREATE SEQUENCE seq_PROMOTION START WITH 1 INCREMENT BY 1;
CREATE SEQUENCE seq_CodeBarreSupplimentaire START WITH 1 INCREMENT BY 1;
CREATE SEQUENCE seq_CompteId START WITH 1 INCREMENT BY 1;
CREATE SEQUENCE seq_DepotId START WITH 1 INCREMENT BY 1;
CREATE SEQUENCE seq_TailleId START WITH 1 INCREMENT BY 1;
CREATE SEQUENCE seq_StockTailleId START WITH 1 INCREMENT BY 1;
CREATE SEQUENCE seq_pos_session START WITH 1 INCREMENT BY 1;
CREATE SEQUENCE seq_UsersId START WITH 1 INCREMENT BY 1;
CREATE SEQUENCE seq_FamilleArticleId START WITH 1 INCREMENT BY 1;
CREATE SEQUENCE seq_DepenceId START WITH 1 INCREMENT BY 1;
CREATE SEQUENCE seq_TiersStockRemiseId START WITH 1 INCREMENT BY 1;
CREATE SEQUENCE seq_LigneProductionId START WITH 1 INCREMENT BY 1;
-- PARAMETRES.CDPAR: the upgrade inserts some rows with a CDPAR and some without (identity from 25).
CREATE SEQUENCE seq_ParametresId START WITH 27 INCREMENT BY 1;
GO

-- ============================================================ tables
CREATE TABLE STOCK (
    [ID] INT NOT NULL DEFAULT (NEXT VALUE FOR seq_StockId) PRIMARY KEY,
    [Reference] NVARCHAR(100) NULL,
    [famille] NVARCHAR(100) NULL,
    [Libelle] NVARCHAR(255) NULL,
    [Qt_Stock] FLOAT(53) NULL DEFAULT 0,
    [Qt_Stock_fac] FLOAT(53) NULL DEFAULT 0,
    [Qt_reserve] FLOAT(53) NULL DEFAULT 0,
    [Qt_Initiale] FLOAT(53) NULL DEFAULT 0,
    [unite] NVARCHAR(50) NULL,
    [carton] FLOAT(53) NULL DEFAULT 0,
    [piece_carton] FLOAT(53) NULL DEFAULT 0,
    [Qt_Palette] FLOAT(53) NULL DEFAULT 0,
    [prix_vente] FLOAT(53) NULL DEFAULT 0,
    [prix_revendeur] FLOAT(53) NULL DEFAULT 0,
    [prix_3] FLOAT(53) NULL DEFAULT 0,
    [prix_achat] FLOAT(53) NULL DEFAULT 0,
    [prix_achat_moyen] FLOAT(53) NULL DEFAULT 0,
    [pourcentage] FLOAT(53) NULL DEFAULT 0,
    [pourcentage_revendeur] FLOAT(53) NULL DEFAULT 0,
    [Min_stock] FLOAT(53) NULL DEFAULT 0,
    [TVA] FLOAT(53) NULL DEFAULT 0,
    [Description] NVARCHAR(1000) NULL,
    [Categorie] NVARCHAR(100) NULL,
    [Famille_mere] NVARCHAR(100) NULL,
    [Etat] NVARCHAR(50) NULL,
    [Emplacement] NVARCHAR(100) NULL,
    [Type] NVARCHAR(50) NULL DEFAULT 'Article',
    [Code_Barre] NVARCHAR(100) NULL,
    [BARCODE] NVARCHAR(100) NULL,
    [Poids] FLOAT(53) NULL DEFAULT 0,
    [Poids_net] FLOAT(53) NULL DEFAULT 0,
    [Prix_par_poids] BIT NULL DEFAULT 0,
    [PIsActif] BIT NULL DEFAULT 1,
    [IsParLot] BIT NULL DEFAULT 0,
    [PRIMAGE] LONGBLOB NULL,
    [QTE_POIDS] FLOAT(53) NULL DEFAULT 0,
    [NBR_UNITE] FLOAT(53) NULL DEFAULT 0,
    [DATEPEREMP] DATE NULL,
    [DATEALERT] DATE NULL,
    [manageTaille] BIT NULL DEFAULT 0,
    [prix_carton] FLOAT(53) NULL DEFAULT 0,
    [odoo_id] INT NULL,
    [created_date] DATETIME NULL DEFAULT CURRENT_TIMESTAMP,
    [updated_date] DATETIME NULL DEFAULT CURRENT_TIMESTAMP
);

CREATE TABLE TIERS (
    [ID] INT NOT NULL DEFAULT (NEXT VALUE FOR seq_TiersId) PRIMARY KEY,
    [TypeTiers] NVARCHAR(50) NULL,
    [codeAnalytique] NVARCHAR(50) NULL,
    [codeCompta] NVARCHAR(50) NULL,
    [nom] NVARCHAR(255) NULL,
    [adresse] NVARCHAR(500) NULL,
    [code_postal] NVARCHAR(20) NULL,
    [pays] NVARCHAR(100) NULL,
    [ville] NVARCHAR(100) NULL,
    [mobile] NVARCHAR(50) NULL,
    [telephone] NVARCHAR(50) NULL,
    [fax] NVARCHAR(50) NULL,
    [email] NVARCHAR(100) NULL,
    [site_web] NVARCHAR(100) NULL,
    [nom_contact] NVARCHAR(100) NULL,
    [observation] NVARCHAR(1000) NULL,
    [adresseLivraison] NVARCHAR(500) NULL,
    [Solde] FLOAT(53) NULL DEFAULT 0,
    [SoldeInitiale] FLOAT(53) NULL DEFAULT 0,
    [rc] NVARCHAR(50) NULL,
    [nif] NVARCHAR(50) NULL,
    [ai] NVARCHAR(50) NULL,
    [ComptBan] NVARCHAR(50) NULL,
    [RIB] NVARCHAR(50) NULL,
    [Nis] NVARCHAR(50) NULL,
    [remise_globale] FLOAT(53) NULL DEFAULT 0,
    [created_date] DATETIME NULL DEFAULT CURRENT_TIMESTAMP,
    [updated_date] DATETIME NULL DEFAULT CURRENT_TIMESTAMP,
    [odoo_id] INT NULL
);

-- Document kinds: OPERSTOCKSENS moves stock (+1 in, -1 out), OPERSOLDESENS moves the tiers'
-- balance (+1: the tiers owes more), Type_operation groups them (VENTE, ACHAT, STOCK, PRODUCTION).
CREATE TABLE EFFET_TYPE (
    [libelle] NVARCHAR(50) NOT NULL PRIMARY KEY,
    [OPERSTOCKSENS] INT NOT NULL DEFAULT 0,
    [OPERSOLDESENS] INT NOT NULL DEFAULT 0,
    [Type_operation] NVARCHAR(24) NULL,
    [observation] NVARCHAR(255) NULL,
    [odoo_id] INT NULL
);

CREATE TABLE Numerotation (
    [champs] NVARCHAR(50) NOT NULL PRIMARY KEY,
    [prefix] INT NOT NULL DEFAULT 1,
    [sufix] NVARCHAR(20) NULL,
    [type] NVARCHAR(20) NULL,
    [EtatImpression] NVARCHAR(100) NULL,
    [odoo_id] INT NULL
);

CREATE TABLE Compte (
    [ID] INT NOT NULL DEFAULT (NEXT VALUE FOR seq_CompteId),
    [Libelle] NVARCHAR(100) NOT NULL,
    [Solde] FLOAT(53) NULL DEFAULT 0,
    [date_creation] DATETIME NULL,
    [DATEOPEN] DATETIME NULL,
    [STATE] NVARCHAR(24) NULL DEFAULT 'closed',
    [IsCashdrawer] BIT NULL DEFAULT 0,
    CONSTRAINT PK_CompteId PRIMARY KEY (ID)
);

CREATE TABLE DEPOT (
    [ID] INT NOT NULL DEFAULT (NEXT VALUE FOR seq_DepotId) PRIMARY KEY,
    [DEPCODE] NVARCHAR(15) NOT NULL,
    [DEPINTITULE] NVARCHAR(500) NULL,
    [DEPISPRINCIPAL] BIT NOT NULL,
    [DEPISACTIF] BIT NOT NULL,
    [DEPISINVENTAIRE] BIT NULL,
    [DATECREATE] DATETIME NULL,
    [DATEUPDATE] DATETIME NULL,
    [USRMODIF] NVARCHAR(30) NULL,
    [DEPISBLOQUE] BIT NOT NULL,
    [DEPISSYSTEM] BIT NOT NULL DEFAULT 0,
    [odoo_id] INT NULL,
    [created_date] DATETIME NULL DEFAULT CURRENT_TIMESTAMP,
    [updated_date] DATETIME NULL DEFAULT CURRENT_TIMESTAMP
);

CREATE TABLE POS_SESSION (
    [ID] INT NOT NULL DEFAULT (NEXT VALUE FOR seq_pos_session) PRIMARY KEY,
    [date_start] DATETIME NOT NULL,
    [date_end] DATETIME NOT NULL,
    [state] NVARCHAR(24) NULL,
    [user] NVARCHAR(24) NULL,
    [compte_id] INT NOT NULL,
    [stat_amount] FLOAT(53) NOT NULL DEFAULT 0,
    [end_amount] FLOAT(53) NOT NULL DEFAULT 0,
    [compte_amount] FLOAT(53) NOT NULL DEFAULT 0,
    [pos_mac_addresse] NVARCHAR(50) NULL,
    CONSTRAINT FK_compte_POS_SESSION FOREIGN KEY ([compte_id]) REFERENCES Compte ([ID])
);

CREATE TABLE EFFET (
    [ID] INT NOT NULL DEFAULT (NEXT VALUE FOR seq_EffetId) PRIMARY KEY,
    [associe] NVARCHAR(50) NULL,
    [type_effet] NVARCHAR(50) NULL,
    [num_effet] NVARCHAR(50) NULL,
    [date_effet] DATETIME NULL,
    [Date_echeance] DATETIME NULL,
    [id_tiers] INT NULL,
    [tiers] NVARCHAR(255) NULL,
    [montant_ht] FLOAT(53) NULL DEFAULT 0,
    [net_payer] FLOAT(53) NULL DEFAULT 0,
    [net_lettres] NVARCHAR(1000) NULL,
    [mode] NVARCHAR(50) NULL,
    [payement] FLOAT(53) NULL DEFAULT 0,
    [reste] FLOAT(53) NULL DEFAULT 0,
    [ancien_solde] FLOAT(53) NULL DEFAULT 0,
    [timbre] FLOAT(53) NULL DEFAULT 0,
    [TVA] FLOAT(53) NULL DEFAULT 0,
    [ris_pourcentage] FLOAT(53) NULL DEFAULT 0,
    [ris_chiffre] FLOAT(53) NULL DEFAULT 0,
    [marge] FLOAT(53) NULL DEFAULT 0,
    [observation] NVARCHAR(1000) NULL,
    [num_cheque] NVARCHAR(50) NULL,
    [USERCR] NVARCHAR(50) NULL,
    [USERUPD] NVARCHAR(50) NULL,
    [DATEUPD] DATETIME NULL,
    [Valider] BIT NULL DEFAULT 0,
    [ENATTENTE] BIT NULL DEFAULT 0,
    [Kilometrage] INT NULL,
    [RoueSecours] BIT NULL DEFAULT 0,
    [cric] BIT NULL DEFAULT 0,
    [manivelle] BIT NULL DEFAULT 0,
    [posteRadio] BIT NULL DEFAULT 0,
    [antenne] BIT NULL DEFAULT 0,
    [DiversEquipement] NVARCHAR(255) NULL,
    [EtatCarosserie] NVARCHAR(255) NULL,
    [Matricule] NVARCHAR(500) NULL,
    [serie] NVARCHAR(500) NULL,
    [Marque] NVARCHAR(500) NULL,
    [Type] NVARCHAR(500) NULL,
    [VidangeMoteur] BIT NULL DEFAULT 0,
    [Vidange Boite] BIT NULL DEFAULT 0,
    [FiltreAir] BIT NULL DEFAULT 0,
    [FiltreGas] BIT NULL DEFAULT 0,
    [FiltreHuile] BIT NULL DEFAULT 0,
    [Plaquettes] BIT NULL DEFAULT 0,
    [KitEmbrayage] BIT NULL DEFAULT 0,
    [KitDistribution] BIT NULL DEFAULT 0,
    [Bougies] BIT NULL DEFAULT 0,
    [Scanner] BIT NULL DEFAULT 0,
    [Filtre Clim] BIT NULL DEFAULT 0,
    [AutreServices] NVARCHAR(255) NULL,
    [TravauxUtiles] BIT NULL DEFAULT 0,
    [Mecanicien] NVARCHAR(100) NULL,
    [TypeHuile] NVARCHAR(100) NULL,
    [nombre_conteneur] FLOAT(53) NULL DEFAULT 0,
    [numero_conteneur] NVARCHAR(500) NULL,
    [numero_sceau] NVARCHAR(500) NULL,
    [id_livreur] INT NULL,
    [livreur] NVARCHAR(255) NULL,
    [SOURCE_DEPID] INT NULL,
    [DEST_DEPID] INT NULL,
    [PRODUCTIONPROD_ID] INT NULL,
    [PRODUCTIONLOT_ID] INT NULL,
    [origin_id] NVARCHAR(10) NULL,
    [RECU] FLOAT(53) NULL DEFAULT 0,
    [RENDU] FLOAT(53) NULL DEFAULT 0,
    [pos_session_id] INT NULL,
    [odoo_id] INT NULL,
    [created_date] DATETIME NULL DEFAULT CURRENT_TIMESTAMP,
    [updated_date] DATETIME NULL DEFAULT CURRENT_TIMESTAMP,
    CONSTRAINT FK_EFFET_POS_SESSION FOREIGN KEY ([pos_session_id]) REFERENCES POS_SESSION ([ID])
);

CREATE TABLE LIGNE_EFFET (
    [ID] INT NOT NULL DEFAULT (NEXT VALUE FOR seq_LigneEffetId) PRIMARY KEY,
    [EFFETID] INT NULL,
    [num_effet] NVARCHAR(50) NULL,
    [num] INT NULL,
    [id_article] INT NULL,
    [reference] NVARCHAR(100) NULL,
    [Designation] NVARCHAR(500) NULL,
    [Quantite] FLOAT(53) NULL DEFAULT 0,
    [Poids] FLOAT(53) NULL DEFAULT 0,
    [Carton] FLOAT(53) NULL DEFAULT 0,
    [prix_u] FLOAT(53) NULL DEFAULT 0,
    [prix_u_remise] FLOAT(53) NULL DEFAULT 0,
    [tva] FLOAT(53) NULL DEFAULT 0,
    [ris] FLOAT(53) NULL DEFAULT 0,
    [montant_ht] FLOAT(53) NULL DEFAULT 0,
    [unite] NVARCHAR(50) NULL,
    [CodeBarre] NVARCHAR(100) NULL,
    [Palette] FLOAT(53) NULL DEFAULT 0,
    [PMP] FLOAT(53) NULL DEFAULT 0,
    [U_carton] FLOAT(53) NULL DEFAULT 0,
    [cart_Palet] FLOAT(53) NULL DEFAULT 0,
    [U_Poids] FLOAT(53) NULL DEFAULT 0,
    [U_Poids_net] FLOAT(53) NULL DEFAULT 0,
    [Poids_net] FLOAT(53) NULL DEFAULT 0,
    [TTC] FLOAT(53) NULL DEFAULT 0,
    [MONTANT_TVA] FLOAT(53) NULL DEFAULT 0,
    [RIS_CHIFFRE] FLOAT(53) NULL DEFAULT 0,
    [marge] FLOAT(53) NULL DEFAULT 0,
    [pourcentage_marge] FLOAT(53) NULL DEFAULT 0,
    [QT_INVOICED] FLOAT(53) NULL DEFAULT 0,
    [QT_DELIVERED] FLOAT(53) NULL DEFAULT 0,
    [Last_Qte] FLOAT(53) NULL DEFAULT 0,
    [Last_Qte_theor] FLOAT(53) NULL DEFAULT 0,
    [PREPARER] BIT NULL DEFAULT 0,
    [LOTID] INT NULL,
    [LOTCODE] NVARCHAR(50) NULL,
    [NBR_UNITE] FLOAT(53) NULL DEFAULT 0,
    [DATEPEREMP] DATE NULL,
    [DATEALERT] DATE NULL,
    [stockTailleID] NVARCHAR(5) NULL,
    [BTID] INT NULL,
    [odoo_id] NVARCHAR(100) NULL,
    [created_date] DATETIME NULL DEFAULT CURRENT_TIMESTAMP,
    [updated_date] DATETIME NULL DEFAULT CURRENT_TIMESTAMP
);

CREATE TABLE LIGNE_EFFET_CONSOMMATION (
    [LIGNE_INDEX] INT NULL,
    [LIGNE_EFFETID] INT NULL,
    [num] INT NULL,
    [id_article] INT NULL,
    [reference] NVARCHAR(100) NULL,
    [Designation] NVARCHAR(500) NULL,
    [Quantite] FLOAT(53) NULL DEFAULT 0,
    [montant_ht] FLOAT(53) NULL DEFAULT 0,
    [PMP] FLOAT(53) NULL DEFAULT 0
);

CREATE TABLE STOCK_MOVE (
    [ID] INT NOT NULL DEFAULT (NEXT VALUE FOR seq_StockMoveId) PRIMARY KEY,
    [date] DATETIME NOT NULL,
    [warehouse_id] INT NULL,
    [location_id] INT NULL,
    [LOTID] INT NULL,
    [PRODID] INT NOT NULL,
    [LIGNE_EFFET_ID] INT NOT NULL,
    [Quantite] FLOAT(53) NOT NULL DEFAULT 0,
    [NBR_UNITE] FLOAT(53) NOT NULL DEFAULT 0,
    [CRUMP] FLOAT(53) NOT NULL DEFAULT 0,
    [MONTANT] FLOAT(53) NOT NULL,
    CONSTRAINT FK_STOCK_MOVE_Stock FOREIGN KEY ([PRODID]) REFERENCES STOCK ([ID]),
    CONSTRAINT FK_STOCK_MOVE_LIGNE_ID FOREIGN KEY ([LIGNE_EFFET_ID]) REFERENCES LIGNE_EFFET ([ID]) ON DELETE CASCADE
);

CREATE TABLE REGLEMENT (
    [ID] INT NOT NULL DEFAULT (NEXT VALUE FOR seq_ReglementId) PRIMARY KEY,
    [TYPE_OPR] NVARCHAR(50) NULL,
    [Date_R] DATETIME NULL,
    [Compte] NVARCHAR(100) NULL,
    [Libelle] NVARCHAR(500) NULL,
    [Piece] NVARCHAR(100) NULL,
    [Nom] NVARCHAR(255) NULL,
    [Tiers] NVARCHAR(255) NULL,
    [Mode] NVARCHAR(50) NULL,
    [Ref] NVARCHAR(100) NULL,
    [Code_Tiers] INT NULL,
    [type_tiers] NVARCHAR(50) NULL,
    [Remarque] NVARCHAR(1000) NULL,
    [Frais_pour] NVARCHAR(100) NULL,
    [Frais_pour_num] NVARCHAR(100) NULL,
    [id_depence] INT NULL,
    [type_depence] NVARCHAR(100) NULL,
    [Piece_ID] INT NULL,
    [SENS] INT NULL DEFAULT 1,
    [MONTANT] FLOAT(53) NULL DEFAULT 0,
    [Debit] FLOAT(53) NULL DEFAULT 0,
    [Credit] FLOAT(53) NULL DEFAULT 0,
    [USERCR] NVARCHAR(50) NULL,
    [DATECR] DATETIME NULL
);

CREATE TABLE COULEUR (
    [COULEUR] NVARCHAR(254) NOT NULL PRIMARY KEY
);

CREATE TABLE TAILLE (
    [TAILLE] NVARCHAR(254) NOT NULL UNIQUE,
    [ID] INT NOT NULL DEFAULT (NEXT VALUE FOR seq_TailleId) PRIMARY KEY
);

CREATE TABLE LOT (
    [ID] INT NOT NULL DEFAULT (NEXT VALUE FOR seq_LotId) PRIMARY KEY,
    [CODELOT] NVARCHAR(100) NULL,
    [LIBELLE] NVARCHAR(255) NULL,
    [PRODID] INT NULL,
    [DATEPEREMP] DATETIME NULL,
    [DATEALERT] DATETIME NULL,
    [QTE] FLOAT(53) NULL DEFAULT 0,
    [NBR_UNITE] FLOAT(53) NULL DEFAULT 0,
    [BLOQUE] BIT NULL DEFAULT 0,
    [COULEUR] NVARCHAR(254) NULL,
    [Date_congel] DATE NULL,
    [Date_prod] DATE NULL,
    [Date_conditionnement] DATE NULL,
    [fournisseur] NVARCHAR(500) NULL,
    [adresse_fournisseur] NVARCHAR(500) NULL,
    [pays_fournisseur] NVARCHAR(500) NULL,
    [fournisseur_ar] NVARCHAR(500) NULL,
    [adresse_fournisseur_ar] NVARCHAR(500) NULL,
    [pays_fournisseur_ar] NVARCHAR(500) NULL,
    [odoo_id] INT NULL,
    [created_date] DATETIME NULL DEFAULT CURRENT_TIMESTAMP,
    [updated_date] DATETIME NULL DEFAULT CURRENT_TIMESTAMP,
    CONSTRAINT FK_LOT_COULEUR FOREIGN KEY ([COULEUR]) REFERENCES COULEUR ([COULEUR]) ON UPDATE CASCADE
);

CREATE TABLE STOCK_TAILLE (
    [ID] INT NOT NULL DEFAULT (NEXT VALUE FOR seq_StockTailleId) PRIMARY KEY,
    [PRODID] INT NOT NULL,
    [TAILLEID] INT NOT NULL,
    [QTE] FLOAT(53) NOT NULL DEFAULT 0,
    CONSTRAINT UniqueStockTaille UNIQUE ([PRODID], [TAILLEID]),
    CONSTRAINT FK_STOCK_TAILLE FOREIGN KEY ([TAILLEID]) REFERENCES TAILLE ([ID]) ON UPDATE CASCADE,
    CONSTRAINT FK_STOCK_TAILLE_STOCK FOREIGN KEY ([PRODID]) REFERENCES STOCK ([ID])
);

CREATE TABLE PROMOTION (
    [ID] INT NOT NULL DEFAULT (NEXT VALUE FOR seq_PROMOTION) PRIMARY KEY,
    [TITRE] NVARCHAR(254) NULL UNIQUE,
    [ETAT] CHAR(1) NOT NULL,
    [DATEDEBUT] DATE NOT NULL,
    [DATEFIN] DATE NOT NULL,
    [TAUXREMISE] FLOAT(53) NOT NULL DEFAULT 0,
    [CreateDate] DATETIME NULL DEFAULT CURRENT_TIMESTAMP,
    [TAUX_REMISE] FLOAT(53) NOT NULL DEFAULT 0
);

CREATE TABLE PROMOTION_LIGNE (
    [PROMOTIONID] INT NOT NULL,
    [STOCKID] INT NOT NULL,
    [PRIXINITIAL] FLOAT(53) NOT NULL DEFAULT 0,
    [TAUXREMISE] FLOAT(53) NOT NULL DEFAULT 0,
    [PRIXPROMOTION] FLOAT(53) NOT NULL DEFAULT 0,
    PRIMARY KEY ([PROMOTIONID], [STOCKID]),
    CONSTRAINT FK_PROMOLIGNEPROMO FOREIGN KEY ([PROMOTIONID]) REFERENCES PROMOTION ([ID]),
    CONSTRAINT FK_PROMOTION_STOCK FOREIGN KEY ([STOCKID]) REFERENCES STOCK ([ID])
);

CREATE TABLE CodeBarreSupplimentaire (
    [ID] INT NOT NULL DEFAULT (NEXT VALUE FOR seq_CodeBarreSupplimentaire) PRIMARY KEY,
    [ID_article] INT NULL,
    [CodeBarre] NVARCHAR(254) NULL UNIQUE,
    [CreateDate] DATETIME NULL DEFAULT CURRENT_TIMESTAMP
);

-- INVENTAIRE_ENTETE has exactly these four columns (the upgrade inserts into it without a list).
CREATE TABLE INVENTAIRE_ENTETE (
    [ID] INT NOT NULL DEFAULT (NEXT VALUE FOR seq_InventaireEnteteId) PRIMARY KEY,
    [DATE] DATETIME NULL,
    [OBSERVATION] NVARCHAR(500) NULL,
    [ISVALIDE] BIT NULL DEFAULT 0
);

CREATE TABLE INVENTAIRE (
    [ID] INT NOT NULL DEFAULT (NEXT VALUE FOR seq_InventaireId) PRIMARY KEY,
    [Date_i] DATETIME NULL,
    [ID_article] INT NULL,
    [Libelle] NVARCHAR(255) NULL,
    [Qt_ancienne_s] FLOAT(53) NULL DEFAULT 0,
    [Qt_nouvelle_s] FLOAT(53) NULL DEFAULT 0,
    [Qt_ancienne_f] FLOAT(53) NULL DEFAULT 0,
    [Qt_nouvelle_f] FLOAT(53) NULL DEFAULT 0,
    [Observation] NVARCHAR(500) NULL,
    [LOTID] INT NULL,
    [LOTCODE] NVARCHAR(50) NULL,
    [ENTETE_ID] INT NULL,
    [CUMP] FLOAT(53) NULL DEFAULT 0,
    [TAILLEID] NVARCHAR(24) NULL,
    [TAILLECODE] NVARCHAR(50) NULL
);

CREATE TABLE PARAMETRES (
    [CDPAR] INT NOT NULL DEFAULT (NEXT VALUE FOR seq_ParametresId) PRIMARY KEY,
    [DESIGPAR] NVARCHAR(100) NULL,
    [VALPAR] INT NULL DEFAULT 0,
    [INTITPAR] NVARCHAR(255) NULL,
    [VALPAR_BIT] BIT NULL DEFAULT 0,
    [VALPAR_STRING] NVARCHAR(1000) NULL,
    CONSTRAINT UniqueDESIGPAR UNIQUE ([DESIGPAR])
);

CREATE TABLE USERS (
    [ID] INT NOT NULL DEFAULT (NEXT VALUE FOR seq_UsersId) PRIMARY KEY,
    [Nom] NVARCHAR(50) NOT NULL,
    [motdepasse] NVARCHAR(100) NULL,
    [fonction] NVARCHAR(50) NULL,
    [PEntreprise] BIT NOT NULL DEFAULT 0,
    [PNumerotation] BIT NOT NULL DEFAULT 0,
    [PUsersListe] BIT NOT NULL DEFAULT 0,
    [PUsersCreate] BIT NOT NULL DEFAULT 0,
    [PUsersEdit] BIT NOT NULL DEFAULT 0,
    [PUsersDelete] BIT NOT NULL DEFAULT 0,
    [PArticlesListe] BIT NOT NULL DEFAULT 0,
    [PArticlesCreate] BIT NOT NULL DEFAULT 0,
    [PArticlesEdit] BIT NOT NULL DEFAULT 0,
    [PArticlesDelete] BIT NOT NULL DEFAULT 0,
    [PFournisseursListe] BIT NOT NULL DEFAULT 0,
    [PFournisseursCreate] BIT NOT NULL DEFAULT 0,
    [PFournisseursEdit] BIT NOT NULL DEFAULT 0,
    [PFournisseursDelete] BIT NOT NULL DEFAULT 0,
    [PFournisseursEtat] BIT NOT NULL DEFAULT 0,
    [PClientsListe] BIT NOT NULL DEFAULT 0,
    [PClientsCreate] BIT NOT NULL DEFAULT 0,
    [PClientsEdit] BIT NOT NULL DEFAULT 0,
    [PClientsDelete] BIT NOT NULL DEFAULT 0,
    [PClientsEtat] BIT NOT NULL DEFAULT 0,
    [PORsListe] BIT NOT NULL DEFAULT 0,
    [PORCreate] BIT NOT NULL DEFAULT 0,
    [POREdit] BIT NOT NULL DEFAULT 0,
    [PReglementsListe] BIT NOT NULL DEFAULT 0,
    [PReglementsCreate] BIT NOT NULL DEFAULT 0,
    [PReglementsDelete] BIT NOT NULL DEFAULT 0,
    [PComptesListe] BIT NOT NULL DEFAULT 0,
    [PComptesCreate] BIT NOT NULL DEFAULT 0,
    [PComptesEdit] BIT NOT NULL DEFAULT 0,
    [PComptesDelete] BIT NOT NULL DEFAULT 0,
    [PAchatsListe] BIT NOT NULL DEFAULT 0,
    [PAchatsEtat] BIT NOT NULL DEFAULT 0,
    [PAchatsCreate] BIT NOT NULL DEFAULT 0,
    [PAchatsEdit] BIT NOT NULL DEFAULT 0,
    [PAchatsDelete] BIT NOT NULL DEFAULT 0,
    [PVentesListe] BIT NOT NULL DEFAULT 0,
    [PVentesEtat] BIT NOT NULL DEFAULT 0,
    [PVentesCreate] BIT NOT NULL DEFAULT 0,
    [PVentesEdit] BIT NOT NULL DEFAULT 0,
    [PVentesDelete] BIT NOT NULL DEFAULT 0,
    [PStatistiques] BIT NOT NULL DEFAULT 0,
    [PBonCommandeAdd] BIT NOT NULL DEFAULT 0,
    [PBonCommandeListe] BIT NOT NULL DEFAULT 0,
    [PProformaAdd] BIT NOT NULL DEFAULT 0,
    [PProformaListe] BIT NOT NULL DEFAULT 0,
    [PBonLivraisonAdd] BIT NOT NULL DEFAULT 0,
    [PBonLivraisonListe] BIT NOT NULL DEFAULT 0,
    [PFactureVenteAdd] BIT NOT NULL DEFAULT 0,
    [PFactureVenteListe] BIT NOT NULL DEFAULT 0,
    [PCessionVenteAdd] BIT NOT NULL DEFAULT 0,
    [PCessionVenteListe] BIT NOT NULL DEFAULT 0,
    [PSortieAdd] BIT NOT NULL DEFAULT 0,
    [PSortieListe] BIT NOT NULL DEFAULT 0,
    [PUnitesListe] BIT NOT NULL DEFAULT 0,
    [PUnitesCreate] BIT NOT NULL DEFAULT 0,
    [PUnitesEdit] BIT NOT NULL DEFAULT 0,
    [PUnitesDelete] BIT NOT NULL DEFAULT 0,
    [PUnitesEtat] BIT NOT NULL DEFAULT 0,
    [PComptoirConsulte] BIT NOT NULL DEFAULT 0,
    [PStockManagement] BIT NOT NULL DEFAULT 0,
    [PArticleTaille] BIT NOT NULL DEFAULT 0,
    [PArticleCouleur] BIT NOT NULL DEFAULT 0,
    [PArticleInventaireConsulte] BIT NOT NULL DEFAULT 0,
    [PArticleInventaireAdd] BIT NOT NULL DEFAULT 0,
    [PproductionConsulte] BIT NOT NULL DEFAULT 0,
    [PproductionAdd] BIT NOT NULL DEFAULT 0,
    [PproductionEdit] BIT NOT NULL DEFAULT 0,
    [PproductionDelete] BIT NOT NULL DEFAULT 0,
    [PproductionProduire] BIT NOT NULL DEFAULT 0
);

CREATE TABLE FAVORIS (
    [FAVID] INT NOT NULL PRIMARY KEY,
    [FAVCODE] NVARCHAR(20) NULL,
    [LIBELLE] NVARCHAR(100) NULL
);

CREATE TABLE FAVPRODUCTBTN (
    [BTNID] INT NOT NULL,
    [FAVID] INT NOT NULL,
    [LIBELLE] NVARCHAR(255) NULL,
    [PRODID] NVARCHAR(20) NULL,
    PRIMARY KEY ([BTNID], [FAVID])
);

CREATE TABLE ENTREPRISE (
    [id] INT NOT NULL PRIMARY KEY,
    [Nom] NVARCHAR(255) NULL,
    [adresse] NVARCHAR(500) NULL,
    [RC] NVARCHAR(50) NULL,
    [IF] NVARCHAR(50) NULL,
    [AI] NVARCHAR(50) NULL,
    [NIS] NVARCHAR(50) NULL,
    [CB] NVARCHAR(100) NULL,
    [capital] NVARCHAR(50) NULL,
    [activite] NVARCHAR(255) NULL,
    [rib] NVARCHAR(50) NULL,
    [email] NVARCHAR(100) NULL,
    [siteweb] NVARCHAR(100) NULL,
    [tel] NVARCHAR(50) NULL,
    [fax] NVARCHAR(50) NULL,
    [raison_2] NVARCHAR(255) NULL,
    [adresse_2] NVARCHAR(500) NULL,
    [RC_2] NVARCHAR(50) NULL,
    [IF_2] NVARCHAR(50) NULL,
    [AI_2] NVARCHAR(50) NULL,
    [NIS_2] NVARCHAR(50) NULL,
    [CB_2] NVARCHAR(100) NULL,
    [capital_2] NVARCHAR(50) NULL,
    [activite_2] NVARCHAR(255) NULL,
    [rib_2] NVARCHAR(50) NULL,
    [email_2] NVARCHAR(100) NULL,
    [siteweb_2] NVARCHAR(100) NULL,
    [tel_2] NVARCHAR(50) NULL,
    [fax_2] NVARCHAR(50) NULL,
    [logo] LONGBLOB NULL,
    [logo_2] LONGBLOB NULL
);

CREATE TABLE FAMILLE_ARTICLE (
    [ID] INT NOT NULL DEFAULT (NEXT VALUE FOR seq_FamilleArticleId) PRIMARY KEY,
    [Libelle] NVARCHAR(100) NULL,
    [FAMIMAGE] LONGBLOB NULL,
    [SHOWINPOS] BIT NULL DEFAULT 0
);

CREATE TABLE [APPLICATION] (
    [ID] INT NOT NULL PRIMARY KEY,
    [IDENTIFIANT] NVARCHAR(100) NULL,
    [VERSION] NVARCHAR(50) NULL,
    [RELEASE_DATE] DATE NULL
);

CREATE TABLE BONTRAVAIL (
    [ID] INT NOT NULL DEFAULT (NEXT VALUE FOR Seq_BonTravail_Id) PRIMARY KEY,
    [numero] NVARCHAR(50) NULL,
    [DATEBT] DATETIME NULL,
    [MONTANT] FLOAT(53) NULL DEFAULT 0,
    [HTRAVAIL] FLOAT(53) NULL DEFAULT 0
);

CREATE TABLE LIGNE_PRODUCTION (
    [ID] INT NOT NULL DEFAULT (NEXT VALUE FOR seq_LigneProductionId) PRIMARY KEY,
    [BTID] INT NULL,
    [PRODID] INT NULL,
    [Designation] NVARCHAR(500) NULL,
    [QTE] FLOAT(53) NULL DEFAULT 0,
    [CRUMP] FLOAT(53) NULL DEFAULT 0,
    [MONTANT] FLOAT(53) NULL DEFAULT 0,
    [LOTID] INT NULL,
    [DATEPEREMP] DATETIME NULL,
    [LOTCODE] NVARCHAR(50) NULL
);

CREATE TABLE NOMENCLATURE (
    [PRODID] INT NOT NULL,
    [SUBPRODID] INT NOT NULL,
    [QTE] FLOAT(53) NULL DEFAULT 0,
    PRIMARY KEY ([PRODID], [SUBPRODID])
);

CREATE TABLE TIERS_STOCK_REMISE (
    [ID] INT NOT NULL DEFAULT (NEXT VALUE FOR seq_TiersStockRemiseId) PRIMARY KEY,
    [TIERSID] INT NULL,
    [STOCKID] INT NULL,
    [REMISE] FLOAT(53) NULL DEFAULT 0
);

CREATE TABLE TVA (
    [TVA] FLOAT(53) NOT NULL PRIMARY KEY
);

CREATE TABLE Mode_Payement (
    [Libelle] NVARCHAR(50) NOT NULL PRIMARY KEY,
    [delai] INT NULL DEFAULT 0
);

CREATE TABLE Depence (
    [id] INT NOT NULL DEFAULT (NEXT VALUE FOR seq_DepenceId) PRIMARY KEY,
    [Type] NVARCHAR(100) NOT NULL UNIQUE
);

CREATE TABLE RESTO_SALLE (
    [ID] INT NOT NULL DEFAULT (NEXT VALUE FOR seq_RestoSalleId) PRIMARY KEY,
    [Libelle] NVARCHAR(100) NULL
);

CREATE TABLE RESTO_TABLE (
    [ID] INT NOT NULL DEFAULT (NEXT VALUE FOR seq_RestoTableId) PRIMARY KEY,
    [Libelle] NVARCHAR(100) NULL,
    [SALLEID] INT NULL,
    [OCCUPE] BIT NULL DEFAULT 0,
    [OUVERTE] BIT NULL DEFAULT 0
);

CREATE TABLE RESTO_EFFET (
    [TABLEID] INT NOT NULL,
    [EFFETID] INT NOT NULL,
    [ENCOUR] BIT NULL DEFAULT 0,
    PRIMARY KEY ([TABLEID], [EFFETID])
);

CREATE TABLE UNITE_MESURE (
    [CODE] NVARCHAR(24) NOT NULL PRIMARY KEY
);

CREATE TABLE Rubrique (
    [id] INT NOT NULL PRIMARY KEY,
    [Libelle] NVARCHAR(100) NULL
);

CREATE TABLE LISTECOLUMNS_VISIBILITE (
    [id] INT NOT NULL PRIMARY KEY,
    [LISTE] NVARCHAR(100) NULL,
    [VISIBLE] BIT NULL DEFAULT 1
);

-- DISABLE/ENABLE TRIGGER x (stand-in, Runner.SetTrigger): a row NAME = x here means the trigger is
-- off; the triggers below read it.
CREATE TABLE DISABLED_TRIGGERS (
    [NAME] NVARCHAR(128) NOT NULL PRIMARY KEY
);

-- The upgrade's full-text index (never queried; its check looks for a name it never gives, so
-- each later run of the upgrade reports it as already made).
CREATE FULLTEXT INDEX ON STOCK(libelle) KEY INDEX PK_Stock;
GO

-- ============================================================ views (as the code defines them)
CREATE VIEW View_Stock_Taille AS
SELECT STOCK_TAILLE.ID, STOCK_TAILLE.PRODID, STOCK.LIBELLE, STOCK_TAILLE.TAILLEID, TAILLE.TAILLE, STOCK_TAILLE.QTE
FROM STOCK_TAILLE INNER JOIN TAILLE ON STOCK_TAILLE.TAILLEID = TAILLE.ID
INNER JOIN STOCK ON STOCK_TAILLE.PRODID = STOCK.ID;
GO

CREATE VIEW View_promotion_lignes AS
SELECT PROMOTION.ID, PROMOTION.TITRE, PROMOTION.ETAT, PROMOTION.DATEDEBUT, PROMOTION.DATEFIN, PROMOTION.TAUX_REMISE, PROMOTION.CreateDate,
       PROMOTION_LIGNE.STOCKID, STOCK.BARCODE, STOCK.libelle, PROMOTION_LIGNE.TAUXREMISE, PROMOTION_LIGNE.PRIXINITIAL, PROMOTION_LIGNE.PRIXPROMOTION
FROM PROMOTION_LIGNE INNER JOIN PROMOTION ON PROMOTION_LIGNE.PROMOTIONID = PROMOTION.ID
INNER JOIN STOCK ON PROMOTION_LIGNE.STOCKID = STOCK.ID;
GO

CREATE VIEW INVENTAIRE_LIGNE AS
SELECT I.ID, I.ID_article AS ARTID, S.libelle AS ARTDESIGNATION, I.Qt_ancienne_s AS QTETHEORIQUES, I.Qt_nouvelle_s AS QTEPHYSIQUES,
       I.Qt_ancienne_f AS QTETHEORIQUEF, I.Qt_nouvelle_f AS QTEPHYSIQUEF, I.CUMP AS CUMP, I.LOTID AS LOTID, I.LOTCODE AS LOTCODE,
       I.TAILLEID AS TAILLEID, I.TAILLECODE AS TAILLECODE, I.Observation AS NOTE, I.ENTETE_ID AS INVID
FROM INVENTAIRE AS I
LEFT JOIN STOCK AS S ON I.ID_article = S.ID;
GO

-- Inventory headers as InventaireModule reads and writes them.
CREATE VIEW INVENTAIRES AS
SELECT ID, [DATE], OBSERVATION, ISVALIDE FROM INVENTAIRE_ENTETE;
GO

CREATE VIEW LstTiersTransactionsDetails AS
SELECT EFFET.type_effet AS Type, EFFET.num_effet AS Numero, EFFET.date_effet AS Date_T, EFFET.id_tiers AS TIERSID, EFFET.tiers AS TIERS,
       LIGNE_EFFET.reference, LIGNE_EFFET.Designation, LIGNE_EFFET.Quantite, LIGNE_EFFET.prix_u, LIGNE_EFFET.tva, LIGNE_EFFET.ris,
       LIGNE_EFFET.montant_ht AS HT, LIGNE_EFFET.marge, LIGNE_EFFET.pourcentage_marge, EFFET_TYPE.OPERSOLDESENS AS SENS, EFFET.ID AS Piece_ID
FROM EFFET INNER JOIN LIGNE_EFFET ON EFFET.ID = LIGNE_EFFET.EFFETID
INNER JOIN EFFET_TYPE ON EFFET.type_effet = EFFET_TYPE.libelle
UNION
SELECT REGLEMENT.TYPE_OPR AS Type, REGLEMENT.Piece AS Numero, REGLEMENT.Date_R AS Date_T, REGLEMENT.Code_tiers AS TIERSID,
       REGLEMENT.Nom AS TIERS, NULL AS reference, REGLEMENT.Libelle AS Designation, NULL AS Quantite, NULL AS prix_u, NULL AS tva, NULL AS ris,
       (REGLEMENT.MONTANT * REGLEMENT.SENS) AS HT, NULL AS marge, NULL AS pourcentage_marge, REGLEMENT.SENS, REGLEMENT.Piece_ID
FROM REGLEMENT;
GO

CREATE VIEW lst_Operations_EtatTiers_view AS
SELECT EFFET.ID AS idEffet, EFFET.id_tiers AS idTiers, EFFET.date_effet AS date_operation,
       EFFET.net_payer * EFFET_TYPE.OPERSOLDESENS AS montant, 0 AS versement, NULL AS idReglement,
       CONCAT(EFFET.type_effet, N'  N° ', EFFET.num_effet) AS Libelle, num_effet AS NUMPIECE
FROM EFFET INNER JOIN EFFET_TYPE ON EFFET.type_effet = EFFET_TYPE.libelle
UNION
SELECT CASE WHEN Piece_ID IS NULL THEN CONCAT('-', CAST(ID AS VARCHAR(20))) ELSE Piece_ID END AS idEffet, Code_Tiers AS idTiers,
       Date_R AS date_operation, 0 AS montant, MONTANT * SENS AS versement, ID AS idReglement, Libelle AS Libelle, '' AS NUMPIECE
FROM REGLEMENT;
GO

CREATE VIEW Lst_EtatTiers_View AS
SELECT lst_Operations_EtatTiers_view.idTiers, lst_Operations_EtatTiers_view.date_operation, lst_Operations_EtatTiers_view.Libelle,
       lst_Operations_EtatTiers_view.montant, lst_Operations_EtatTiers_view.versement, TIERS.nom AS Nom,
       lst_Operations_EtatTiers_view.idEffet, lst_Operations_EtatTiers_view.idReglement, TIERS.TypeTiers
FROM lst_Operations_EtatTiers_view INNER JOIN TIERS ON lst_Operations_EtatTiers_view.idTiers = TIERS.ID;
GO

-- Read by Tiers.GetEtatTiersOld: documents with their balance sign, payments with the opposite
-- of theirs (MONTANT * OPERSOLDESENS is then the same amount as the statement's).
CREATE VIEW ViewTiersTransations AS
SELECT EFFET.type_effet AS OPERATIONTYPE, EFFET.id_tiers AS TIERSID, TIERS.TypeTiers AS TIERSTYPE, TIERS.nom AS NOM,
       EFFET.date_effet AS [Date], CONCAT(EFFET.type_effet, N'  N° ', EFFET.num_effet) AS Libelle, EFFET.net_payer AS MONTANT,
       EFFET_TYPE.OPERSOLDESENS
FROM EFFET INNER JOIN EFFET_TYPE ON EFFET.type_effet = EFFET_TYPE.libelle
INNER JOIN TIERS ON EFFET.id_tiers = TIERS.ID
UNION ALL
SELECT REGLEMENT.TYPE_OPR AS OPERATIONTYPE, REGLEMENT.Code_Tiers AS TIERSID, TIERS.TypeTiers AS TIERSTYPE, TIERS.nom AS NOM,
       REGLEMENT.Date_R AS [Date], REGLEMENT.Libelle, REGLEMENT.MONTANT, 0 - REGLEMENT.SENS AS OPERSOLDESENS
FROM REGLEMENT INNER JOIN TIERS ON REGLEMENT.Code_Tiers = TIERS.ID;
GO

-- ============================================================ triggers
-- Written in MariaDB's form (row triggers, one statement each): SQL Server's statement triggers
-- (inserted/deleted tables) cannot run on MariaDB. One SQL Server trigger is several MariaDB
-- triggers, all switched by the row of DISABLED_TRIGGERS named after it. "IF NOT EXISTS" keeps
-- ON out of the first words after TRIGGER, where the stand-in looks for SQL Server's form.
--
-- trg_EFFET_SOLDE_I: TIERS.Solde follows the documents, net_payer * EFFET_TYPE.OPERSOLDESENS,
-- as Lst_EtatTiers_View counts them (insert, change and delete of a document).
CREATE TRIGGER IF NOT EXISTS trg_EFFET_SOLDE_I AFTER INSERT ON EFFET FOR EACH ROW
UPDATE TIERS SET Solde = COALESCE(Solde, 0)
    + COALESCE(NEW.net_payer, 0) * COALESCE((SELECT OPERSOLDESENS FROM EFFET_TYPE WHERE libelle = NEW.type_effet), 0)
WHERE ID = NEW.id_tiers
  AND NOT EXISTS (SELECT 1 FROM DISABLED_TRIGGERS WHERE NAME = 'trg_EFFET_SOLDE_I');
GO

CREATE TRIGGER IF NOT EXISTS trg_EFFET_SOLDE_I_U AFTER UPDATE ON EFFET FOR EACH ROW
UPDATE TIERS SET Solde = COALESCE(Solde, 0)
    - CASE WHEN ID = OLD.id_tiers THEN COALESCE(OLD.net_payer, 0) * COALESCE((SELECT OPERSOLDESENS FROM EFFET_TYPE WHERE libelle = OLD.type_effet), 0) ELSE 0 END
    + CASE WHEN ID = NEW.id_tiers THEN COALESCE(NEW.net_payer, 0) * COALESCE((SELECT OPERSOLDESENS FROM EFFET_TYPE WHERE libelle = NEW.type_effet), 0) ELSE 0 END
WHERE ID IN (OLD.id_tiers, NEW.id_tiers)
  AND NOT (COALESCE(OLD.id_tiers, 0) = COALESCE(NEW.id_tiers, 0) AND COALESCE(OLD.net_payer, 0) = COALESCE(NEW.net_payer, 0)
           AND COALESCE(OLD.type_effet, '') = COALESCE(NEW.type_effet, ''))
  AND NOT EXISTS (SELECT 1 FROM DISABLED_TRIGGERS WHERE NAME = 'trg_EFFET_SOLDE_I');
GO

CREATE TRIGGER IF NOT EXISTS trg_EFFET_SOLDE_I_D AFTER DELETE ON EFFET FOR EACH ROW
UPDATE TIERS SET Solde = COALESCE(Solde, 0)
    - COALESCE(OLD.net_payer, 0) * COALESCE((SELECT OPERSOLDESENS FROM EFFET_TYPE WHERE libelle = OLD.type_effet), 0)
WHERE ID = OLD.id_tiers
  AND NOT EXISTS (SELECT 1 FROM DISABLED_TRIGGERS WHERE NAME = 'trg_EFFET_SOLDE_I');
GO

-- trg_REGLEMENT_I: a payment (MONTANT * SENS, SENS 1 in, -1 out) lowers TIERS.Solde of Code_Tiers
-- by that amount (the statement's "versement") and moves Compte.Solde of the account named in
-- REGLEMENT.Compte by it.
CREATE TRIGGER IF NOT EXISTS trg_REGLEMENT_I AFTER INSERT ON REGLEMENT FOR EACH ROW
UPDATE TIERS SET Solde = COALESCE(Solde, 0) - COALESCE(NEW.MONTANT, 0) * COALESCE(NEW.SENS, 0)
WHERE ID = NEW.Code_Tiers
  AND NOT EXISTS (SELECT 1 FROM DISABLED_TRIGGERS WHERE NAME = 'trg_REGLEMENT_I');
GO

CREATE TRIGGER IF NOT EXISTS trg_REGLEMENT_I_COMPTE AFTER INSERT ON REGLEMENT FOR EACH ROW
UPDATE Compte SET Solde = COALESCE(Solde, 0) + COALESCE(NEW.MONTANT, 0) * COALESCE(NEW.SENS, 0)
WHERE Libelle = NEW.Compte
  AND NOT EXISTS (SELECT 1 FROM DISABLED_TRIGGERS WHERE NAME = 'trg_REGLEMENT_I');
GO

CREATE TRIGGER IF NOT EXISTS trg_REGLEMENT_I_U AFTER UPDATE ON REGLEMENT FOR EACH ROW
UPDATE TIERS SET Solde = COALESCE(Solde, 0)
    + CASE WHEN ID = OLD.Code_Tiers THEN COALESCE(OLD.MONTANT, 0) * COALESCE(OLD.SENS, 0) ELSE 0 END
    - CASE WHEN ID = NEW.Code_Tiers THEN COALESCE(NEW.MONTANT, 0) * COALESCE(NEW.SENS, 0) ELSE 0 END
WHERE ID IN (OLD.Code_Tiers, NEW.Code_Tiers)
  AND NOT (COALESCE(OLD.Code_Tiers, 0) = COALESCE(NEW.Code_Tiers, 0) AND COALESCE(OLD.MONTANT, 0) = COALESCE(NEW.MONTANT, 0)
           AND COALESCE(OLD.SENS, 0) = COALESCE(NEW.SENS, 0))
  AND NOT EXISTS (SELECT 1 FROM DISABLED_TRIGGERS WHERE NAME = 'trg_REGLEMENT_I');
GO

CREATE TRIGGER IF NOT EXISTS trg_REGLEMENT_I_U_COMPTE AFTER UPDATE ON REGLEMENT FOR EACH ROW
UPDATE Compte SET Solde = COALESCE(Solde, 0)
    - CASE WHEN Libelle = OLD.Compte THEN COALESCE(OLD.MONTANT, 0) * COALESCE(OLD.SENS, 0) ELSE 0 END
    + CASE WHEN Libelle = NEW.Compte THEN COALESCE(NEW.MONTANT, 0) * COALESCE(NEW.SENS, 0) ELSE 0 END
WHERE Libelle IN (OLD.Compte, NEW.Compte)
  AND NOT (COALESCE(OLD.Compte, '') = COALESCE(NEW.Compte, '') AND COALESCE(OLD.MONTANT, 0) = COALESCE(NEW.MONTANT, 0)
           AND COALESCE(OLD.SENS, 0) = COALESCE(NEW.SENS, 0))
  AND NOT EXISTS (SELECT 1 FROM DISABLED_TRIGGERS WHERE NAME = 'trg_REGLEMENT_I');
GO

CREATE TRIGGER IF NOT EXISTS trg_REGLEMENT_I_D AFTER DELETE ON REGLEMENT FOR EACH ROW
UPDATE TIERS SET Solde = COALESCE(Solde, 0) + COALESCE(OLD.MONTANT, 0) * COALESCE(OLD.SENS, 0)
WHERE ID = OLD.Code_Tiers
  AND NOT EXISTS (SELECT 1 FROM DISABLED_TRIGGERS WHERE NAME = 'trg_REGLEMENT_I');
GO

CREATE TRIGGER IF NOT EXISTS trg_REGLEMENT_I_D_COMPTE AFTER DELETE ON REGLEMENT FOR EACH ROW
UPDATE Compte SET Solde = COALESCE(Solde, 0) - COALESCE(OLD.MONTANT, 0) * COALESCE(OLD.SENS, 0)
WHERE Libelle = OLD.Compte
  AND NOT EXISTS (SELECT 1 FROM DISABLED_TRIGGERS WHERE NAME = 'trg_REGLEMENT_I');
GO

-- trg_LIGNE_EFFET_STOCK_D: the upgrade leaves it disabled and Effet*.vb do its stock work, so it
-- is kept under its name only (ALTER/ENABLE/DISABLE TRIGGER find it) and does nothing, also when
-- ImportOldBDDForm enables it again.
CREATE TRIGGER IF NOT EXISTS trg_LIGNE_EFFET_STOCK_D AFTER INSERT ON LIGNE_EFFET FOR EACH ROW
SET @trg_LIGNE_EFFET_STOCK_D = NEW.ID;
GO

-- ============================================================ rows the program reads
INSERT INTO DISABLED_TRIGGERS ([NAME]) VALUES ('trg_LIGNE_EFFET_STOCK_D');

INSERT INTO EFFET_TYPE ([libelle], [OPERSTOCKSENS], [OPERSOLDESENS], [Type_operation], [observation]) VALUES
 (N'Bon de livraison', -1, 1, 'VENTE', N'Livraison au client'),
 (N'Bon de retour client', 1, -1, 'VENTE', N'Retour de marchandise du client'),
 (N'Facture de vente', 0, 0, 'VENTE', N'Facture des bons de livraison'),
 (N'Avoir sur vente', 0, 0, 'VENTE', N'Avoir sur facture de vente'),
 (N'Commande client', 0, 0, 'VENTE', N'Commande du client (quantité réservée)'),
 (N'Proforma de vente', 0, 0, 'VENTE', N'Facture proforma'),
 (N'Cession fournie', -1, 1, 'VENTE', N'Cession à une unité'),
 (N'Ordre de reparation', 0, 0, 'VENTE', N'Ordre de réparation'),
 (N'fiche de reception vehicule', 0, 0, 'VENTE', N'Réception de véhicule'),
 (N'Comptoir', -1, 1, 'VENTE', N'Vente au comptoir'),
 (N'preparation', -1, 0, 'VENTE', N'Ticket en préparation'),
 (N'Bon de reception', 1, -1, 'ACHAT', N'Réception du fournisseur'),
 (N'Bon de retour fournisseur', -1, 1, 'ACHAT', N'Retour de marchandise au fournisseur'),
 (N'Commande fournisseur', 0, 0, 'ACHAT', N'Commande au fournisseur'),
 (N'Facture achat', 0, 0, 'ACHAT', N'Facture du fournisseur'),
 (N'Avoir sur achat', 0, 0, 'ACHAT', N'Avoir du fournisseur'),
 (N'Demande de prix', 0, 0, 'ACHAT', N'Demande de prix au fournisseur'),
 (N'Cession recue', 1, -1, 'ACHAT', N'Cession reçue d''une unité'),
 (N'Bon de sortie', -1, 0, 'STOCK', N'Sortie exceptionnelle de stock'),
 (N'Bon de consommation', -1, 0, 'STOCK', N'Consommation interne'),
 (N'Bon de production', 1, 0, 'PRODUCTION', N'Production (entrée du produit fini)');

INSERT INTO Numerotation ([champs], [prefix], [sufix], [type], [EtatImpression]) VALUES
 (N'Bon de livraison', 1, CAST(YEAR(CURRENT_TIMESTAMP) AS CHAR(4)), 'BL', N'Bon de livraison.frx'),
 (N'Bon de retour client', 1, CAST(YEAR(CURRENT_TIMESTAMP) AS CHAR(4)), 'BRC', N'Bon de retour client.frx'),
 (N'Facture de vente', 1, CAST(YEAR(CURRENT_TIMESTAMP) AS CHAR(4)), 'FV', N'Facture de vente.frx'),
 (N'Avoir sur vente', 1, CAST(YEAR(CURRENT_TIMESTAMP) AS CHAR(4)), 'AV', N'Avoir sur vente.frx'),
 (N'Commande client', 1, CAST(YEAR(CURRENT_TIMESTAMP) AS CHAR(4)), 'CC', N'Commande client.frx'),
 (N'Proforma de vente', 1, CAST(YEAR(CURRENT_TIMESTAMP) AS CHAR(4)), 'PF', N'Proforma de vente.frx'),
 (N'Cession fournie', 1, CAST(YEAR(CURRENT_TIMESTAMP) AS CHAR(4)), 'CSF', N'Cession fournie.frx'),
 (N'Ordre de reparation', 1, CAST(YEAR(CURRENT_TIMESTAMP) AS CHAR(4)), 'OR', N'Ordre de reparation.frx'),
 (N'fiche de reception vehicule', 1, CAST(YEAR(CURRENT_TIMESTAMP) AS CHAR(4)), 'FRV', N'fiche de reception vehicule.frx'),
 (N'Comptoir', 1, CAST(YEAR(CURRENT_TIMESTAMP) AS CHAR(4)), 'CPT', N'TICKET.frx'),
 (N'preparation', 1, CAST(YEAR(CURRENT_TIMESTAMP) AS CHAR(4)), 'PRE', N'TICKET.frx'),
 (N'TICKET', 1, CAST(YEAR(CURRENT_TIMESTAMP) AS CHAR(4)), 'TK', N'TICKET.frx'),
 (N'Bon de reception', 1, CAST(YEAR(CURRENT_TIMESTAMP) AS CHAR(4)), 'BR', N'Bon de reception.frx'),
 (N'Bon de retour fournisseur', 1, CAST(YEAR(CURRENT_TIMESTAMP) AS CHAR(4)), 'BRF', N'Bon de retour fournisseur.frx'),
 (N'Commande fournisseur', 1, CAST(YEAR(CURRENT_TIMESTAMP) AS CHAR(4)), 'CF', N'Commande fournisseur.frx'),
 (N'Facture achat', 1, CAST(YEAR(CURRENT_TIMESTAMP) AS CHAR(4)), 'FA', N'Facture achat.frx'),
 (N'Avoir sur achat', 1, CAST(YEAR(CURRENT_TIMESTAMP) AS CHAR(4)), 'AA', N'Avoir sur achat.frx'),
 (N'Demande de prix', 1, CAST(YEAR(CURRENT_TIMESTAMP) AS CHAR(4)), 'DP', N'Demande de prix.frx'),
 (N'Cession recue', 1, CAST(YEAR(CURRENT_TIMESTAMP) AS CHAR(4)), 'CSR', N'Cession recue.frx'),
 (N'Bon de sortie', 1, CAST(YEAR(CURRENT_TIMESTAMP) AS CHAR(4)), 'BS', N'Bon de sortie.frx'),
 (N'Bon de consommation', 1, CAST(YEAR(CURRENT_TIMESTAMP) AS CHAR(4)), 'BCO', N'Bon de consommation.frx'),
 (N'Bon de production', 1, CAST(YEAR(CURRENT_TIMESTAMP) AS CHAR(4)), 'BP', N'Bon de production.frx'),
 (N'Bon de travail', 1, CAST(YEAR(CURRENT_TIMESTAMP) AS CHAR(4)), 'BT', N'Bon de travail.frx');

-- CDPAR 2 and 4-7 are read by number: 2 allows selling below zero stock; 4 is the column list of
-- the sale forms' article search (spliced into SELECT … FROM Stock), 5-7 give, column by column,
-- the decimals (-1: none), visibility (0/1) and width.
INSERT INTO PARAMETRES ([CDPAR], [DESIGPAR], [VALPAR], [INTITPAR], [VALPAR_BIT], [VALPAR_STRING]) VALUES
 (1, 'TTC precision', 2, N'Décimales des montants', 0, ''),
 (2, 'VENTE STOCK NEGATIF', 0, N'Autoriser la vente sans stock', 0, ''),
 (3, 'VENTE TTC', 0, N'Prix de vente TTC', 0, ''),
 (4, 'LISTE_PRODUIT_STOCKCOLONNES', 0, N'Colonnes de la recherche d''articles', 0,
     'ID,BARCODE,Reference,Libelle,Qt_Stock,prix_vente,prix_revendeur,prix_3,TVA,unite,carton,Qt_Palette,piece_carton,prix_achat_moyen,Type'),
 (5, 'LISTE_PRODUIT_NBRDECIMALE', 0, N'Décimales par colonne', 0, '-1,-1,-1,-1,2,2,2,2,2,-1,2,2,2,2,-1'),
 (6, 'LISTE_PRODUIT_VISIBLECOLONNES', 0, N'Colonnes visibles', 0, '0,1,1,1,1,1,1,1,1,1,0,0,0,0,0'),
 (7, 'LISTE_PRODUIT_LARGEUR_COL', 0, N'Largeur des colonnes', 0, '40,110,90,240,70,80,80,80,50,60,60,60,60,80,60'),
 (8, 'IMPRIMER TICKET', 0, N'Imprimer sans aperçu', 0, ''),
 (9, 'TICKETPRINTER', 0, N'Imprimante des tickets', 0, ''),
 (10, 'DIRECT_PAYEMENT', 0, N'Paiement direct au comptoir', 0, ''),
 (11, 'OPEN_DRAWER', 0, N'Ouvrir le tiroir-caisse', 0, ''),
 (12, 'DRAWER_SERIAL_PORT', 0, N'Port série du tiroir-caisse', 0, 'COM1'),
 (13, 'BARCODE DEFAULT', 0, N'Recherche par code-barres', 0, ''),
 (14, 'VIEW POS_FAV', 0, N'Favoris au point de vente', 1, ''),
 (15, 'DEFAULTMODEPAI', 0, N'Mode de paiement par défaut', 0, 'ESPECE'),
 (16, 'DEFAULTCOMPTE', 0, N'Compte par défaut', 0, 'Caisse'),
 (-1000, 'Qte precision', 2, '', 0, ''),
 (-1011, 'GLOBAL_PAYEMENT', 2, '2', 0, ''),
 (-1001, 'numero_bon_modifiable', 2, '', 0, ''),
 (25, 'Accepte CRedit TPV', 2, '', 0, ''),
 (26, 'Divers_products', 2, '', 0, '');

-- Admin holds every right; password: admin
INSERT INTO USERS ([Nom], [motdepasse], [fonction], [PEntreprise], [PNumerotation], [PUsersListe], [PUsersCreate], [PUsersEdit], [PUsersDelete],
    [PArticlesListe], [PArticlesCreate], [PArticlesEdit], [PArticlesDelete], [PFournisseursListe], [PFournisseursCreate], [PFournisseursEdit],
    [PFournisseursDelete], [PFournisseursEtat], [PClientsListe], [PClientsCreate], [PClientsEdit], [PClientsDelete], [PClientsEtat], [PORsListe],
    [PORCreate], [POREdit], [PReglementsListe], [PReglementsCreate], [PReglementsDelete], [PComptesListe], [PComptesCreate], [PComptesEdit],
    [PComptesDelete], [PAchatsListe], [PAchatsEtat], [PAchatsCreate], [PAchatsEdit], [PAchatsDelete], [PVentesListe], [PVentesEtat],
    [PVentesCreate], [PVentesEdit], [PVentesDelete], [PStatistiques], [PBonCommandeAdd], [PBonCommandeListe], [PProformaAdd], [PProformaListe],
    [PBonLivraisonAdd], [PBonLivraisonListe], [PFactureVenteAdd], [PFactureVenteListe], [PCessionVenteAdd], [PCessionVenteListe], [PSortieAdd],
    [PSortieListe], [PUnitesListe], [PUnitesCreate], [PUnitesEdit], [PUnitesDelete], [PUnitesEtat], [PComptoirConsulte], [PStockManagement],
    [PArticleTaille], [PArticleCouleur], [PArticleInventaireConsulte], [PArticleInventaireAdd], [PproductionConsulte], [PproductionAdd],
    [PproductionEdit], [PproductionDelete], [PproductionProduire])
VALUES ('Admin', 'admin', N'Administrateur', 1, 1, 1, 1, 1, 1,
    1, 1, 1, 1, 1, 1, 1,
    1, 1, 1, 1, 1, 1, 1, 1,
    1, 1, 1, 1, 1, 1, 1, 1,
    1, 1, 1, 1, 1, 1, 1, 1,
    1, 1, 1, 1, 1, 1, 1, 1,
    1, 1, 1, 1, 1, 1, 1,
    1, 1, 1, 1, 1, 1, 1, 1,
    1, 1, 1, 1, 1, 1,
    1, 1, 1);

INSERT INTO ENTREPRISE ([id], [Nom], [adresse], [RC], [IF], [AI], [NIS], [CB], [capital], [activite], [rib], [email], [siteweb], [tel], [fax])
VALUES (1, N'Mon Entreprise', '', '', '', '', '', '', '', N'Commerce', '', '', '', '', '');

INSERT INTO [APPLICATION] ([ID], [IDENTIFIANT], [VERSION], [RELEASE_DATE]) VALUES (1, '', '1.0', CAST(CURRENT_TIMESTAMP AS DATE));

INSERT INTO DEPOT ([DEPCODE], [DEPINTITULE], [DEPISPRINCIPAL], [DEPISACTIF], [DEPISINVENTAIRE], [DATECREATE], [DATEUPDATE], [DEPISBLOQUE], [DEPISSYSTEM]) VALUES
 ('DP', N'Dépôt principal', 1, 1, 0, CURRENT_TIMESTAMP, CURRENT_TIMESTAMP, 0, 0),
 ('CLIENT', N'Dépôt client', 0, 1, 0, CURRENT_TIMESTAMP, CURRENT_TIMESTAMP, 0, 1),
 ('FOURNISSEUR', N'Dépôt fournisseur', 0, 1, 0, CURRENT_TIMESTAMP, CURRENT_TIMESTAMP, 0, 1);

INSERT INTO Compte ([Libelle], [Solde], [date_creation], [STATE], [IsCashdrawer]) VALUES ('Caisse', 0, CURRENT_TIMESTAMP, 'closed', 1);

INSERT INTO INVENTAIRE_ENTETE VALUES (-100, CURRENT_TIMESTAMP, 'Reajustement', 1);

INSERT INTO FAVORIS ([FAVID], [FAVCODE], [LIBELLE]) VALUES
 (1, 'FAV1', 'Favoris 1'), (2, 'FAV2', 'Favoris 2'), (3, 'FAV3', 'Favoris 3'), (4, 'FAV4', 'Favoris 4'),
 (5, 'FAV5', 'Favoris 5'), (6, 'FAV6', 'Favoris 6'), (7, 'FAV7', ''), (8, 'FAV8', ''),
 (9, 'FAV9', ''), (10, 'FAV10', ''), (11, 'FAV11', ''), (12, 'FAV12', '');

-- 25 empty buttons per favourite group, as ParametresForm's "Réinitialiser" makes them.
INSERT INTO FAVPRODUCTBTN ([BTNID], [FAVID], [LIBELLE], [PRODID])
SELECT B.N, F.FAVID, '', ''
FROM FAVORIS AS F CROSS JOIN (SELECT 1 AS N UNION ALL SELECT 2 UNION ALL SELECT 3 UNION ALL SELECT 4 UNION ALL SELECT 5
    UNION ALL SELECT 6 UNION ALL SELECT 7 UNION ALL SELECT 8 UNION ALL SELECT 9 UNION ALL SELECT 10 UNION ALL SELECT 11
    UNION ALL SELECT 12 UNION ALL SELECT 13 UNION ALL SELECT 14 UNION ALL SELECT 15 UNION ALL SELECT 16 UNION ALL SELECT 17
    UNION ALL SELECT 18 UNION ALL SELECT 19 UNION ALL SELECT 20 UNION ALL SELECT 21 UNION ALL SELECT 22 UNION ALL SELECT 23
    UNION ALL SELECT 24 UNION ALL SELECT 25) AS B;

INSERT INTO Mode_Payement ([Libelle], [delai]) VALUES ('ESPECE', 0), ('CHEQUE', 0), ('A TERME', 30), ('VIREMENT', 0);

INSERT INTO TVA ([TVA]) VALUES (0), (9), (19);

INSERT INTO UNITE_MESURE ([CODE]) VALUES ('Unite'), ('Metre'), ('Kg'), ('gr'), ('Litre');
GO

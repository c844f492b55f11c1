-- Base PROSPER : les tables et colonnes que PontPROSPER lit et écrit, avec les types de ses
-- DataSets typés. A_TRANSFERER (CLIENTS, DEVISOPT, DOSSIERS8, FACTURES) et DEVISOPT.Id n'y sont
-- pas : le contrôle de structure (-str) les ajoute.

CREATE TABLE [BONSLIVRAISON] (
    [ADRESSE_1] nvarchar(40),
    [ADRESSE_2] nvarchar(40),
    [ADRESSE_3] nvarchar(40),
    [CODE_FOURNISSEUR] nvarchar(6),
    [CODE_POSTAL] nvarchar(5),
    [COMMENTAIRES] nvarchar(max),
    [DATE_LIVRAISON] nvarchar(10),
    [FACTURE] bit,
    [HEURE_LIVRAISON] nvarchar(2),
    [LIVRE] bit,
    [NB_EX_DERNIER_PAQUET] int,
    [NB_EX_PAR_PAQUET] int,
    [NUMERO_DU_BON] nvarchar(2) NOT NULL,
    [NUMERO_DU_DOSSIER] nvarchar(8) NOT NULL,
    [PAYS] nvarchar(20),
    [POIDS] int,
    [QTE_DEJA_LIVREE] int,
    [QUANTITE] int,
    [RAISON_SOCIALE] nvarchar(40),
    [RESTE_A_LIVRER] int,
    [VILLE] nvarchar(40),
    PRIMARY KEY ([NUMERO_DU_BON], [NUMERO_DU_DOSSIER])
)
GO

CREATE TABLE [BONS_COMMANDE] (
    [ADRESSE_1] nvarchar(40),
    [ADRESSE_1_LIVRAISON] nvarchar(40),
    [ADRESSE_2] nvarchar(40),
    [ADRESSE_2_LIVRAISON] nvarchar(40),
    [ADRESSE_3] nvarchar(40),
    [ADRESSE_3_LIVRAISON] nvarchar(40),
    [CODE_FOURNISSEUR] nvarchar(6),
    [CODE_GROUPE] nvarchar(1),
    [CODE_PERSONNEL_SIGNATAIRE] nvarchar(5),
    [CODE_POSTAL] nvarchar(5),
    [CODE_POSTAL_LIVRAISON] nvarchar(5),
    [CORPS] nvarchar(max),
    [DATE_DE_LIVRAISON] nvarchar(10),
    [DATE_DU_BON] nvarchar(10),
    [DATE_FACTURE] nvarchar(10),
    [FIXE_VARIABLE] nvarchar(1),
    [MONTANT] float,
    [MONTANT_NORMAL] float,
    [MONTANT_SUPP] float,
    [NUM_FACTURE] nvarchar(8),
    [NUMERO_DU_BON] nvarchar(8),
    [NUMERO_DU_DOSSIER] nvarchar(8),
    [RAISON_SOCIALE] nvarchar(40),
    [RAISON_SOCIALE_LIVRAISON] nvarchar(40),
    [VILLE] nvarchar(40),
    [VILLE_LIVRAISON] nvarchar(40),
    [NOM_TRAVAIL] nvarchar(25),
    [DATE_ARRIVEE] nvarchar(10),
    [DATE_ARRIVEE_COMPLEMENT] nvarchar(25),
    [NOTES] nvarchar(max),
    [DATE_DE_LIVRAISON_COMPLEMENT] nvarchar(25)
)
GO

CREATE TABLE [CGRCLI] (
    [NUM_CRITERE] nvarchar(1),
    [CODE_DE_REGROUPEMENT] nvarchar(2),
    [LIBELLE] nvarchar(30)
)
GO

CREATE TABLE [CGRPRO] (
    [NUM_CRITERE] nvarchar(1),
    [CODE_DE_REGROUPEMENT] nvarchar(2),
    [LIBELLE] nvarchar(30)
)
GO

CREATE TABLE [CLIENTS] (
    [ADRESSE1_FACTURATION] nvarchar(40),
    [ADRESSE2_FACTURATION] nvarchar(40),
    [ADRESSE3_FACTURATION] nvarchar(40),
    [ADRESSES_DE_LIVRAISON] nvarchar(max),
    [CESSION_CREANCES] bit,
    [CLE] nvarchar(2),
    [CODE] nvarchar(5),
    [CODE_BANQUE] nvarchar(5),
    [CODE_COMPTABLE] nvarchar(16),
    [CODE_GUICHET] nvarchar(5),
    [CODE_POSTAL_FACTURATION] nvarchar(5),
    [CODE_REGLEMENT] nvarchar(8),
    [CODE_REPRESENTANT] nvarchar(5),
    [CODE_TVA] nvarchar(20),
    [COMMENTAIRES] nvarchar(max),
    [CONTACTS] nvarchar(max),
    [CRITERE_DE_GROUPEMENT_1] nvarchar(1),
    [CRITERE_DE_GROUPEMENT_2] nvarchar(1),
    [CRITERE_DE_GROUPEMENT_3] nvarchar(1),
    [DATE_1] nvarchar(10),
    [DATE_2] nvarchar(10),
    [DIVERS] nvarchar(max),
    [DOMICILIATION_1] nvarchar(20),
    [DOMICILIATION_2] nvarchar(20),
    [E_MAIL] nvarchar(60),
    [ECART_MARGE_DEVIS] smallint,
    [EN_COURS_MAXI] int,
    [FLAG_ALERTE] nvarchar(1),
    [NUM_COMPTE] nvarchar(11),
    [PAYS] nvarchar(25),
    [PROSPECT] bit,
    [RAISON_SOCIALE_FACTURATION] nvarchar(40),
    [TAUX_DE_COMMISSION] float,
    [TELECOPIE] nvarchar(25),
    [TELEPHONE] nvarchar(25),
    [TRANSFERE_EN_COMPTA] bit,
    [VILLE_FACTURATION] nvarchar(40),
    [TAUX_REMISE] float,
    [SIRET] nvarchar(14),
    [OCTROI] bit,
    [TTC] bit,
    [COMPTE_IMPUTATION] nvarchar(3),
    [ADRESSE_FACTURATION] bit,
    [ADRESSE_TOUJOURS_FACTURER] bit,
    [ADRESSE_LIVRAISON] bit,
    [CODE_PAYS] nvarchar(5),
    [CODE_APE] nvarchar(10)
)
GO

CREATE TABLE [CODEREGL] (
    [CODE_REGLEMENT] nvarchar(8) NOT NULL,
    [COMMENTAIRE_SUR_FACT_1] nvarchar(40),
    [COMMENTAIRE_SUR_FACT_2] nvarchar(40),
    [DELAI_DE_REPORT] smallint,
    [LIBELLE] nvarchar(30),
    [NOMBRE_DE_JOURS] smallint,
    [REPORT_FIN_DE_MOIS] nvarchar(1),
    [CODE_EXTERNE] nvarchar(30),
    PRIMARY KEY ([CODE_REGLEMENT])
)
GO

CREATE TABLE [CONSO] (
    [DOSSIER] nvarchar(8),
    [FIXE_VARIABLE] nvarchar(1),
    [GROUPE] nvarchar(1),
    [JOUR] nvarchar(10),
    [MAGASIN] nvarchar(4),
    [PRIX_UNITAIRE] float,
    [QUANTITE_NORMALE] int,
    [QUANTITE_SUPPLEMENTAIRE] int,
    [LIBELLE] nvarchar(30),
    [CLE_DE_RESA] int,
    [REFERENCE] nvarchar(20),
    [NUMERO_AUTO] int IDENTITY(1,1) NOT NULL,
    PRIMARY KEY ([NUMERO_AUTO])
)
GO

CREATE TABLE [DEVISOPT] (
    [ADRESSE_1] nvarchar(40),
    [ADRESSE_2] nvarchar(40),
    [CODE_CLIENT] nvarchar(5),
    [CODE_DEVISEUR] nvarchar(5),
    [CODE_POSTAL] nvarchar(5),
    [CODE_PRODUIT] nvarchar(5),
    [CODE_USINE] nvarchar(4),
    [CONTACT] nvarchar(40),
    [CRITERE_1] nvarchar(2),
    [CRITERE_2] nvarchar(2),
    [CRITERE_3] nvarchar(2),
    [DATE_DU_DEVIS] nvarchar(10),
    [DATE_OUVERTURE_DOSSIER] nvarchar(10),
    [DELAI] nvarchar(10),
    [DETAIL_DU_DEVIS] nvarchar(max),
    [DETAIL_VARIANTE_1] nvarchar(max),
    [DETAIL_VARIANTE_2] nvarchar(max),
    [DETAIL_VARIANTE_3] nvarchar(max),
    [DETAIL_VARIANTE_4] nvarchar(max),
    [DETAIL_VARIANTE_5] nvarchar(max),
    [DETAIL_VARIANTE_6] nvarchar(max),
    [DEVISE] tinyint,
    [DONNEES_DIVERSES] nvarchar(max),
    [ECART_MARGE] smallint,
    [FORMAT_FINI_X] float,
    [FORMAT_FINI_Y] float,
    [LIBELLE_PRODUIT] nvarchar(30),
    [MARGE_GLOBALE] smallint,
    [MONTANT] float,
    [NOM_DU_REPRESENTANT] nvarchar(20),
    [NOTES] nvarchar(max),
    [NUMERO_DE_DEVIS] nvarchar(8),
    [NUMERO_DE_DOSSIER] nvarchar(8),
    [PRESENTATION] nvarchar(14),
    [PRIX_CONCURRENCE] float,
    [PRIX_POUR_QTE_SUPP] float,
    [QUANTITE_COMMANDEE] int,
    [QUANTITE_DEVISEE] int,
    [RAISON_SOCIALE] nvarchar(40),
    [REPERTOIRE_OPT] nvarchar(8),
    [REPRESENTANT] nvarchar(5),
    [TAUX_DE_COMMISSION] float,
    [TELECOPIE] nvarchar(15),
    [TELEPHONE] nvarchar(15),
    [TFAB1] nvarchar(1),
    [TFAB2] nvarchar(1),
    [TOTAL_A_TRANSMETTRE] float,
    [VILLE] nvarchar(40),
    [QUANTITE_SUPP] int,
    [DATE_TEMP] nvarchar(10),
    [LIBELLE_DEVIS_1] nvarchar(139),
    [LIBELLE_DEVIS_2] nvarchar(139),
    [LIBELLE_DEVIS_3] nvarchar(139),
    [ETAT] int,
    [TAUX_REMISE] float,
    [MONTANT_REMISE] float,
    [TOTAL_A_TRANSMETTRE_REMISE] float,
    [TEST] nvarchar(50),
    [VREF] nvarchar(50),
    [NREF] nvarchar(50),
    [DATE_MODIF] nvarchar(10)
)
GO

CREATE TABLE [DOSSIERS8] (
    [ACOMPTE] float,
    [CODE_CLIENT] nvarchar(5),
    [CODE_FABRICANT] nvarchar(5),
    [CODE_PRODUIT] nvarchar(5),
    [CODE_REPRESENTANT] nvarchar(5),
    [COUVERTURE_FRAIS] float,
    [DATE_1] nvarchar(10),
    [DATE_2] nvarchar(10),
    [DATE_3] nvarchar(10),
    [DATE_4] nvarchar(10),
    [DATE_CLOTURE] nvarchar(10),
    [DATE_LIVRAISON] nvarchar(10),
    [DATE_OUVERTURE] nvarchar(10),
    [DETAIL_DOSSIER] nvarchar(max),
    [FRAIS_COMM] float,
    [LIVRE] bit,
    [MARGE_BRUTE_DEVIS] float,
    [MONTANT_DEVISE] float,
    [NOTES] nvarchar(max),
    [NUMERO_DEVIS] nvarchar(8),
    [NUMERO_DOSSIER] nvarchar(8) NOT NULL,
    [NUMERO_DOSSIER_RAPPEL] nvarchar(8),
    [ORIGINE_DEVIS] nvarchar(1),
    [PLANIFIE] bit,
    [PROVENANCE_V7] bit,
    [QUANTITE] int,
    [RAISON_SOCIALE] nvarchar(40),
    [MARGE_COMMERCIALE_DEVIS] float,
    [CLE_DE_DOSSIER] int NOT NULL,
    [CLICHE_NUMERO] nvarchar(8),
    [CLICHE_INDICE] nvarchar(1),
    [CLICHE_CLE] int,
    [LIBELLE_1] nvarchar(139),
    [LIBELLE_2] nvarchar(139),
    [LIBELLE_3] nvarchar(139),
    PRIMARY KEY ([NUMERO_DOSSIER], [CLE_DE_DOSSIER])
)
GO

CREATE TABLE [FACTCLI] (
    [JOUR] nvarchar(10),
    [MONTANT] float,
    [NUM_DOSSIER] nvarchar(8),
    [NUM_FACTURE] nvarchar(8)
)
GO

CREATE TABLE [FACTURES] (
    [ACOMPTE] float,
    [ADRESSE_1] nvarchar(40),
    [ADRESSE_2] nvarchar(40),
    [ADRESSE_3] nvarchar(40),
    [CODE_CLIENT] nvarchar(5),
    [CODE_POSTAL] nvarchar(5),
    [CODE_PRODUIT] nvarchar(5),
    [CODE_REGLEMENT] nvarchar(8),
    [CODE_REPRESENTANT] nvarchar(5),
    [COMMENTAIRE_1] nvarchar(40),
    [COMMENTAIRE_2] nvarchar(40),
    [COMMENTAIRE_3] nvarchar(40),
    [CORPS] nvarchar(max),
    [CTVA1] nvarchar(1),
    [CTVA2] nvarchar(1),
    [CTVA3] nvarchar(1),
    [CTVA4] nvarchar(1),
    [CTVA5] nvarchar(1),
    [DATE_DE_REGLEMENT] nvarchar(10),
    [DATE_ECHEANCE] nvarchar(10),
    [FACTURE_EN_EUROS] bit,
    [FACTURE_SOLDEE] bit,
    [FLAG_BAREME] nvarchar(1),
    [FLAG_DIVERS] nvarchar(1),
    [HT1] float,
    [HT2] float,
    [HT3] float,
    [HT4] float,
    [HT5] float,
    [JOUR] nvarchar(10),
    [MONTANTS_REGROUPES] nvarchar(max),
    [NREF] nvarchar(40),
    [NUMERO_DE_DEVIS] nvarchar(8),
    [NUMERO_DE_DOSSIER] nvarchar(8),
    [NUMERO_DE_FACTURE] nvarchar(8) NOT NULL,
    [PAYS] nvarchar(25),
    [QUANTITES_PAR_DEVIS] nvarchar(max),
    [RAISON_SOCIALE] nvarchar(40),
    [TAUX_DE_COMMISSION] float,
    [TAUX_OCTROI] float,
    [TRANSFERT_COMPTA] bit,
    [TTC] float,
    [TYPE_PIECE] nvarchar(1),
    [VILLE] nvarchar(40),
    [VREF] nvarchar(40),
    [CLE_DE_FACTURE] int NOT NULL,
    [OCTROI] bit,
    [AVOIR_SUR_FACTURE] nvarchar(8),
    [TRANSFERT_FACTOR] bit,
    [EST_VERROU] nvarchar(1),
    PRIMARY KEY ([NUMERO_DE_FACTURE], [CLE_DE_FACTURE])
)
GO

CREATE TABLE [FACTURES_LIGNE] (
    [NUMERO_DE_FACTURE] nvarchar(8),
    [NUMERO_DE_LIGNE] int,
    [TAUX_REMISE] float,
    [MONTANT_REMISE] float,
    [CODE_REMISE] nvarchar(3),
    [DESIGNATION_COMPLEMENT] nvarchar(99),
    [REFERENCE_MATIERE_COMPLEMENT] nvarchar(1)
)
GO

CREATE TABLE [FJ] (
    [CODE_OPERATION] nvarchar(5),
    [CODE_PERSONNEL] nvarchar(5),
    [CODE_POSTE] nvarchar(2),
    [CODE_SECTION] nvarchar(4),
    [DOSSIER] nvarchar(8),
    [HEURE_DE_DEBUT] nvarchar(5),
    [HEURE_DE_FIN] nvarchar(5),
    [JOUR] nvarchar(10),
    [PU_MATIERE] float,
    [QUANTITE] int,
    [REFECTION] bit,
    [SUITE] bit,
    [SUPPLEMENT_CLIENT] bit,
    [TAUX_HORAIRE_SECTION] float,
    [TEMPS] float
)
GO

CREATE TABLE [IMPUTATION] (
    [CALCUL_COMMISSIONS] nvarchar(1),
    [CODE] nvarchar(3),
    [CODE_TVA] nvarchar(1),
    [COMPTE_ANALYTIQUE] nvarchar(16),
    [LIBELLE] nvarchar(25),
    [NUMERO_DE_COMPTE] nvarchar(10),
    [CODE_REMISE] nvarchar(3)
)
GO

CREATE TABLE [MATIERES] (
    [ALLEE] nvarchar(3),
    [CODE_FOURNISSEUR] nvarchar(6),
    [COMMENTAIRES] nvarchar(max),
    [CONDITIONNEMENT] int,
    [DATE_DE_MISE_A_JOUR_PU_GEST] nvarchar(10),
    [DATE_DU_DERNIER_MOUVEMENT] nvarchar(10),
    [DATE_INVENTAIRE] nvarchar(10),
    [FIXE_VARIABLE] nvarchar(1),
    [FORMAT_SENS_FIBRE] float,
    [FORMAT_SENS_TRAVERS] float,
    [GRAMMAGE] smallint,
    [GROUPE] nvarchar(1),
    [LIBELLE] nvarchar(30),
    [LIBELLE_UNITE_ACHAT] nvarchar(30),
    [MAGASIN] nvarchar(4),
    [NB_UNIT_GEST_UNIT_ACHAT] float,
    [NUM_DOSSIER_ORIGINE] nvarchar(8),
    [POIDS_UNITAIRE] float,
    [PRIX_AU_KG] float,
    [PRIX_DE_REVIENT] float,
    [PU_ACHAT] float,
    [PU_DE_GESTION] float,
    [REFERENCE_FOURNISSEUR] nvarchar(25),
    [REPERE] nvarchar(3),
    [STOCK_ACTUEL] int,
    [STOCK_MINIMUM] int,
    [TRAVEE] nvarchar(3),
    [UNITE_ACHAT] int,
    [REFERENCE] nvarchar(20),
    [EPAISSEUR] int
)
GO

CREATE TABLE [OPER] (
    [CODE_OPERATION] nvarchar(5),
    [CODE_SECTION] nvarchar(4),
    [FIXE_VARIABLE] nvarchar(1),
    [LIBELLE] nvarchar(30),
    [MAGASIN] nvarchar(4),
    [QUANTITE] int,
    [TEMPS_OU_QUANTITE_STANDARD] float,
    [UNITE] smallint,
    [CRITERE_DE_GROUPEMENT_1] nvarchar(1),
    [CRITERE_DE_GROUPEMENT_2] nvarchar(1),
    [CRITERE_DE_GROUPEMENT_3] nvarchar(1),
    [REFERENCE_MATIERE] nvarchar(20)
)
GO

CREATE TABLE [PARAMDIVERS] (
    [CHAPITRE] nvarchar(30),
    [CLE] nvarchar(30),
    [VALEUR] nvarchar(40)
)
GO

CREATE TABLE [PERSO] (
    [ACHETEUR] nvarchar(1),
    [CODE] nvarchar(5),
    [CONGES_PAYES] nvarchar(1),
    [DEVISEUR] nvarchar(1),
    [FABRICANT] nvarchar(1),
    [FONCTION] nvarchar(25),
    [NOM] nvarchar(20),
    [PRENOM] nvarchar(20),
    [PRIME_CONVENTIONNELLE] nvarchar(1),
    [PRODUCTIF] nvarchar(1),
    [SECTION_AFFECTATION] nvarchar(4),
    [TAUX_DE_CHARGE] int
)
GO

CREATE TABLE [PRODUITS] (
    [CODE] nvarchar(5),
    [CRITERE_DE_GROUPEMENT_1] nvarchar(1),
    [CRITERE_DE_GROUPEMENT_2] nvarchar(1),
    [CRITERE_DE_GROUPEMENT_3] nvarchar(1),
    [LIBELLE] nvarchar(47)
)
GO

CREATE TABLE [REGROUP] (
    [CODE_GROUPEMENT] nvarchar(2),
    [CODE_SECTION] nvarchar(4),
    [GROUPE_MATIERE] nvarchar(1),
    [GROUPE_SOUS_TRAITANT] nvarchar(1),
    [LIBELLE] nvarchar(22),
    [SECTION_ANALYTIQUE] nvarchar(25)
)
GO

CREATE TABLE [REGROUP_PR_LIEN] (
    [ID_PR] int,
    [CODE] nvarchar(10),
    [TYPE] int
)
GO

CREATE TABLE [REPRES] (
    [ADRESSE_1] nvarchar(40),
    [ADRESSE_2] nvarchar(40),
    [CODE] nvarchar(5),
    [CODE_POSTAL] nvarchar(5),
    [COMMISSION_SUR_DEVIS] nvarchar(1),
    [COMMISSION_SUR_DOSSIER] nvarchar(1),
    [E_MAIL] nvarchar(60),
    [NOM] nvarchar(20),
    [PORTABLE] nvarchar(25),
    [PRENOM] nvarchar(20),
    [RAISON_SOCIALE] nvarchar(40),
    [TAUX_DE_COMMISSION] smallint,
    [TAUX_DE_COUVERTURE_CHARGES] smallint,
    [TELECOPIE] nvarchar(14),
    [TELEPHONE] nvarchar(14),
    [VILLE] nvarchar(40)
)
GO

CREATE TABLE [SECTIONS] (
    [CODE] nvarchar(4),
    [LIBELLE] nvarchar(35),
    [MARGE] smallint,
    [PRODAUX] nvarchar(1),
    [TAUXATELIER] float,
    [TAUXHOR] float,
    [DOSSIER_VOLUPLAN] nvarchar(255),
    [FICHIER_VOLUPLAN] nvarchar(255)
)
GO

-- Base Reflex Client : les tables et colonnes que PontPROSPER lit et écrit, avec les types de
-- ses DataSets typés.

CREATE TABLE [crmk_categorie] (
    [id_env] tinyint,
    [cod_categorie] nvarchar(10),
    [lib_categorie] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmk_cl_zpar1] (
    [id_env] tinyint,
    [cod_cl_zpar1] nvarchar(3),
    [lib_cl_zpar1] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmk_commande] (
    [id_env] tinyint NOT NULL,
    [num_commande] nvarchar(10) NOT NULL,
    [lig_commande] smallint NOT NULL,
    [num_bloc_data] nvarchar(5),
    [annule] smallint,
    [date_maj_record] datetime,
    [facture_avoir] nvarchar(1),
    [cod_societe] nvarchar(10),
    [date_commande] datetime,
    [reference_client] nvarchar(15),
    [reference_liaison] nvarchar(15),
    [cod_type_commande] nvarchar(10),
    [cod_mode_reglem] nvarchar(10),
    [cod_echeance] nvarchar(10),
    [lib_ent_commande] nvarchar(50),
    [cod_zone_param_c1] nvarchar(3),
    [cod_famille] nvarchar(10),
    [cod_sous_famille] nvarchar(10),
    [cod_produit] nvarchar(15),
    [lib_lig_commande] nvarchar(50),
    [cod_commercial] nvarchar(10),
    [cod_suivi_affaire] nvarchar(10),
    [cod_stat_1] nvarchar(10),
    [cod_stat_2] nvarchar(10),
    [cod_stat_3] nvarchar(10),
    [cod_stat_4] nvarchar(10),
    [date_liv_souhaitee] datetime,
    [date_liv_confirmee] datetime,
    [commande_soldee] tinyint,
    [prix_vente_dev] decimal(18,4),
    [cod_devise] nvarchar(3),
    [cod_unite_vente] nvarchar(3),
    [taux_remise] decimal(18,4),
    [taux_escompte] decimal(18,4),
    [mtt_cde_brut_dev] decimal(18,4),
    [mtt_cde_rist_dev] decimal(18,4),
    [mtt_cde_net_dev] decimal(18,4),
    [qte_commandee] decimal(18,4),
    [qte_livree] decimal(18,4),
    [qte_facturee] decimal(18,4),
    [qte_retournee] decimal(18,4),
    [mtt_cde_brut] decimal(18,4),
    [mtt_cde_rist] decimal(18,4),
    [mtt_cde_net] decimal(18,4),
    [mtt_liv_brut] decimal(18,4),
    [mtt_liv_rist] decimal(18,4),
    [mtt_liv_net] decimal(18,4),
    [mtt_fac_brut] decimal(18,4),
    [mtt_fac_rist] decimal(18,4),
    [mtt_fac_net] decimal(18,4),
    [mtt_ret_brut] decimal(18,4),
    [mtt_ret_rist] decimal(18,4),
    [mtt_ret_net] decimal(18,4),
    [poids_uni_brut] decimal(18,4),
    [poids_uni_net] decimal(18,4),
    [surface_uni_brute] decimal(18,4),
    [surface_uni_nette] decimal(18,4),
    [cod_pays] nvarchar(2),
    [cod_postal_fr] nvarchar(6),
    [cod_sect_geo] nvarchar(10),
    [cod_sect_activite] nvarchar(10),
    [cod_categorie] nvarchar(10),
    [cod_cl_zpar1] nvarchar(3),
    [cod_naf] nvarchar(6),
    [qte_reste_a_liv] decimal(18,4),
    [qte_reste_a_fac] decimal(18,4),
    [mtt_rsta_liv_brut] decimal(18,4),
    [mtt_rsta_liv_rist] decimal(18,4),
    [mtt_rsta_liv_net] decimal(18,4),
    [mtt_rsta_fac_brut] decimal(18,4),
    [mtt_rsta_fac_rist] decimal(18,4),
    [mtt_rsta_fac_net] decimal(18,4),
    [cod_groupe_erp] nvarchar(10),
    [cde_commerciale] tinyint,
    [cde_production] tinyint,
    [axe_conf_1] nvarchar(50),
    [axe_conf_2] nvarchar(50),
    [axe_conf_3] nvarchar(50),
    [axe_conf_4] nvarchar(50),
    [axe_conf_5] nvarchar(50),
    [mesure_conf_1] decimal(18,4),
    [mesure_conf_2] decimal(18,4),
    [mesure_conf_3] decimal(18,4),
    [mesure_conf_4] decimal(18,4),
    [mesure_conf_5] decimal(18,4),
    [cod_societe_fac] nvarchar(10),
    [cod_pays_fac] nvarchar(2),
    [cod_postal_fr_fac] nvarchar(6),
    [cod_sect_geo_fac] nvarchar(3),
    [cod_societe_liv] nvarchar(10),
    [cod_pays_liv] nvarchar(2),
    [cod_postal_fr_liv] nvarchar(6),
    [cod_sect_geo_liv] nvarchar(3),
    [cod_commercial_cli] nvarchar(3),
    [cod_qualite_mat] nvarchar(15),
    [cod_fam_qual] nvarchar(3),
    [cod_sous_fam_qual] nvarchar(3),
    [ref_prod_client] nvarchar(20),
    [lib_prod_client] nvarchar(40),
    [qte_lancee] decimal(18,4),
    [qte_fabriquee] decimal(18,4),
    [qte_reste_a_fab] decimal(18,4),
    [fabrication_soldee] smallint,
    [mtt_prx_revient] decimal(18,4),
    [cod_amalgame] nvarchar(3),
    [date_histo] datetime,
    [date_cloture] datetime,
    [dossier_histo] tinyint,
    [dossier_clos] tinyint,
    PRIMARY KEY ([id_env], [num_commande], [lig_commande])
)
GO

CREATE TABLE [crmk_commande_2] (
    [id_env] tinyint NOT NULL,
    [num_commande] nvarchar(10) NOT NULL,
    [lig_commande] smallint NOT NULL,
    [num_bloc_data] nvarchar(5),
    [annule] smallint,
    [date_maj_record] datetime,
    [mesure_erp_001] decimal(18,4),
    [mesure_erp_002] decimal(18,4),
    [mesure_erp_003] decimal(18,4),
    [mesure_erp_004] decimal(18,4),
    [mesure_erp_005] decimal(18,4),
    [mesure_erp_006] decimal(18,4),
    [mesure_erp_007] decimal(18,4),
    [mesure_erp_008] decimal(18,4),
    [mesure_erp_009] decimal(18,4),
    [mesure_erp_010] decimal(18,4),
    [mesure_erp_011] decimal(18,4),
    [mesure_erp_012] decimal(18,4),
    [mesure_erp_013] decimal(18,4),
    [mesure_erp_014] decimal(18,4),
    [mesure_erp_015] decimal(18,4),
    [mesure_erp_016] decimal(18,4),
    [mesure_erp_017] decimal(18,4),
    [mesure_erp_018] decimal(18,4),
    [mesure_erp_019] decimal(18,4),
    [mesure_erp_020] decimal(18,4),
    [mesure_erp_021] decimal(18,4),
    [mesure_erp_022] decimal(18,4),
    [mesure_erp_023] decimal(18,4),
    [mesure_erp_024] decimal(18,4),
    [mesure_erp_025] decimal(18,4),
    [mesure_erp_026] decimal(18,4),
    [mesure_erp_027] decimal(18,4),
    [mesure_erp_028] decimal(18,4),
    [mesure_erp_029] decimal(18,4),
    [mesure_erp_030] decimal(18,4),
    [mesure_erp_031] decimal(18,4),
    [mesure_erp_032] decimal(18,4),
    [mesure_erp_033] decimal(18,4),
    [mesure_erp_034] decimal(18,4),
    [mesure_erp_035] decimal(18,4),
    [mesure_erp_036] decimal(18,4),
    [mesure_erp_037] decimal(18,4),
    [mesure_erp_038] decimal(18,4),
    [mesure_erp_039] decimal(18,4),
    [mesure_erp_040] decimal(18,4),
    [mesure_erp_041] decimal(18,4),
    [mesure_erp_042] decimal(18,4),
    [mesure_erp_043] decimal(18,4),
    [mesure_erp_044] decimal(18,4),
    [mesure_erp_045] decimal(18,4),
    [mesure_erp_046] decimal(18,4),
    [mesure_erp_047] decimal(18,4),
    [mesure_erp_048] decimal(18,4),
    [mesure_erp_049] decimal(18,4),
    [mesure_erp_050] decimal(18,4),
    [mesure_erp_051] decimal(18,4),
    [mesure_erp_052] decimal(18,4),
    [mesure_erp_053] decimal(18,4),
    [mesure_erp_054] decimal(18,4),
    [mesure_erp_055] decimal(18,4),
    [mesure_erp_056] decimal(18,4),
    [mesure_erp_057] decimal(18,4),
    [mesure_erp_058] decimal(18,4),
    [mesure_erp_059] decimal(18,4),
    [mesure_erp_060] decimal(18,4),
    [mesure_erp_061] decimal(18,4),
    [mesure_erp_062] decimal(18,4),
    [mesure_erp_063] decimal(18,4),
    [mesure_erp_064] decimal(18,4),
    [mesure_erp_065] decimal(18,4),
    [mesure_erp_066] decimal(18,4),
    [mesure_erp_067] decimal(18,4),
    [mesure_erp_068] decimal(18,4),
    [mesure_erp_069] decimal(18,4),
    [mesure_erp_070] decimal(18,4),
    [mesure_erp_071] decimal(18,4),
    [mesure_erp_072] decimal(18,4),
    [mesure_erp_073] decimal(18,4),
    [mesure_erp_074] decimal(18,4),
    [mesure_erp_075] decimal(18,4),
    [mesure_erp_076] decimal(18,4),
    [mesure_erp_077] decimal(18,4),
    [mesure_erp_078] decimal(18,4),
    [mesure_erp_079] decimal(18,4),
    [mesure_erp_080] decimal(18,4),
    [mesure_erp_081] decimal(18,4),
    [mesure_erp_082] decimal(18,4),
    [mesure_erp_083] decimal(18,4),
    [mesure_erp_084] decimal(18,4),
    [mesure_erp_085] decimal(18,4),
    [mesure_erp_086] decimal(18,4),
    [mesure_erp_087] decimal(18,4),
    [mesure_erp_088] decimal(18,4),
    [mesure_erp_089] decimal(18,4),
    [mesure_erp_090] decimal(18,4),
    [mesure_erp_091] decimal(18,4),
    [mesure_erp_092] decimal(18,4),
    [mesure_erp_093] decimal(18,4),
    [mesure_erp_094] decimal(18,4),
    [mesure_erp_095] decimal(18,4),
    [mesure_erp_096] decimal(18,4),
    [mesure_erp_097] decimal(18,4),
    [mesure_erp_098] decimal(18,4),
    [mesure_erp_099] decimal(18,4),
    [mesure_erp_100] decimal(18,4),
    PRIMARY KEY ([id_env], [num_commande], [lig_commande])
)
GO

CREATE TABLE [crmk_commercial] (
    [id_env] tinyint,
    [cod_commercial] nvarchar(10),
    [lib_commercial] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmk_devis] (
    [id_env] tinyint NOT NULL,
    [num_devis] nvarchar(10) NOT NULL,
    [lig_devis] smallint NOT NULL,
    [num_bloc_data] nvarchar(5),
    [annule] tinyint,
    [date_maj_record] datetime,
    [num_affaire] nvarchar(10),
    [lig_affaire] smallint,
    [lib_affaire] nvarchar(50),
    [cod_societe] nvarchar(10),
    [reference_client] nvarchar(20),
    [cod_type_produit] nvarchar(10),
    [cod_produit] nvarchar(15),
    [lib_devis_1] nvarchar(50),
    [lib_devis_2] nvarchar(50),
    [zone_param_znum1] int,
    [zone_param_znum2] decimal(18,4),
    [zone_param_znum3] decimal(18,4),
    [date_modification] datetime,
    [date_fin_validite] datetime,
    [date_decision] datetime,
    [date_edition] datetime,
    [date_remise_prix] datetime,
    [date_commande] datetime,
    [num_dossier] nvarchar(12),
    [cod_deviseur] nvarchar(10),
    [cod_commercial] nvarchar(10),
    [cod_fabricant] nvarchar(10),
    [cod_suivi_affaire] nvarchar(10),
    [cod_etat_dev] nvarchar(10),
    [cod_motif_eta_dev] nvarchar(10),
    [cod_devise] nvarchar(3),
    [cod_remise_prix] nvarchar(10),
    [cod_unite_plus] nvarchar(3),
    [qte_devisee] decimal(18,4),
    [qte_remise_prix] decimal(18,4),
    [qte_unite_plus] decimal(18,4),
    [p_rev_matiere] decimal(18,4),
    [p_rev_fabrication] decimal(18,4),
    [p_rev_sous_trait] decimal(18,4),
    [p_rev_port] decimal(18,4),
    [p_rev_frais] decimal(18,4),
    [p_ven_matiere] decimal(18,4),
    [p_ven_fabrication] decimal(18,4),
    [p_ven_sous_trait] decimal(18,4),
    [p_ven_port] decimal(18,4),
    [p_ven_marge_sup] decimal(18,4),
    [p_rev_total] decimal(18,4),
    [p_ven_total] decimal(18,4),
    [p_remis_total] decimal(18,4),
    [p_negocie_total] decimal(18,4),
    [p_remis_qrp] decimal(18,4),
    [p_negocie_qrp] decimal(18,4),
    [marge_brute] decimal(18,4),
    [marge_ciale] decimal(18,4),
    [p_ven_qplus] decimal(18,4),
    [p_remis_qplus] decimal(18,4),
    [p_negocie_qplus] decimal(18,4),
    [p_rev_frais1] decimal(18,4),
    [p_ven_frais1] decimal(18,4),
    [p_remis_frais1] decimal(18,4),
    [p_negocie_frais1] decimal(18,4),
    [p_rev_frais2] decimal(18,4),
    [p_ven_frais2] decimal(18,4),
    [p_remis_frais2] decimal(18,4),
    [p_negocie_frais2] decimal(18,4),
    [mtt_commission] decimal(18,4),
    [cod_pays] nvarchar(2),
    [cod_postal_fr] nvarchar(6),
    [cod_sect_geo] nvarchar(10),
    [cod_sect_activite] nvarchar(10),
    [cod_categorie] nvarchar(10),
    [cod_cl_zpar1] nvarchar(3),
    [cod_naf] nvarchar(6),
    [devis_accepte] tinyint,
    [cod_groupe_erp] nvarchar(10),
    [representatif] tinyint,
    [renouvellement] tinyint,
    [axe_conf_1] nvarchar(50),
    [axe_conf_2] nvarchar(50),
    [axe_conf_3] nvarchar(50),
    [axe_conf_4] nvarchar(50),
    [axe_conf_5] nvarchar(50),
    [mesure_conf_1] decimal(18,4),
    [mesure_conf_2] decimal(18,4),
    [mesure_conf_3] decimal(18,4),
    [mesure_conf_4] decimal(18,4),
    [mesure_conf_5] decimal(18,4),
    [cod_commercial_cli] nvarchar(3),
    PRIMARY KEY ([id_env], [num_devis], [lig_devis])
)
GO

CREATE TABLE [crmk_devise] (
    [id_env] tinyint,
    [cod_devise] nvarchar(3),
    [lib_devise] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmk_deviseur] (
    [id_env] tinyint,
    [cod_deviseur] nvarchar(10),
    [lib_deviseur] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmk_echeance] (
    [id_env] tinyint,
    [cod_echeance] nvarchar(10),
    [lib_echeance] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmk_etat_dev] (
    [id_env] tinyint,
    [cod_etat_dev] nvarchar(10),
    [lib_etat_dev] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmk_fabricant] (
    [id_env] tinyint,
    [cod_fabricant] nvarchar(10),
    [lib_fabricant] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmk_facture] (
    [id_env] tinyint NOT NULL,
    [num_facture] nvarchar(10) NOT NULL,
    [lig_facture] smallint NOT NULL,
    [num_bloc_data] nvarchar(5),
    [date_maj_record] datetime,
    [facture_avoir] nvarchar(1),
    [cod_societe] nvarchar(10),
    [date_facture] datetime,
    [cod_mode_reglem] nvarchar(10),
    [cod_echeance] nvarchar(10),
    [date_echeance] datetime,
    [cod_suivi_affaire] nvarchar(10),
    [num_commande] nvarchar(10),
    [lig_commande] smallint,
    [cod_famille] nvarchar(10),
    [cod_sous_famille] nvarchar(10),
    [cod_produit] nvarchar(15),
    [lib_lig_commande] nvarchar(50),
    [cod_commercial] nvarchar(10),
    [cod_stat_1] nvarchar(10),
    [cod_stat_2] nvarchar(10),
    [cod_stat_3] nvarchar(10),
    [cod_stat_4] nvarchar(10),
    [cod_devise] nvarchar(3),
    [prix_vente_dev] decimal(18,4),
    [cod_unite_vente] nvarchar(3),
    [taux_remise] decimal(18,4),
    [taux_escompte] decimal(18,4),
    [mtt_fac_brut_dev] decimal(18,4),
    [mtt_fac_rist_dev] decimal(18,4),
    [mtt_fac_net_dev] decimal(18,4),
    [qte_facturee] decimal(18,4),
    [mtt_fac_brut] decimal(18,4),
    [mtt_fac_rist] decimal(18,4),
    [mtt_fac_net] decimal(18,4),
    [poids_uni_brut] decimal(18,4),
    [poids_uni_net] decimal(18,4),
    [surface_uni_brute] decimal(18,4),
    [surface_uni_nette] decimal(18,4),
    [cod_pays] nvarchar(2),
    [cod_postal_fr] nvarchar(6),
    [cod_sect_geo] nvarchar(10),
    [cod_sect_activite] nvarchar(10),
    [cod_categorie] nvarchar(10),
    [cod_cl_zpar1] nvarchar(3),
    [cod_naf] nvarchar(6),
    [cod_zone_param_c1] nvarchar(3),
    [mtt_base_commis] decimal(18,4),
    [mtt_commission] decimal(18,4),
    [cod_groupe_erp] nvarchar(10),
    [axe_conf_1] nvarchar(50),
    [axe_conf_2] nvarchar(50),
    [axe_conf_3] nvarchar(50),
    [axe_conf_4] nvarchar(50),
    [axe_conf_5] nvarchar(50),
    [mesure_conf_1] decimal(18,4),
    [mesure_conf_2] decimal(18,4),
    [mesure_conf_3] decimal(18,4),
    [mesure_conf_4] decimal(18,4),
    [mesure_conf_5] decimal(18,4),
    [cod_societe_fac] nvarchar(10),
    [cod_pays_fac] nvarchar(2),
    [cod_postal_fr_fac] nvarchar(6),
    [cod_sect_geo_fac] nvarchar(3),
    [cod_commercial_cli] nvarchar(3),
    [cod_qualite_mat] nvarchar(15),
    [cod_fam_qual] nvarchar(3),
    [cod_sous_fam_qual] nvarchar(3),
    [ref_prod_client] nvarchar(20),
    [lib_prod_client] nvarchar(40),
    PRIMARY KEY ([id_env], [num_facture], [lig_facture])
)
GO

CREATE TABLE [crmk_famille] (
    [id_env] tinyint,
    [cod_famille] nvarchar(10),
    [lib_famille] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmk_groupe_erp] (
    [id_env] tinyint,
    [cod_groupe_erp] nvarchar(10),
    [lib_groupe_erp] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmk_mode_reglem] (
    [id_env] tinyint,
    [cod_mode_reglem] nvarchar(10),
    [lib_mode_reglem] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmk_motif_eta_dev] (
    [id_env] tinyint,
    [cod_motif_eta_dev] nvarchar(10),
    [lib_motif_eta_dev] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmk_produit] (
    [id_env] tinyint,
    [cod_produit] nvarchar(15),
    [lib_produit] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmk_remise_prix] (
    [id_env] tinyint,
    [cod_remise_prix] nvarchar(10),
    [lib_remise_prix] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmk_sect_activite] (
    [id_env] tinyint,
    [cod_sect_activite] nvarchar(10),
    [lib_sect_activite] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmk_sect_geo] (
    [id_env] tinyint,
    [cod_sect_geo] nvarchar(10),
    [lib_sect_geo] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmk_societe] (
    [id_env] tinyint NOT NULL,
    [cod_societe] nvarchar(10) NOT NULL,
    [lib_societe] nvarchar(50),
    [date_maj_record] datetime,
    PRIMARY KEY ([id_env], [cod_societe])
)
GO

CREATE TABLE [crmk_sous_famille] (
    [id_env] tinyint,
    [cod_famille] nvarchar(10),
    [cod_sous_famille] nvarchar(10),
    [lib_sous_famille] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmk_stat_1] (
    [id_env] tinyint,
    [cod_stat_1] nvarchar(10),
    [lib_stat_1] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmk_stat_2] (
    [id_env] tinyint,
    [cod_stat_2] nvarchar(10),
    [lib_stat_2] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmk_stat_3] (
    [id_env] tinyint,
    [cod_stat_3] nvarchar(10),
    [lib_stat_3] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmk_stat_4] (
    [id_env] tinyint,
    [cod_stat_4] nvarchar(10),
    [lib_stat_4] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmk_suivi_affaire] (
    [id_env] tinyint,
    [cod_suivi_affaire] nvarchar(10),
    [lib_suivi_affaire] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmk_type_commande] (
    [id_env] tinyint,
    [cod_type_commande] nvarchar(10),
    [lib_type_commande] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmk_type_produit] (
    [id_env] tinyint,
    [cod_type_produit] nvarchar(10),
    [lib_type_produit] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmk_unite_plus] (
    [id_env] tinyint,
    [cod_unite_plus] nvarchar(3),
    [lib_unite_plus] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmk_unite_vente] (
    [id_env] tinyint,
    [cod_unite_vente] nvarchar(3),
    [lib_unite_vente] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmk_zone_param_c1] (
    [id_env] tinyint,
    [cod_zone_param_c1] nvarchar(3),
    [lib_zone_param_c1] nvarchar(50),
    [date_maj_record] datetime
)
GO

CREATE TABLE [crmp_naf] (
    [cod_naf] nvarchar(6)
)
GO

CREATE TABLE [crms_registre] (
    [cle] nvarchar(50),
    [valeur] nvarchar(255)
)
GO

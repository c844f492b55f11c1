Option Compare Text
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_edtTransfert
    Inherits Reflex.mdiFrmEdtData

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ongletprinc = New Reflex.Onglet
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Tableau2 = New Reflex.Tableau
        Me.zdtpr_date_fin_up = New Reflex.ZoneDeTexte
        Me.dtpr_reference_affectation = New Reflex.ETQ_Image
        Me.ongletprinc.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Tableau2.SuspendLayout()
        CType(Me.dtpr_reference_affectation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ongletprinc
        '
        Me.ongletprinc.Controls.Add(Me.TabPage1)
        Me.ongletprinc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ongletprinc.Location = New System.Drawing.Point(0, 0)
        Me.ongletprinc.Name = "ongletprinc"
        Me.ongletprinc.SelectedIndex = 0
        Me.ongletprinc.Size = New System.Drawing.Size(292, 86)
        Me.ongletprinc.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Tableau2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(284, 60)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Transfert"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Tableau2
        '
        Me.Tableau2.Controls.Add(Me.zdtpr_date_fin_up)
        Me.Tableau2.Controls.Add(Me.dtpr_reference_affectation)
        Me.Tableau2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tableau2.Location = New System.Drawing.Point(0, 0)
        Me.Tableau2.Name = "Tableau2"
        Me.Tableau2.Size = New System.Drawing.Size(284, 60)
        Me.Tableau2.TabIndex = 0
        '
        'zdtpr_date_fin_up
        '
        Me.zdtpr_date_fin_up.Location = New System.Drawing.Point(12, 20)
        Me.zdtpr_date_fin_up.Name = "zdtpr_date_fin_up"
        Me.zdtpr_date_fin_up.Size = New System.Drawing.Size(100, 20)
        Me.zdtpr_date_fin_up.TabIndex = 0
        '
        'dtpr_reference_affectation
        '
        Me.dtpr_reference_affectation.Location = New System.Drawing.Point(118, 20)
        Me.dtpr_reference_affectation.Name = "dtpr_reference_affectation"
        Me.dtpr_reference_affectation.Size = New System.Drawing.Size(20, 20)
        Me.dtpr_reference_affectation.TabIndex = 1
        Me.dtpr_reference_affectation.TabStop = False
        '
        'Frm_edtTransfert
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 86)
        Me.Controls.Add(Me.ongletprinc)
        Me.Name = "Frm_edtTransfert"
        Me.Text = "Transfert PROSPER"
        Me.ongletprinc.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Tableau2.ResumeLayout(False)
        Me.Tableau2.PerformLayout()
        CType(Me.dtpr_reference_affectation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Tableau2 As Reflex.Tableau
    Friend WithEvents Libellé13 As Reflex.Libellé
    Friend WithEvents Libellé14 As Reflex.Libellé
    Friend WithEvents Libellé15 As Reflex.Libellé
    Friend WithEvents Libellé16 As Reflex.Libellé
    Friend WithEvents Libellé17 As Reflex.Libellé
    Friend WithEvents Libellé18 As Reflex.Libellé
    Friend WithEvents Libellé1 As Reflex.Libellé
    Friend WithEvents Libellé2 As Reflex.Libellé
    Friend WithEvents Libellé3 As Reflex.Libellé
    Friend WithEvents Libellé4 As Reflex.Libellé
    Friend WithEvents Onglet4 As Reflex.Onglet
    Friend WithEvents Libellé25 As Reflex.Libellé
    Friend WithEvents Groupe2 As Reflex.Groupe
    Friend WithEvents Tableau1 As Reflex.Tableau
    Friend WithEvents cmbheure_debut As Reflex.ListeDeroulante
    Friend WithEvents Libellé6 As Reflex.Libellé
    Friend WithEvents Libellé7 As Reflex.Libellé
    Friend WithEvents Libellé8 As Reflex.Libellé
    Friend WithEvents cmbheure_fin As Reflex.ListeDeroulante
    Friend WithEvents cmbheure_limite As Reflex.ListeDeroulante
    Friend WithEvents txtduree_finale As Reflex.Etiquette
    Friend WithEvents Libellé9 As Reflex.Libellé
    Friend WithEvents Libellé10 As Reflex.Libellé
    Friend WithEvents Libellé11 As Reflex.Libellé
    Friend WithEvents txtlicenciement As Reflex.Etiquette
    Friend WithEvents Libellé19 As Reflex.Libellé
    Friend WithEvents Libellé20 As Reflex.Libellé
    Friend WithEvents Libellé21 As Reflex.Libellé
    Friend WithEvents Libellé23 As Reflex.Libellé
    Friend WithEvents txtdeplacement As Reflex.Etiquette
    Friend WithEvents txtheure_complementaire As Reflex.Etiquette
    Friend WithEvents Libellé24 As Reflex.Libellé
    Friend WithEvents Etiquette2 As Reflex.Etiquette
    Friend WithEvents Libellé26 As Reflex.Libellé
    Friend WithEvents txtog_pkalt As Reflex.ZoneDeTexte
    Friend WithEvents Libellé27 As Reflex.Libellé
    Friend WithEvents TxtOG_CodAlt As Reflex.Etiquette
    Friend WithEvents Libellé28 As Reflex.Libellé
    Friend WithEvents TxtOG_LibOG As Reflex.Etiquette
    Friend WithEvents Libellé29 As Reflex.Libellé
    Friend WithEvents txtes_pkalt As Reflex.ZoneDeTexte
    Friend WithEvents Libellé30 As Reflex.Libellé
    Friend WithEvents Libellé31 As Reflex.Libellé
    Friend WithEvents TxtES_CodAlt As Reflex.Etiquette
    Friend WithEvents Libellé32 As Reflex.Libellé
    Friend WithEvents TxtES_LibES As Reflex.Etiquette
    Friend WithEvents Libellé33 As Reflex.Libellé
    Friend WithEvents txtmo_codalt As Reflex.Etiquette
    Friend WithEvents Libellé34 As Reflex.Libellé
    Friend WithEvents txtmo_libmotif As Reflex.Etiquette
    Friend WithEvents Libellé35 As Reflex.Libellé
    Friend WithEvents txtmo_cod_nature As Reflex.Etiquette
    Friend WithEvents Libellé37 As Reflex.Libellé
    Friend WithEvents TxtMO_LibNature As Reflex.Etiquette
    Friend WithEvents Libellé36 As Reflex.Libellé
    Friend WithEvents txtTS_CodAlt As Reflex.Etiquette
    Friend WithEvents Libellé38 As Reflex.Libellé
    Friend WithEvents TxtTS_LibTS As Reflex.Etiquette
    Friend WithEvents lbllibellé12 As Reflex.Libellé
    Friend WithEvents txtca_codalt As Reflex.ZoneDeTexte
    Friend WithEvents txtca_libelle As Reflex.Etiquette
    Friend WithEvents Libellé39 As Reflex.Libellé
    Friend WithEvents Libellé40 As Reflex.Libellé
    Friend WithEvents Libellé41 As Reflex.Libellé
    Friend WithEvents txtff_codalt As Reflex.ZoneDeTexte
    Friend WithEvents Libellé42 As Reflex.Libellé
    Friend WithEvents txtff_libelle As Reflex.Etiquette
    Friend WithEvents txtreference As Reflex.ZoneDeTexte
    Friend WithEvents Libellé43 As Reflex.Libellé
    Friend WithEvents Libellé44 As Reflex.Libellé
    Friend WithEvents Libellé46 As Reflex.Libellé
    Friend WithEvents Libellé47 As Reflex.Libellé
    Friend WithEvents txtt1_codalt As Reflex.Etiquette
    Friend WithEvents txtt1_libelle As Reflex.Etiquette
    Friend WithEvents Libellé49 As Reflex.Libellé
    Friend WithEvents txtt2_libelle As Reflex.Etiquette
    Friend WithEvents Libellé45 As Reflex.Libellé
    Friend WithEvents Libellé48 As Reflex.Libellé
    Friend WithEvents Tableau3 As Reflex.Tableau
    Friend WithEvents ZoneDeTexte1 As Reflex.ZoneDeTexte
    Friend WithEvents ZoneDeTexte2 As Reflex.ZoneDeTexte
    Friend WithEvents Libellé50 As Reflex.Libellé
    Friend WithEvents Libellé51 As Reflex.Libellé
    Friend WithEvents Libellé52 As Reflex.Libellé
    Friend WithEvents Libellé53 As Reflex.Libellé
    Friend WithEvents Libellé54 As Reflex.Libellé
    Friend WithEvents Libellé56 As Reflex.Libellé
    Friend WithEvents txtpr_salaire_mensuel As Reflex.ZoneDeTexte
    Friend WithEvents txtpr_taux_horaire As Reflex.ZoneDeTexte
    Friend WithEvents txtpr_smic_horaire As Reflex.ZoneDeTexte
    Friend WithEvents txtpr_taux_horaire_aj As Reflex.ZoneDeTexte
    Friend WithEvents txtpr_prime_anc_aj As Reflex.ZoneDeTexte
    Friend WithEvents txtco_taux_abat As Reflex.ZoneDeTexte
    Friend WithEvents Libellé57 As Reflex.Libellé
    Friend WithEvents Libellé66 As Reflex.Libellé
    Friend WithEvents Libellé67 As Reflex.Libellé
    Friend WithEvents Libellé68 As Reflex.Libellé
    Friend WithEvents zdtpr_duree_mens_cont As Reflex.ZoneDeTexte
    Friend WithEvents zdtco_taux_precarite As Reflex.ZoneDeTexte
    Friend WithEvents zdtco_taux_familial As Reflex.ZoneDeTexte
    Friend WithEvents Libellé58 As Reflex.Libellé
    Friend WithEvents Libellé65 As Reflex.Libellé
    Friend WithEvents tbpr_dat_entr_prev As Reflex.ZoneDeTexte
    Friend WithEvents tbpr_dat_entr_prev_fin As Reflex.ZoneDeTexte
    Friend WithEvents Libellé63 As Reflex.Libellé
    Friend WithEvents Libellé64 As Reflex.Libellé
    Friend WithEvents tbpr_dat_entr_aj As Reflex.ZoneDeTexte
    Friend WithEvents Libellé62 As Reflex.Libellé
    Friend WithEvents Libellé126 As Reflex.Libellé
    Friend WithEvents txtco_taux_abat2 As Reflex.ZoneDeTexte
    Friend WithEvents Libellé127 As Reflex.Libellé
    Friend WithEvents Libellé69 As Reflex.Libellé
    Friend WithEvents Libellé70 As Reflex.Libellé
    Friend WithEvents txtco_code_pcs As Reflex.ZoneDeTexte
    Friend WithEvents tbpr_dat_sortie_prev As Reflex.ZoneDeTexte
    Friend WithEvents Libellé71 As Reflex.Libellé
    Friend WithEvents tbpr_dat_sortie_aj As Reflex.ZoneDeTexte
    Friend WithEvents cbpr_le_mutuelle_aj As Reflex.ListeDeroulante
    Friend WithEvents Libellé59 As Reflex.Libellé
    Friend WithEvents Libellé72 As Reflex.Libellé
    Friend WithEvents Libellé60 As Reflex.Libellé
    Friend WithEvents Libellé61 As Reflex.Libellé
    Friend WithEvents dtpr_date_fin_contrat As Reflex.ZoneDeTexte
    Friend WithEvents zdtpr_date_entree_grp As Reflex.ZoneDeTexte
    Friend WithEvents dtpr_reference_affectation As Reflex.ETQ_Image
    Friend WithEvents ZoneDeTexte4 As Reflex.ZoneDeTexte
    Friend WithEvents ZoneDeTexte5 As Reflex.ZoneDeTexte
    Friend WithEvents zdtpr_date_fin_cdd As Reflex.ZoneDeTexte
    Friend WithEvents txtpr_mnt_montant_minima_sal As Reflex.ZoneDeTexte
    Friend WithEvents Libellé73 As Reflex.Libellé
    Friend WithEvents Libellé74 As Reflex.Libellé
    Friend WithEvents zdtpr_nature_contrat As Reflex.ZoneDeTexte
    Friend WithEvents Tableau4 As Reflex.Tableau
    Friend WithEvents Libellé75 As Reflex.Libellé
    Friend WithEvents txtogreffectif_apres As Reflex.Etiquette
    Friend WithEvents Libellé78 As Reflex.Libellé
    Friend WithEvents Libellé79 As Reflex.Libellé
    Friend WithEvents txtogreffectif_avant As Reflex.Etiquette
    Friend WithEvents Libellé80 As Reflex.Libellé
    Friend WithEvents Libellé81 As Reflex.Libellé
    Friend WithEvents ZoneDeTexte6 As Reflex.ZoneDeTexte
    Friend WithEvents Libellé82 As Reflex.Libellé
    Friend WithEvents ZoneDeTexte7 As Reflex.ZoneDeTexte
    Friend WithEvents TxtOG_LibOGapres As Reflex.Etiquette
    Friend WithEvents Libellé86 As Reflex.Libellé
    Friend WithEvents ZoneDeTexte8 As Reflex.ZoneDeTexte
    Friend WithEvents TxtES_LibESapres As Reflex.Etiquette
    Friend WithEvents Libellé88 As Reflex.Libellé
    Friend WithEvents Libellé89 As Reflex.Libellé
    Friend WithEvents txtogreffectif_apres2 As Reflex.Etiquette
    Friend WithEvents Libellé133 As Reflex.Libellé
    Friend WithEvents Libellé134 As Reflex.Libellé
    Friend WithEvents ckgarantie_emploi As Reflex.CaseACocher
    Friend WithEvents ckfacteur_non_determine As Reflex.CaseACocher
    Friend WithEvents ZoneDeTexte3 As Reflex.ZoneDeTexte
    Friend WithEvents lbllibellé77 As Reflex.Libellé
    Friend WithEvents Libellé85 As Reflex.Libellé
    Friend WithEvents TabOnglet1_2_4 As Reflex.Onglet
    Friend WithEvents Libellé87 As Reflex.Libellé
    Friend WithEvents Libellé84 As Reflex.Libellé
    Friend WithEvents ZoneDeTexte9 As Reflex.ZoneDeTexte
    Friend WithEvents ZoneDeTexte10 As Reflex.ZoneDeTexte
    Friend WithEvents ZoneDeTexte11 As Reflex.ZoneDeTexte
    Friend WithEvents ZoneDeTexte12 As Reflex.ZoneDeTexte
    Friend WithEvents Libellé90 As Reflex.Libellé
    Friend WithEvents Libellé91 As Reflex.Libellé
    Friend WithEvents Libellé92 As Reflex.Libellé
    Friend WithEvents Libellé93 As Reflex.Libellé
    Friend WithEvents Libellé94 As Reflex.Libellé
    Friend WithEvents Libellé51A As Reflex.Libellé
    Friend WithEvents Libellé51B As Reflex.Libellé
    Friend WithEvents Libellé51C As Reflex.Libellé
    Friend WithEvents Libellé51BA As Reflex.Libellé
    Friend WithEvents Libellé51BB As Reflex.Libellé
    Friend WithEvents Libellé51BC As Reflex.Libellé
    Friend WithEvents Libellé95 As Reflex.Libellé
    Friend WithEvents Libellé96 As Reflex.Libellé
    Friend WithEvents Libellé97 As Reflex.Libellé
    Friend WithEvents Libellé98 As Reflex.Libellé
    Friend WithEvents Libellé51BAA As Reflex.Libellé
    Friend WithEvents Libellé99 As Reflex.Libellé
    Friend WithEvents Libellé100 As Reflex.Libellé
    Friend WithEvents Onglet3 As Reflex.Onglet
    Friend WithEvents Libellé103 As Reflex.Libellé
    Friend WithEvents Libellé104 As Reflex.Libellé
    Friend WithEvents Tableau11 As Reflex.Tableau
    Friend WithEvents Libellé105 As Reflex.Libellé
    Friend WithEvents Libellé106 As Reflex.Libellé
    Friend WithEvents Tableau13 As Reflex.Tableau
    Friend WithEvents Tableau14 As Reflex.Tableau
    Friend WithEvents Libellé107 As Reflex.Libellé
    Friend WithEvents Libellé108 As Reflex.Libellé
    Friend WithEvents Libellé109 As Reflex.Libellé
    Friend WithEvents txtar_duree_mensuelle As Reflex.ZoneDeTexte
    Friend WithEvents txtar_duree_travail As Reflex.ZoneDeTexte
    Friend WithEvents Tableau12 As Reflex.Tableau
    Friend WithEvents Libellé111 As Reflex.Libellé
    Friend WithEvents Libellé112 As Reflex.Libellé
    Friend WithEvents Libellé110 As Reflex.Libellé
    Friend WithEvents Libellé113 As Reflex.Libellé
    Friend WithEvents Libellé114 As Reflex.Libellé
    Friend WithEvents txtar_nbre_jours_tt10 As Reflex.ZoneDeTexte
    Friend WithEvents txtar_taux_horaire_tt10 As Reflex.ZoneDeTexte
    Friend WithEvents txtar_cot_indice As Reflex.ZoneDeTexte
    Friend WithEvents txtar_cot_mnt_indice As Reflex.ZoneDeTexte
    Friend WithEvents txtar_cot_nb_points_base As Reflex.ZoneDeTexte
    Friend WithEvents txtar_cot_mnt_points_suppl_apres As Reflex.ZoneDeTexte
    Friend WithEvents txtar_cot_nb_points_suppl As Reflex.ZoneDeTexte
    Friend WithEvents txtar_cot_mnt_points_suppl_avant As Reflex.ZoneDeTexte
    Friend WithEvents txtar_cot_val_pt_indice As Reflex.ZoneDeTexte
    Friend WithEvents txtar_cot_mnt_indice_avant As Reflex.ZoneDeTexte
    Friend WithEvents Libellé115 As Reflex.Libellé
    Friend WithEvents Libellé116 As Reflex.Libellé
    Friend WithEvents Libellé117 As Reflex.Libellé
    Friend WithEvents Libellé118 As Reflex.Libellé
    Friend WithEvents txtar_cot_mnt_indice_apres As Reflex.ZoneDeTexte
    Friend WithEvents Libellé119 As Reflex.Libellé
    Friend WithEvents Libellé120 As Reflex.Libellé
    Friend WithEvents txtar_groupe_fonctionnel As Reflex.ZoneDeTexte
    Friend WithEvents zdtff_libelle As Reflex.Etiquette
    Friend WithEvents Libellé121 As Reflex.Libellé
    Friend WithEvents Libellé122 As Reflex.Libellé
    Friend WithEvents Libellé123 As Reflex.Libellé
    Friend WithEvents zdtff_codalt As Reflex.Etiquette
    Friend WithEvents zdttr_libelle As Reflex.Etiquette
    Friend WithEvents Libellé101 As Reflex.Libellé
    Friend WithEvents Libellé102 As Reflex.Libellé
    Friend WithEvents zdttr_codalt As Reflex.Etiquette
    Friend WithEvents Libellé124 As Reflex.Libellé
    Friend WithEvents Libellé125 As Reflex.Libellé
    Friend WithEvents txtar_cot_coef As Reflex.ZoneDeTexte
    Friend WithEvents zdttr_libelle2 As Reflex.Etiquette
    Friend WithEvents zdtpr_datsortie_1 As Reflex.Etiquette
    Friend WithEvents Libellé130 As Reflex.Libellé
    Friend WithEvents Libellé131 As Reflex.Libellé
    Friend WithEvents Libellé136 As Reflex.Libellé
    Friend WithEvents zdtpr_date_fin_up As Reflex.ZoneDeTexte
    Friend WithEvents Libellé72A As Reflex.Libellé
    Friend WithEvents zdtfp_raison_sociale As Reflex.Etiquette
    Friend WithEvents zdtnumero_cep_amont As Reflex.ZoneDeTexte
    Friend WithEvents Libellé138 As Reflex.Libellé
    Friend WithEvents zdtpr_date_entree_grp_cps As Reflex.ZoneDeTexte
    Friend WithEvents Libellé140 As Reflex.Libellé
    Friend WithEvents zdtfp_siret As Reflex.Etiquette
    Friend WithEvents Libellé141 As Reflex.Libellé
    Friend WithEvents zdtfp_raison_sociale_grp As Reflex.Etiquette
    Friend WithEvents Libellé142 As Reflex.Libellé
    Friend WithEvents zdtfp_siret_grp As Reflex.Etiquette
    Friend WithEvents Libellé143 As Reflex.Libellé
    Friend WithEvents TabOnglet1_2_6 As Reflex.Onglet
    Friend WithEvents zdtlibdef13 As Reflex.Etiquette
    Friend WithEvents Libellé13A As Reflex.Libellé
    Friend WithEvents Libellé137 As Reflex.Libellé
    Friend WithEvents zdtlibdef10 As Reflex.Etiquette
    Friend WithEvents Libellé50A As Reflex.Libellé
    Friend WithEvents zdtlibdef9 As Reflex.Etiquette
    Friend WithEvents Libellé49A As Reflex.Libellé
    Friend WithEvents zdtlibdef15 As Reflex.Etiquette
    Friend WithEvents Libellé46A As Reflex.Libellé
    Friend WithEvents zdtlibdef12 As Reflex.Etiquette
    Friend WithEvents Libellé27A As Reflex.Libellé
    Friend WithEvents zdtlibdef11 As Reflex.Etiquette
    Friend WithEvents Libellé26A As Reflex.Libellé
    Friend WithEvents zdtlibdef8 As Reflex.Etiquette
    Friend WithEvents Libellé25A As Reflex.Libellé
    Friend WithEvents zdtlibdef6 As Reflex.Etiquette
    Friend WithEvents Libellé17A As Reflex.Libellé
    Friend WithEvents zdtlibdef5 As Reflex.Etiquette
    Friend WithEvents Libellé16A As Reflex.Libellé
    Friend WithEvents zdtlibdef16 As Reflex.Etiquette
    Friend WithEvents Libellé118A As Reflex.Libellé
    Friend WithEvents zdtlibdef3 As Reflex.Etiquette
    Friend WithEvents Libellé14A As Reflex.Libellé
    Friend WithEvents zdtlibdef2 As Reflex.Etiquette
    Friend WithEvents Libellé13B As Reflex.Libellé
    Friend WithEvents zdtlibdef1 As Reflex.Etiquette
    Friend WithEvents Libellé12A As Reflex.Libellé
    Friend WithEvents zdtlibdefindividu As Reflex.Etiquette
    Friend WithEvents Libellé17B As Reflex.Libellé
    Friend WithEvents Tableau1A As Reflex.Tableau
    Friend WithEvents Etiquette15 As Reflex.Etiquette
    Friend WithEvents Libellé145 As Reflex.Libellé
    Friend WithEvents Libellé146 As Reflex.Libellé
    Friend WithEvents txtpr_mnt_salaire_fictif As Reflex.ZoneDeTexte
    Friend WithEvents Libellé147 As Reflex.Libellé
    Friend WithEvents Libellé127A As Reflex.Libellé
    Friend WithEvents txtpr_mnt_salaire_fictifA As Reflex.ZoneDeTexte
    Friend WithEvents Libellé151 As Reflex.Libellé
    Friend WithEvents TabOnglet1_2_5 As Reflex.Onglet
    Friend WithEvents zdtftes_libelle As Reflex.Etiquette
    Friend WithEvents Libellé148 As Reflex.Libellé
    Friend WithEvents zdtftes_codalt As Reflex.Etiquette
    Friend WithEvents Libellé150 As Reflex.Libellé
    Friend WithEvents Libellé152 As Reflex.Libellé
    Friend WithEvents txtpr_duree_mens_cont As Reflex.ZoneDeTexte
    Friend WithEvents Libellé153 As Reflex.Libellé
    Friend WithEvents zdttafp_raison_sociale_grp As Reflex.Etiquette
    Friend WithEvents Libellé154 As Reflex.Libellé
    Friend WithEvents zdttafp_siret_grp As Reflex.Etiquette
    Friend WithEvents Libellé155 As Reflex.Libellé
    Friend WithEvents txttg_pkalt As Reflex.ZoneDeTexte
    Friend WithEvents Libellé156 As Reflex.Libellé
    Friend WithEvents zdttr_libelle1 As Reflex.Etiquette
    Friend WithEvents Libellé149 As Reflex.Libellé
    Friend WithEvents ongletprinc As Reflex.Onglet
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPatch
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPatch))
        Me.OdbcCommand1 = New System.Data.Odbc.OdbcCommand
        Me.btnJournal = New System.Windows.Forms.Button
        Me.ongGeneral = New System.Windows.Forms.TabControl
        Me.tabUtilisation = New System.Windows.Forms.TabPage
        Me.txtMaxCpt = New System.Windows.Forms.TextBox
        Me.txtCurCpt = New System.Windows.Forms.TextBox
        Me.lblDetailSynchro = New System.Windows.Forms.Label
        Me.lblSynchronisation = New System.Windows.Forms.Label
        Me.cmdEfface = New System.Windows.Forms.Button
        Me.btnAbandon = New System.Windows.Forms.Button
        Me.cmdMAJ = New System.Windows.Forms.Button
        Me.lblTemp_Ecoule = New System.Windows.Forms.Label
        Me.lblEstimation = New System.Windows.Forms.Label
        Me.lblMessage = New System.Windows.Forms.Label
        Me.prgPatch = New System.Windows.Forms.ProgressBar
        Me.tabConfig = New System.Windows.Forms.TabPage
        Me.grpPrgBar = New System.Windows.Forms.GroupBox
        Me.txtMaxCptConf = New System.Windows.Forms.TextBox
        Me.txtCurCptConf = New System.Windows.Forms.TextBox
        Me.lblTemp_EcouleConfig = New System.Windows.Forms.Label
        Me.lblEstimationConfig = New System.Windows.Forms.Label
        Me.lblMessageConfig = New System.Windows.Forms.Label
        Me.lblDetailSynchroConfig = New System.Windows.Forms.Label
        Me.prgConfig = New System.Windows.Forms.ProgressBar
        Me.grpSelection = New System.Windows.Forms.GroupBox
        Me.cmdSauvegarde = New System.Windows.Forms.Button
        Me.chkStructure = New System.Windows.Forms.CheckBox
        Me.chkEfface = New System.Windows.Forms.CheckBox
        Me.chkTout = New System.Windows.Forms.CheckBox
        Me.chkNew = New System.Windows.Forms.CheckBox
        Me.chkCommande = New System.Windows.Forms.CheckBox
        Me.chkSociete = New System.Windows.Forms.CheckBox
        Me.chkFacture = New System.Windows.Forms.CheckBox
        Me.chkDevis = New System.Windows.Forms.CheckBox
        Me.chkParam = New System.Windows.Forms.CheckBox
        Me.grpFiltres = New System.Windows.Forms.GroupBox
        Me.cmdEffaceConf = New System.Windows.Forms.Button
        Me.cmdMAJConf = New System.Windows.Forms.Button
        Me.chkDateFin = New System.Windows.Forms.CheckBox
        Me.chkDateDebut = New System.Windows.Forms.CheckBox
        Me.chkAutreFiltre = New System.Windows.Forms.CheckBox
        Me.txtFiltreNumero = New System.Windows.Forms.TextBox
        Me.chkFiltreNumero = New System.Windows.Forms.CheckBox
        Me.txtFiltreAutre = New System.Windows.Forms.TextBox
        Me.dteFin = New System.Windows.Forms.DateTimePicker
        Me.chkFiltreDate = New System.Windows.Forms.CheckBox
        Me.dteStart = New System.Windows.Forms.DateTimePicker
        Me.grpReflex = New System.Windows.Forms.GroupBox
        Me.txtBaseReflexClient = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblServeurReflex = New System.Windows.Forms.Label
        Me.txtServeurReflex = New System.Windows.Forms.TextBox
        Me.grpProsper = New System.Windows.Forms.GroupBox
        Me.cmdEnrOptions = New System.Windows.Forms.Button
        Me.btnSrvProsper = New System.Windows.Forms.Button
        Me.txtServeurProsper = New System.Windows.Forms.TextBox
        Me.lblBaseProsper = New System.Windows.Forms.Label
        Me.txtBasePropser = New System.Windows.Forms.TextBox
        Me.lblServeurProsper = New System.Windows.Forms.Label
        Me.cmdAnnulConfig = New System.Windows.Forms.Button
        Me.lblDetailBase = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ts_mnu_Quitter = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ts_mnu_APropos = New System.Windows.Forms.ToolStripMenuItem
        Me.ongGeneral.SuspendLayout()
        Me.tabUtilisation.SuspendLayout()
        Me.tabConfig.SuspendLayout()
        Me.grpPrgBar.SuspendLayout()
        Me.grpSelection.SuspendLayout()
        Me.grpFiltres.SuspendLayout()
        Me.grpReflex.SuspendLayout()
        Me.grpProsper.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnJournal
        '
        Me.btnJournal.Location = New System.Drawing.Point(578, 357)
        Me.btnJournal.Name = "btnJournal"
        Me.btnJournal.Size = New System.Drawing.Size(75, 23)
        Me.btnJournal.TabIndex = 1
        Me.btnJournal.Text = "Journal"
        Me.btnJournal.UseVisualStyleBackColor = True
        '
        'ongGeneral
        '
        Me.ongGeneral.Controls.Add(Me.tabUtilisation)
        Me.ongGeneral.Controls.Add(Me.tabConfig)
        Me.ongGeneral.Location = New System.Drawing.Point(1, 27)
        Me.ongGeneral.Name = "ongGeneral"
        Me.ongGeneral.SelectedIndex = 0
        Me.ongGeneral.Size = New System.Drawing.Size(656, 324)
        Me.ongGeneral.TabIndex = 44
        '
        'tabUtilisation
        '
        Me.tabUtilisation.Controls.Add(Me.txtMaxCpt)
        Me.tabUtilisation.Controls.Add(Me.txtCurCpt)
        Me.tabUtilisation.Controls.Add(Me.lblDetailSynchro)
        Me.tabUtilisation.Controls.Add(Me.lblSynchronisation)
        Me.tabUtilisation.Controls.Add(Me.cmdEfface)
        Me.tabUtilisation.Controls.Add(Me.btnAbandon)
        Me.tabUtilisation.Controls.Add(Me.cmdMAJ)
        Me.tabUtilisation.Controls.Add(Me.lblTemp_Ecoule)
        Me.tabUtilisation.Controls.Add(Me.lblEstimation)
        Me.tabUtilisation.Controls.Add(Me.lblMessage)
        Me.tabUtilisation.Controls.Add(Me.prgPatch)
        Me.tabUtilisation.Location = New System.Drawing.Point(4, 22)
        Me.tabUtilisation.Name = "tabUtilisation"
        Me.tabUtilisation.Padding = New System.Windows.Forms.Padding(3)
        Me.tabUtilisation.Size = New System.Drawing.Size(648, 298)
        Me.tabUtilisation.TabIndex = 0
        Me.tabUtilisation.Text = "Utilisation"
        Me.tabUtilisation.UseVisualStyleBackColor = True
        '
        'txtMaxCpt
        '
        Me.txtMaxCpt.Enabled = False
        Me.txtMaxCpt.Location = New System.Drawing.Point(447, 55)
        Me.txtMaxCpt.Name = "txtMaxCpt"
        Me.txtMaxCpt.Size = New System.Drawing.Size(55, 20)
        Me.txtMaxCpt.TabIndex = 4
        '
        'txtCurCpt
        '
        Me.txtCurCpt.Enabled = False
        Me.txtCurCpt.Location = New System.Drawing.Point(117, 55)
        Me.txtCurCpt.Name = "txtCurCpt"
        Me.txtCurCpt.Size = New System.Drawing.Size(54, 20)
        Me.txtCurCpt.TabIndex = 2
        '
        'lblDetailSynchro
        '
        Me.lblDetailSynchro.Location = New System.Drawing.Point(3, 14)
        Me.lblDetailSynchro.Name = "lblDetailSynchro"
        Me.lblDetailSynchro.Size = New System.Drawing.Size(642, 15)
        Me.lblDetailSynchro.TabIndex = 0
        Me.lblDetailSynchro.Text = "Detail de synchronisation"
        Me.lblDetailSynchro.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSynchronisation
        '
        Me.lblSynchronisation.AutoSize = True
        Me.lblSynchronisation.Location = New System.Drawing.Point(279, 14)
        Me.lblSynchronisation.Name = "lblSynchronisation"
        Me.lblSynchronisation.Size = New System.Drawing.Size(0, 13)
        Me.lblSynchronisation.TabIndex = 1
        Me.lblSynchronisation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdEfface
        '
        Me.cmdEfface.Location = New System.Drawing.Point(18, 215)
        Me.cmdEfface.Name = "cmdEfface"
        Me.cmdEfface.Size = New System.Drawing.Size(75, 23)
        Me.cmdEfface.TabIndex = 8
        Me.cmdEfface.Text = "Effacer tout"
        Me.cmdEfface.UseVisualStyleBackColor = True
        '
        'btnAbandon
        '
        Me.btnAbandon.Location = New System.Drawing.Point(266, 215)
        Me.btnAbandon.Name = "btnAbandon"
        Me.btnAbandon.Size = New System.Drawing.Size(75, 23)
        Me.btnAbandon.TabIndex = 9
        Me.btnAbandon.Text = "Abandonner"
        Me.btnAbandon.UseVisualStyleBackColor = True
        '
        'cmdMAJ
        '
        Me.cmdMAJ.Location = New System.Drawing.Point(553, 215)
        Me.cmdMAJ.Name = "cmdMAJ"
        Me.cmdMAJ.Size = New System.Drawing.Size(75, 23)
        Me.cmdMAJ.TabIndex = 10
        Me.cmdMAJ.Text = "Mettre à jour"
        Me.cmdMAJ.UseVisualStyleBackColor = True
        '
        'lblTemp_Ecoule
        '
        Me.lblTemp_Ecoule.AutoSize = True
        Me.lblTemp_Ecoule.Location = New System.Drawing.Point(245, 130)
        Me.lblTemp_Ecoule.Name = "lblTemp_Ecoule"
        Me.lblTemp_Ecoule.Size = New System.Drawing.Size(126, 13)
        Me.lblTemp_Ecoule.TabIndex = 7
        Me.lblTemp_Ecoule.Text = "Informations temps passé"
        '
        'lblEstimation
        '
        Me.lblEstimation.AutoSize = True
        Me.lblEstimation.Location = New System.Drawing.Point(245, 106)
        Me.lblEstimation.Name = "lblEstimation"
        Me.lblEstimation.Size = New System.Drawing.Size(114, 13)
        Me.lblEstimation.TabIndex = 6
        Me.lblEstimation.Text = "Informations estimation"
        '
        'lblMessage
        '
        Me.lblMessage.AutoSize = True
        Me.lblMessage.Location = New System.Drawing.Point(245, 81)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(94, 13)
        Me.lblMessage.TabIndex = 5
        Me.lblMessage.Text = "Informations tache"
        '
        'prgPatch
        '
        Me.prgPatch.Location = New System.Drawing.Point(177, 55)
        Me.prgPatch.Name = "prgPatch"
        Me.prgPatch.Size = New System.Drawing.Size(264, 20)
        Me.prgPatch.TabIndex = 3
        '
        'tabConfig
        '
        Me.tabConfig.Controls.Add(Me.grpPrgBar)
        Me.tabConfig.Controls.Add(Me.grpSelection)
        Me.tabConfig.Controls.Add(Me.grpFiltres)
        Me.tabConfig.Controls.Add(Me.grpReflex)
        Me.tabConfig.Controls.Add(Me.grpProsper)
        Me.tabConfig.Location = New System.Drawing.Point(4, 22)
        Me.tabConfig.Name = "tabConfig"
        Me.tabConfig.Padding = New System.Windows.Forms.Padding(3)
        Me.tabConfig.Size = New System.Drawing.Size(648, 298)
        Me.tabConfig.TabIndex = 1
        Me.tabConfig.Text = "Configuration"
        Me.tabConfig.UseVisualStyleBackColor = True
        '
        'grpPrgBar
        '
        Me.grpPrgBar.Controls.Add(Me.txtMaxCptConf)
        Me.grpPrgBar.Controls.Add(Me.txtCurCptConf)
        Me.grpPrgBar.Controls.Add(Me.lblTemp_EcouleConfig)
        Me.grpPrgBar.Controls.Add(Me.lblEstimationConfig)
        Me.grpPrgBar.Controls.Add(Me.lblMessageConfig)
        Me.grpPrgBar.Controls.Add(Me.lblDetailSynchroConfig)
        Me.grpPrgBar.Controls.Add(Me.prgConfig)
        Me.grpPrgBar.Location = New System.Drawing.Point(6, 3)
        Me.grpPrgBar.Name = "grpPrgBar"
        Me.grpPrgBar.Size = New System.Drawing.Size(399, 159)
        Me.grpPrgBar.TabIndex = 0
        Me.grpPrgBar.TabStop = False
        Me.grpPrgBar.Visible = False
        '
        'txtMaxCptConf
        '
        Me.txtMaxCptConf.Enabled = False
        Me.txtMaxCptConf.Location = New System.Drawing.Point(345, 59)
        Me.txtMaxCptConf.Name = "txtMaxCptConf"
        Me.txtMaxCptConf.Size = New System.Drawing.Size(48, 20)
        Me.txtMaxCptConf.TabIndex = 2
        '
        'txtCurCptConf
        '
        Me.txtCurCptConf.Enabled = False
        Me.txtCurCptConf.Location = New System.Drawing.Point(6, 59)
        Me.txtCurCptConf.Name = "txtCurCptConf"
        Me.txtCurCptConf.Size = New System.Drawing.Size(48, 20)
        Me.txtCurCptConf.TabIndex = 0
        '
        'lblTemp_EcouleConfig
        '
        Me.lblTemp_EcouleConfig.Location = New System.Drawing.Point(6, 137)
        Me.lblTemp_EcouleConfig.Name = "lblTemp_EcouleConfig"
        Me.lblTemp_EcouleConfig.Size = New System.Drawing.Size(387, 15)
        Me.lblTemp_EcouleConfig.TabIndex = 51
        Me.lblTemp_EcouleConfig.Text = "."
        Me.lblTemp_EcouleConfig.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEstimationConfig
        '
        Me.lblEstimationConfig.Location = New System.Drawing.Point(6, 115)
        Me.lblEstimationConfig.Name = "lblEstimationConfig"
        Me.lblEstimationConfig.Size = New System.Drawing.Size(387, 15)
        Me.lblEstimationConfig.TabIndex = 50
        Me.lblEstimationConfig.Text = "."
        Me.lblEstimationConfig.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMessageConfig
        '
        Me.lblMessageConfig.Location = New System.Drawing.Point(6, 95)
        Me.lblMessageConfig.Name = "lblMessageConfig"
        Me.lblMessageConfig.Size = New System.Drawing.Size(387, 15)
        Me.lblMessageConfig.TabIndex = 49
        Me.lblMessageConfig.Text = "."
        Me.lblMessageConfig.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblDetailSynchroConfig
        '
        Me.lblDetailSynchroConfig.Location = New System.Drawing.Point(6, 24)
        Me.lblDetailSynchroConfig.Name = "lblDetailSynchroConfig"
        Me.lblDetailSynchroConfig.Size = New System.Drawing.Size(387, 15)
        Me.lblDetailSynchroConfig.TabIndex = 48
        Me.lblDetailSynchroConfig.Text = "Detail de synchronisation"
        Me.lblDetailSynchroConfig.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'prgConfig
        '
        Me.prgConfig.Location = New System.Drawing.Point(60, 59)
        Me.prgConfig.Name = "prgConfig"
        Me.prgConfig.Size = New System.Drawing.Size(279, 20)
        Me.prgConfig.TabIndex = 1
        '
        'grpSelection
        '
        Me.grpSelection.Controls.Add(Me.cmdSauvegarde)
        Me.grpSelection.Controls.Add(Me.chkStructure)
        Me.grpSelection.Controls.Add(Me.chkEfface)
        Me.grpSelection.Controls.Add(Me.chkTout)
        Me.grpSelection.Controls.Add(Me.chkNew)
        Me.grpSelection.Controls.Add(Me.chkCommande)
        Me.grpSelection.Controls.Add(Me.chkSociete)
        Me.grpSelection.Controls.Add(Me.chkFacture)
        Me.grpSelection.Controls.Add(Me.chkDevis)
        Me.grpSelection.Controls.Add(Me.chkParam)
        Me.grpSelection.Location = New System.Drawing.Point(411, 3)
        Me.grpSelection.Name = "grpSelection"
        Me.grpSelection.Size = New System.Drawing.Size(228, 159)
        Me.grpSelection.TabIndex = 2
        Me.grpSelection.TabStop = False
        Me.grpSelection.Text = "Selection"
        '
        'cmdSauvegarde
        '
        Me.cmdSauvegarde.Location = New System.Drawing.Point(13, 124)
        Me.cmdSauvegarde.Name = "cmdSauvegarde"
        Me.cmdSauvegarde.Size = New System.Drawing.Size(75, 23)
        Me.cmdSauvegarde.TabIndex = 8
        Me.cmdSauvegarde.Text = "Sauvegarder"
        Me.cmdSauvegarde.UseVisualStyleBackColor = True
        '
        'chkStructure
        '
        Me.chkStructure.AutoSize = True
        Me.chkStructure.Location = New System.Drawing.Point(98, 65)
        Me.chkStructure.Name = "chkStructure"
        Me.chkStructure.Size = New System.Drawing.Size(120, 17)
        Me.chkStructure.TabIndex = 5
        Me.chkStructure.Text = "Contrôle la structure"
        Me.chkStructure.UseVisualStyleBackColor = True
        Me.chkStructure.Visible = False
        '
        'chkEfface
        '
        Me.chkEfface.AutoSize = True
        Me.chkEfface.Location = New System.Drawing.Point(98, 42)
        Me.chkEfface.Name = "chkEfface"
        Me.chkEfface.Size = New System.Drawing.Size(82, 17)
        Me.chkEfface.TabIndex = 3
        Me.chkEfface.Text = "Efface Tout"
        Me.chkEfface.UseVisualStyleBackColor = True
        Me.chkEfface.Visible = False
        '
        'chkTout
        '
        Me.chkTout.AutoSize = True
        Me.chkTout.Checked = True
        Me.chkTout.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTout.Location = New System.Drawing.Point(4, 19)
        Me.chkTout.Name = "chkTout"
        Me.chkTout.Size = New System.Drawing.Size(48, 17)
        Me.chkTout.TabIndex = 0
        Me.chkTout.Text = "Tout"
        Me.chkTout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkTout.UseVisualStyleBackColor = True
        '
        'chkNew
        '
        Me.chkNew.AutoSize = True
        Me.chkNew.Location = New System.Drawing.Point(98, 19)
        Me.chkNew.Name = "chkNew"
        Me.chkNew.Size = New System.Drawing.Size(124, 17)
        Me.chkNew.TabIndex = 1
        Me.chkNew.Text = "Nouveaux / modifiés"
        Me.chkNew.UseVisualStyleBackColor = True
        Me.chkNew.Visible = False
        '
        'chkCommande
        '
        Me.chkCommande.AutoSize = True
        Me.chkCommande.Location = New System.Drawing.Point(4, 65)
        Me.chkCommande.Name = "chkCommande"
        Me.chkCommande.Size = New System.Drawing.Size(84, 17)
        Me.chkCommande.TabIndex = 4
        Me.chkCommande.Text = "Commandes"
        Me.chkCommande.UseVisualStyleBackColor = True
        '
        'chkSociete
        '
        Me.chkSociete.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.chkSociete.AutoSize = True
        Me.chkSociete.Checked = True
        Me.chkSociete.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSociete.Location = New System.Drawing.Point(98, 111)
        Me.chkSociete.Name = "chkSociete"
        Me.chkSociete.Size = New System.Drawing.Size(67, 17)
        Me.chkSociete.TabIndex = 9
        Me.chkSociete.Text = "Sociétés"
        Me.chkSociete.UseVisualStyleBackColor = True
        Me.chkSociete.Visible = False
        '
        'chkFacture
        '
        Me.chkFacture.AutoSize = True
        Me.chkFacture.Location = New System.Drawing.Point(4, 88)
        Me.chkFacture.Name = "chkFacture"
        Me.chkFacture.Size = New System.Drawing.Size(67, 17)
        Me.chkFacture.TabIndex = 6
        Me.chkFacture.Text = "Factures"
        Me.chkFacture.UseVisualStyleBackColor = True
        '
        'chkDevis
        '
        Me.chkDevis.AutoSize = True
        Me.chkDevis.Location = New System.Drawing.Point(4, 42)
        Me.chkDevis.Name = "chkDevis"
        Me.chkDevis.Size = New System.Drawing.Size(53, 17)
        Me.chkDevis.TabIndex = 2
        Me.chkDevis.Text = "Devis"
        Me.chkDevis.UseVisualStyleBackColor = True
        '
        'chkParam
        '
        Me.chkParam.AutoSize = True
        Me.chkParam.Checked = True
        Me.chkParam.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkParam.Location = New System.Drawing.Point(98, 88)
        Me.chkParam.Name = "chkParam"
        Me.chkParam.Size = New System.Drawing.Size(79, 17)
        Me.chkParam.TabIndex = 7
        Me.chkParam.Text = "Paramètres"
        Me.chkParam.UseVisualStyleBackColor = True
        Me.chkParam.Visible = False
        '
        'grpFiltres
        '
        Me.grpFiltres.Controls.Add(Me.cmdEffaceConf)
        Me.grpFiltres.Controls.Add(Me.cmdMAJConf)
        Me.grpFiltres.Controls.Add(Me.chkDateFin)
        Me.grpFiltres.Controls.Add(Me.chkDateDebut)
        Me.grpFiltres.Controls.Add(Me.chkAutreFiltre)
        Me.grpFiltres.Controls.Add(Me.txtFiltreNumero)
        Me.grpFiltres.Controls.Add(Me.chkFiltreNumero)
        Me.grpFiltres.Controls.Add(Me.txtFiltreAutre)
        Me.grpFiltres.Controls.Add(Me.dteFin)
        Me.grpFiltres.Controls.Add(Me.chkFiltreDate)
        Me.grpFiltres.Controls.Add(Me.dteStart)
        Me.grpFiltres.Location = New System.Drawing.Point(6, 168)
        Me.grpFiltres.Name = "grpFiltres"
        Me.grpFiltres.Size = New System.Drawing.Size(633, 127)
        Me.grpFiltres.TabIndex = 1
        Me.grpFiltres.TabStop = False
        Me.grpFiltres.Text = "Filtres de maintenance"
        '
        'cmdEffaceConf
        '
        Me.cmdEffaceConf.Enabled = False
        Me.cmdEffaceConf.Location = New System.Drawing.Point(503, 27)
        Me.cmdEffaceConf.Name = "cmdEffaceConf"
        Me.cmdEffaceConf.Size = New System.Drawing.Size(90, 23)
        Me.cmdEffaceConf.TabIndex = 10
        Me.cmdEffaceConf.Text = "Effacer Sel."
        Me.cmdEffaceConf.UseVisualStyleBackColor = True
        '
        'cmdMAJConf
        '
        Me.cmdMAJConf.Enabled = False
        Me.cmdMAJConf.Location = New System.Drawing.Point(503, 75)
        Me.cmdMAJConf.Name = "cmdMAJConf"
        Me.cmdMAJConf.Size = New System.Drawing.Size(90, 23)
        Me.cmdMAJConf.TabIndex = 0
        Me.cmdMAJConf.Text = "Recalculer Sel."
        Me.cmdMAJConf.UseVisualStyleBackColor = True
        '
        'chkDateFin
        '
        Me.chkDateFin.AutoSize = True
        Me.chkDateFin.Enabled = False
        Me.chkDateFin.Location = New System.Drawing.Point(126, 49)
        Me.chkDateFin.Name = "chkDateFin"
        Me.chkDateFin.Size = New System.Drawing.Size(78, 17)
        Me.chkDateFin.TabIndex = 4
        Me.chkDateFin.Text = "Date de fin"
        Me.chkDateFin.UseVisualStyleBackColor = True
        '
        'chkDateDebut
        '
        Me.chkDateDebut.AutoSize = True
        Me.chkDateDebut.Enabled = False
        Me.chkDateDebut.Location = New System.Drawing.Point(126, 27)
        Me.chkDateDebut.Name = "chkDateDebut"
        Me.chkDateDebut.Size = New System.Drawing.Size(94, 17)
        Me.chkDateDebut.TabIndex = 2
        Me.chkDateDebut.Text = "Date de debut"
        Me.chkDateDebut.UseVisualStyleBackColor = True
        '
        'chkAutreFiltre
        '
        Me.chkAutreFiltre.AutoSize = True
        Me.chkAutreFiltre.Location = New System.Drawing.Point(13, 104)
        Me.chkAutreFiltre.Name = "chkAutreFiltre"
        Me.chkAutreFiltre.Size = New System.Drawing.Size(73, 17)
        Me.chkAutreFiltre.TabIndex = 8
        Me.chkAutreFiltre.Text = "Autre filtre"
        Me.chkAutreFiltre.UseVisualStyleBackColor = True
        '
        'txtFiltreNumero
        '
        Me.txtFiltreNumero.Enabled = False
        Me.txtFiltreNumero.Location = New System.Drawing.Point(126, 72)
        Me.txtFiltreNumero.Name = "txtFiltreNumero"
        Me.txtFiltreNumero.Size = New System.Drawing.Size(100, 20)
        Me.txtFiltreNumero.TabIndex = 7
        '
        'chkFiltreNumero
        '
        Me.chkFiltreNumero.AutoSize = True
        Me.chkFiltreNumero.Location = New System.Drawing.Point(13, 75)
        Me.chkFiltreNumero.Name = "chkFiltreNumero"
        Me.chkFiltreNumero.Size = New System.Drawing.Size(110, 17)
        Me.chkFiltreNumero.TabIndex = 6
        Me.chkFiltreNumero.Text = "Filtrer Par Numéro"
        Me.chkFiltreNumero.UseVisualStyleBackColor = True
        '
        'txtFiltreAutre
        '
        Me.txtFiltreAutre.Enabled = False
        Me.txtFiltreAutre.Location = New System.Drawing.Point(126, 101)
        Me.txtFiltreAutre.Name = "txtFiltreAutre"
        Me.txtFiltreAutre.Size = New System.Drawing.Size(313, 20)
        Me.txtFiltreAutre.TabIndex = 9
        '
        'dteFin
        '
        Me.dteFin.CustomFormat = My.Resources.Resources.Pwd_reflex
        Me.dteFin.Enabled = False
        Me.dteFin.Location = New System.Drawing.Point(239, 50)
        Me.dteFin.Name = "dteFin"
        Me.dteFin.Size = New System.Drawing.Size(200, 20)
        Me.dteFin.TabIndex = 5
        '
        'chkFiltreDate
        '
        Me.chkFiltreDate.AutoSize = True
        Me.chkFiltreDate.Location = New System.Drawing.Point(13, 27)
        Me.chkFiltreDate.Name = "chkFiltreDate"
        Me.chkFiltreDate.Size = New System.Drawing.Size(95, 17)
        Me.chkFiltreDate.TabIndex = 1
        Me.chkFiltreDate.Text = "Filtrer par Date"
        Me.chkFiltreDate.UseVisualStyleBackColor = True
        '
        'dteStart
        '
        Me.dteStart.CustomFormat = My.Resources.Resources.Pwd_reflex
        Me.dteStart.Enabled = False
        Me.dteStart.Location = New System.Drawing.Point(239, 24)
        Me.dteStart.Name = "dteStart"
        Me.dteStart.Size = New System.Drawing.Size(200, 20)
        Me.dteStart.TabIndex = 3
        '
        'grpReflex
        '
        Me.grpReflex.Controls.Add(Me.txtBaseReflexClient)
        Me.grpReflex.Controls.Add(Me.Label2)
        Me.grpReflex.Controls.Add(Me.lblServeurReflex)
        Me.grpReflex.Controls.Add(Me.txtServeurReflex)
        Me.grpReflex.Location = New System.Drawing.Point(6, 82)
        Me.grpReflex.Name = "grpReflex"
        Me.grpReflex.Size = New System.Drawing.Size(399, 80)
        Me.grpReflex.TabIndex = 31
        Me.grpReflex.TabStop = False
        Me.grpReflex.Text = "Reflex"
        '
        'txtBaseReflexClient
        '
        Me.txtBaseReflexClient.Enabled = False
        Me.txtBaseReflexClient.Location = New System.Drawing.Point(94, 45)
        Me.txtBaseReflexClient.Name = "txtBaseReflexClient"
        Me.txtBaseReflexClient.Size = New System.Drawing.Size(101, 20)
        Me.txtBaseReflexClient.TabIndex = 4
        Me.txtBaseReflexClient.Text = "reflex_client4"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Serveur"
        '
        'lblServeurReflex
        '
        Me.lblServeurReflex.AutoSize = True
        Me.lblServeurReflex.Location = New System.Drawing.Point(9, 45)
        Me.lblServeurReflex.Name = "lblServeurReflex"
        Me.lblServeurReflex.Size = New System.Drawing.Size(34, 13)
        Me.lblServeurReflex.TabIndex = 17
        Me.lblServeurReflex.Text = "Base "
        '
        'txtServeurReflex
        '
        Me.txtServeurReflex.Enabled = False
        Me.txtServeurReflex.Location = New System.Drawing.Point(94, 16)
        Me.txtServeurReflex.Name = "txtServeurReflex"
        Me.txtServeurReflex.Size = New System.Drawing.Size(269, 20)
        Me.txtServeurReflex.TabIndex = 19
        Me.txtServeurReflex.Text = "reflex_client4"
        '
        'grpProsper
        '
        Me.grpProsper.Controls.Add(Me.cmdEnrOptions)
        Me.grpProsper.Controls.Add(Me.btnSrvProsper)
        Me.grpProsper.Controls.Add(Me.txtServeurProsper)
        Me.grpProsper.Controls.Add(Me.lblBaseProsper)
        Me.grpProsper.Controls.Add(Me.txtBasePropser)
        Me.grpProsper.Controls.Add(Me.lblServeurProsper)
        Me.grpProsper.Location = New System.Drawing.Point(6, 3)
        Me.grpProsper.Name = "grpProsper"
        Me.grpProsper.Size = New System.Drawing.Size(399, 73)
        Me.grpProsper.TabIndex = 23
        Me.grpProsper.TabStop = False
        Me.grpProsper.Text = "Prosper"
        '
        'cmdEnrOptions
        '
        Me.cmdEnrOptions.Location = New System.Drawing.Point(318, 45)
        Me.cmdEnrOptions.Name = "cmdEnrOptions"
        Me.cmdEnrOptions.Size = New System.Drawing.Size(75, 23)
        Me.cmdEnrOptions.TabIndex = 36
        Me.cmdEnrOptions.Text = "Actualiser"
        Me.cmdEnrOptions.UseVisualStyleBackColor = True
        '
        'btnSrvProsper
        '
        Me.btnSrvProsper.Location = New System.Drawing.Point(370, 19)
        Me.btnSrvProsper.Name = "btnSrvProsper"
        Me.btnSrvProsper.Size = New System.Drawing.Size(23, 23)
        Me.btnSrvProsper.TabIndex = 20
        Me.btnSrvProsper.UseVisualStyleBackColor = True
        '
        'txtServeurProsper
        '
        Me.txtServeurProsper.Location = New System.Drawing.Point(95, 19)
        Me.txtServeurProsper.Name = "txtServeurProsper"
        Me.txtServeurProsper.Size = New System.Drawing.Size(268, 20)
        Me.txtServeurProsper.TabIndex = 18
        Me.txtServeurProsper.Text = "locahost"
        '
        'lblBaseProsper
        '
        Me.lblBaseProsper.AutoSize = True
        Me.lblBaseProsper.Location = New System.Drawing.Point(10, 45)
        Me.lblBaseProsper.Name = "lblBaseProsper"
        Me.lblBaseProsper.Size = New System.Drawing.Size(34, 13)
        Me.lblBaseProsper.TabIndex = 0
        Me.lblBaseProsper.Text = "Base "
        '
        'txtBasePropser
        '
        Me.txtBasePropser.Location = New System.Drawing.Point(95, 45)
        Me.txtBasePropser.Name = "txtBasePropser"
        Me.txtBasePropser.Size = New System.Drawing.Size(100, 20)
        Me.txtBasePropser.TabIndex = 3
        Me.txtBasePropser.Text = "locahost"
        '
        'lblServeurProsper
        '
        Me.lblServeurProsper.AutoSize = True
        Me.lblServeurProsper.Location = New System.Drawing.Point(10, 19)
        Me.lblServeurProsper.Name = "lblServeurProsper"
        Me.lblServeurProsper.Size = New System.Drawing.Size(44, 13)
        Me.lblServeurProsper.TabIndex = 16
        Me.lblServeurProsper.Text = "Serveur"
        '
        'cmdAnnulConfig
        '
        Me.cmdAnnulConfig.Location = New System.Drawing.Point(478, 357)
        Me.cmdAnnulConfig.Name = "cmdAnnulConfig"
        Me.cmdAnnulConfig.Size = New System.Drawing.Size(75, 23)
        Me.cmdAnnulConfig.TabIndex = 0
        Me.cmdAnnulConfig.Text = "Quitter"
        Me.cmdAnnulConfig.UseVisualStyleBackColor = True
        '
        'lblDetailBase
        '
        Me.lblDetailBase.AutoSize = True
        Me.lblDetailBase.Location = New System.Drawing.Point(279, 14)
        Me.lblDetailBase.Name = "lblDetailBase"
        Me.lblDetailBase.Size = New System.Drawing.Size(0, 13)
        Me.lblDetailBase.TabIndex = 45
        Me.lblDetailBase.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(657, 24)
        Me.MenuStrip1.TabIndex = 45
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ts_mnu_Quitter})
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.FichierToolStripMenuItem.Text = "&Fichier"
        '
        'ts_mnu_Quitter
        '
        Me.ts_mnu_Quitter.Name = "ts_mnu_Quitter"
        Me.ts_mnu_Quitter.Size = New System.Drawing.Size(152, 22)
        Me.ts_mnu_Quitter.Text = "&Quitter"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ts_mnu_APropos})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem1.Text = "?"
        '
        'ts_mnu_APropos
        '
        Me.ts_mnu_APropos.Name = "ts_mnu_APropos"
        Me.ts_mnu_APropos.Size = New System.Drawing.Size(269, 22)
        Me.ts_mnu_APropos.Text = "A Propos du pont ReflexClient Prosper"
        '
        'frmPatch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(657, 390)
        Me.Controls.Add(Me.ongGeneral)
        Me.Controls.Add(Me.btnJournal)
        Me.Controls.Add(Me.cmdAnnulConfig)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPatch"
        Me.Text = "Formulaire de génération des Cubes PROSPER"
        Me.ongGeneral.ResumeLayout(False)
        Me.tabUtilisation.ResumeLayout(False)
        Me.tabUtilisation.PerformLayout()
        Me.tabConfig.ResumeLayout(False)
        Me.grpPrgBar.ResumeLayout(False)
        Me.grpPrgBar.PerformLayout()
        Me.grpSelection.ResumeLayout(False)
        Me.grpSelection.PerformLayout()
        Me.grpFiltres.ResumeLayout(False)
        Me.grpFiltres.PerformLayout()
        Me.grpReflex.ResumeLayout(False)
        Me.grpReflex.PerformLayout()
        Me.grpProsper.ResumeLayout(False)
        Me.grpProsper.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OdbcCommand1 As System.Data.Odbc.OdbcCommand
    Friend WithEvents btnJournal As System.Windows.Forms.Button
    Friend WithEvents ongGeneral As System.Windows.Forms.TabControl
    Friend WithEvents tabUtilisation As System.Windows.Forms.TabPage
    Friend WithEvents tabConfig As System.Windows.Forms.TabPage
    Friend WithEvents grpProsper As System.Windows.Forms.GroupBox
    Friend WithEvents txtServeurProsper As System.Windows.Forms.TextBox
    Friend WithEvents lblBaseProsper As System.Windows.Forms.Label
    Friend WithEvents txtBasePropser As System.Windows.Forms.TextBox
    Friend WithEvents lblServeurProsper As System.Windows.Forms.Label
    Friend WithEvents btnAbandon As System.Windows.Forms.Button
    Friend WithEvents cmdMAJ As System.Windows.Forms.Button
    Friend WithEvents lblTemp_Ecoule As System.Windows.Forms.Label
    Friend WithEvents lblEstimation As System.Windows.Forms.Label
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents prgPatch As System.Windows.Forms.ProgressBar
    Friend WithEvents grpReflex As System.Windows.Forms.GroupBox
    Friend WithEvents txtBaseReflexClient As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblServeurReflex As System.Windows.Forms.Label
    Friend WithEvents txtServeurReflex As System.Windows.Forms.TextBox
    Friend WithEvents cmdAnnulConfig As System.Windows.Forms.Button
    Friend WithEvents cmdEfface As System.Windows.Forms.Button
    Friend WithEvents btnSrvProsper As System.Windows.Forms.Button
    Friend WithEvents grpFiltres As System.Windows.Forms.GroupBox
    Friend WithEvents chkAutreFiltre As System.Windows.Forms.CheckBox
    Friend WithEvents txtFiltreNumero As System.Windows.Forms.TextBox
    Friend WithEvents chkFiltreNumero As System.Windows.Forms.CheckBox
    Friend WithEvents txtFiltreAutre As System.Windows.Forms.TextBox
    Friend WithEvents dteFin As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkFiltreDate As System.Windows.Forms.CheckBox
    Friend WithEvents dteStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents grpSelection As System.Windows.Forms.GroupBox
    Friend WithEvents chkStructure As System.Windows.Forms.CheckBox
    Friend WithEvents chkEfface As System.Windows.Forms.CheckBox
    Friend WithEvents chkTout As System.Windows.Forms.CheckBox
    Friend WithEvents chkNew As System.Windows.Forms.CheckBox
    Friend WithEvents chkCommande As System.Windows.Forms.CheckBox
    Friend WithEvents chkSociete As System.Windows.Forms.CheckBox
    Friend WithEvents chkFacture As System.Windows.Forms.CheckBox
    Friend WithEvents chkDevis As System.Windows.Forms.CheckBox
    Friend WithEvents chkParam As System.Windows.Forms.CheckBox
    Friend WithEvents lblSynchronisation As System.Windows.Forms.Label
    Friend WithEvents cmdEnrOptions As System.Windows.Forms.Button
    Friend WithEvents lblDetailBase As System.Windows.Forms.Label
    Friend WithEvents lblDetailSynchro As System.Windows.Forms.Label
    Friend WithEvents grpPrgBar As System.Windows.Forms.GroupBox
    Friend WithEvents lblDetailSynchroConfig As System.Windows.Forms.Label
    Friend WithEvents prgConfig As System.Windows.Forms.ProgressBar
    Friend WithEvents lblMessageConfig As System.Windows.Forms.Label
    Friend WithEvents lblTemp_EcouleConfig As System.Windows.Forms.Label
    Friend WithEvents lblEstimationConfig As System.Windows.Forms.Label
    Friend WithEvents chkDateFin As System.Windows.Forms.CheckBox
    Friend WithEvents chkDateDebut As System.Windows.Forms.CheckBox
    Friend WithEvents cmdSauvegarde As System.Windows.Forms.Button
    Friend WithEvents cmdMAJConf As System.Windows.Forms.Button
    Friend WithEvents cmdEffaceConf As System.Windows.Forms.Button
    Friend WithEvents txtMaxCpt As System.Windows.Forms.TextBox
    Friend WithEvents txtCurCpt As System.Windows.Forms.TextBox
    Friend WithEvents txtMaxCptConf As System.Windows.Forms.TextBox
    Friend WithEvents txtCurCptConf As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FichierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_mnu_Quitter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_mnu_APropos As System.Windows.Forms.ToolStripMenuItem

End Class

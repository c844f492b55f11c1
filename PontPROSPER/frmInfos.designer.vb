<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInfos
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txt_Version_Prosper = New CalreVo.Controls.VSTextBox
        Me.txt_Version_Reflex = New CalreVo.Controls.VSTextBox
        Me.txt_Nom_Serveur_Prosper = New CalreVo.Controls.VSTextBox
        Me.txt_Nom_Serveur_Reflex = New CalreVo.Controls.VSTextBox
        Me.txt_Nom_Base_Prosper = New CalreVo.Controls.VSTextBox
        Me.txt_Nom_Base_Reflex = New CalreVo.Controls.VSTextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chk_CubeFacture = New System.Windows.Forms.CheckBox
        Me.chk_CubePR = New System.Windows.Forms.CheckBox
        Me.chk_CubeCommande = New System.Windows.Forms.CheckBox
        Me.chk_CubeAchat = New System.Windows.Forms.CheckBox
        Me.chk_CubeDevis = New System.Windows.Forms.CheckBox
        Me.btn_OK = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_Version_Prosper
        '
        Me.txt_Version_Prosper.LabelText = "Numéro de la version PROSPER"
        Me.txt_Version_Prosper.Location = New System.Drawing.Point(12, 116)
        Me.txt_Version_Prosper.Name = "txt_Version_Prosper"
        Me.txt_Version_Prosper.ReadOnly = True
        Me.txt_Version_Prosper.Size = New System.Drawing.Size(331, 20)
        Me.txt_Version_Prosper.TabIndex = 0
        Me.txt_Version_Prosper.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Version_Reflex
        '
        Me.txt_Version_Reflex.LabelText = "Numéro de version ReflexCLient"
        Me.txt_Version_Reflex.Location = New System.Drawing.Point(12, 142)
        Me.txt_Version_Reflex.Name = "txt_Version_Reflex"
        Me.txt_Version_Reflex.ReadOnly = True
        Me.txt_Version_Reflex.Size = New System.Drawing.Size(331, 20)
        Me.txt_Version_Reflex.TabIndex = 1
        Me.txt_Version_Reflex.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Nom_Serveur_Prosper
        '
        Me.txt_Nom_Serveur_Prosper.BoxWidth = 200
        Me.txt_Nom_Serveur_Prosper.LabelText = "Nom du serveur de la base Prosper"
        Me.txt_Nom_Serveur_Prosper.Location = New System.Drawing.Point(12, 12)
        Me.txt_Nom_Serveur_Prosper.Name = "txt_Nom_Serveur_Prosper"
        Me.txt_Nom_Serveur_Prosper.ReadOnly = True
        Me.txt_Nom_Serveur_Prosper.Size = New System.Drawing.Size(431, 20)
        Me.txt_Nom_Serveur_Prosper.TabIndex = 2
        '
        'txt_Nom_Serveur_Reflex
        '
        Me.txt_Nom_Serveur_Reflex.BoxWidth = 200
        Me.txt_Nom_Serveur_Reflex.LabelText = "Nom du serveur de la base ReflexClient"
        Me.txt_Nom_Serveur_Reflex.Location = New System.Drawing.Point(12, 64)
        Me.txt_Nom_Serveur_Reflex.Name = "txt_Nom_Serveur_Reflex"
        Me.txt_Nom_Serveur_Reflex.ReadOnly = True
        Me.txt_Nom_Serveur_Reflex.Size = New System.Drawing.Size(431, 20)
        Me.txt_Nom_Serveur_Reflex.TabIndex = 3
        '
        'txt_Nom_Base_Prosper
        '
        Me.txt_Nom_Base_Prosper.BoxWidth = 200
        Me.txt_Nom_Base_Prosper.LabelText = "Nom de la base Prosper"
        Me.txt_Nom_Base_Prosper.Location = New System.Drawing.Point(12, 38)
        Me.txt_Nom_Base_Prosper.Name = "txt_Nom_Base_Prosper"
        Me.txt_Nom_Base_Prosper.ReadOnly = True
        Me.txt_Nom_Base_Prosper.Size = New System.Drawing.Size(431, 20)
        Me.txt_Nom_Base_Prosper.TabIndex = 4
        '
        'txt_Nom_Base_Reflex
        '
        Me.txt_Nom_Base_Reflex.BoxWidth = 200
        Me.txt_Nom_Base_Reflex.LabelText = "Nom de la base ReflexClient"
        Me.txt_Nom_Base_Reflex.Location = New System.Drawing.Point(12, 90)
        Me.txt_Nom_Base_Reflex.Name = "txt_Nom_Base_Reflex"
        Me.txt_Nom_Base_Reflex.ReadOnly = True
        Me.txt_Nom_Base_Reflex.Size = New System.Drawing.Size(431, 20)
        Me.txt_Nom_Base_Reflex.TabIndex = 5
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chk_CubeFacture)
        Me.GroupBox1.Controls.Add(Me.chk_CubePR)
        Me.GroupBox1.Controls.Add(Me.chk_CubeCommande)
        Me.GroupBox1.Controls.Add(Me.chk_CubeAchat)
        Me.GroupBox1.Controls.Add(Me.chk_CubeDevis)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(10, 168)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(494, 78)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Liste des cubes actifs"
        '
        'chk_CubeFacture
        '
        Me.chk_CubeFacture.AutoSize = True
        Me.chk_CubeFacture.Location = New System.Drawing.Point(327, 20)
        Me.chk_CubeFacture.Name = "chk_CubeFacture"
        Me.chk_CubeFacture.Size = New System.Drawing.Size(95, 17)
        Me.chk_CubeFacture.TabIndex = 4
        Me.chk_CubeFacture.Text = "Cube Factures"
        Me.chk_CubeFacture.UseVisualStyleBackColor = True
        '
        'chk_CubePR
        '
        Me.chk_CubePR.AutoSize = True
        Me.chk_CubePR.Location = New System.Drawing.Point(151, 44)
        Me.chk_CubePR.Name = "chk_CubePR"
        Me.chk_CubePR.Size = New System.Drawing.Size(121, 17)
        Me.chk_CubePR.TabIndex = 3
        Me.chk_CubePR.Text = "Cube Prix de revient"
        Me.chk_CubePR.UseVisualStyleBackColor = True
        '
        'chk_CubeCommande
        '
        Me.chk_CubeCommande.AutoSize = True
        Me.chk_CubeCommande.Location = New System.Drawing.Point(151, 20)
        Me.chk_CubeCommande.Name = "chk_CubeCommande"
        Me.chk_CubeCommande.Size = New System.Drawing.Size(112, 17)
        Me.chk_CubeCommande.TabIndex = 2
        Me.chk_CubeCommande.Text = "Cube Commandes"
        Me.chk_CubeCommande.UseVisualStyleBackColor = True
        '
        'chk_CubeAchat
        '
        Me.chk_CubeAchat.AutoSize = True
        Me.chk_CubeAchat.Location = New System.Drawing.Point(7, 44)
        Me.chk_CubeAchat.Name = "chk_CubeAchat"
        Me.chk_CubeAchat.Size = New System.Drawing.Size(87, 17)
        Me.chk_CubeAchat.TabIndex = 1
        Me.chk_CubeAchat.Text = "Cube Achats"
        Me.chk_CubeAchat.UseVisualStyleBackColor = True
        '
        'chk_CubeDevis
        '
        Me.chk_CubeDevis.AutoSize = True
        Me.chk_CubeDevis.Location = New System.Drawing.Point(7, 20)
        Me.chk_CubeDevis.Name = "chk_CubeDevis"
        Me.chk_CubeDevis.Size = New System.Drawing.Size(81, 17)
        Me.chk_CubeDevis.TabIndex = 0
        Me.chk_CubeDevis.Text = "Cube Devis"
        Me.chk_CubeDevis.UseVisualStyleBackColor = True
        '
        'btn_OK
        '
        Me.btn_OK.Location = New System.Drawing.Point(225, 263)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(75, 23)
        Me.btn_OK.TabIndex = 7
        Me.btn_OK.Text = "OK"
        Me.btn_OK.UseVisualStyleBackColor = True
        '
        'frmInfos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(525, 298)
        Me.Controls.Add(Me.btn_OK)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txt_Nom_Base_Reflex)
        Me.Controls.Add(Me.txt_Nom_Base_Prosper)
        Me.Controls.Add(Me.txt_Nom_Serveur_Reflex)
        Me.Controls.Add(Me.txt_Nom_Serveur_Prosper)
        Me.Controls.Add(Me.txt_Version_Reflex)
        Me.Controls.Add(Me.txt_Version_Prosper)
        Me.Name = "frmInfos"
        Me.Text = "Formulaire d'information sur la configuration courante"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txt_Version_Prosper As CalreVo.Controls.VSTextBox
    Friend WithEvents txt_Version_Reflex As CalreVo.Controls.VSTextBox
    Friend WithEvents txt_Nom_Serveur_Prosper As CalreVo.Controls.VSTextBox
    Friend WithEvents txt_Nom_Serveur_Reflex As CalreVo.Controls.VSTextBox
    Friend WithEvents txt_Nom_Base_Prosper As CalreVo.Controls.VSTextBox
    Friend WithEvents txt_Nom_Base_Reflex As CalreVo.Controls.VSTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chk_CubeFacture As System.Windows.Forms.CheckBox
    Friend WithEvents chk_CubePR As System.Windows.Forms.CheckBox
    Friend WithEvents chk_CubeCommande As System.Windows.Forms.CheckBox
    Friend WithEvents chk_CubeAchat As System.Windows.Forms.CheckBox
    Friend WithEvents chk_CubeDevis As System.Windows.Forms.CheckBox
    Friend WithEvents btn_OK As System.Windows.Forms.Button
End Class

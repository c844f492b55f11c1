<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAPropos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAPropos))
        Me.lbl_SepCopyright = New System.Windows.Forms.Label
        Me.Link_Produit = New System.Windows.Forms.LinkLabel
        Me.btn_Infos = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.lbl_Avertissement = New System.Windows.Forms.Label
        Me.lbl_Copyright = New System.Windows.Forms.Label
        Me.lbl_Licence = New System.Windows.Forms.Label
        Me.btn_Fermer = New System.Windows.Forms.Button
        Me.btn_Configurer = New System.Windows.Forms.Button
        Me.lbl_App = New System.Windows.Forms.Label
        Me.lbl_CopyrightComposants = New System.Windows.Forms.LinkLabel
        Me.Pan_logo = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Pan_logo.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_SepCopyright
        '
        Me.lbl_SepCopyright.BackColor = System.Drawing.Color.Silver
        Me.lbl_SepCopyright.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl_SepCopyright.Location = New System.Drawing.Point(109, 84)
        Me.lbl_SepCopyright.Name = "lbl_SepCopyright"
        Me.lbl_SepCopyright.Size = New System.Drawing.Size(344, 2)
        Me.lbl_SepCopyright.TabIndex = 30
        '
        'Link_Produit
        '
        Me.Link_Produit.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Link_Produit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Link_Produit.LinkArea = New System.Windows.Forms.LinkArea(15, 0)
        Me.Link_Produit.Location = New System.Drawing.Point(109, 60)
        Me.Link_Produit.Name = "Link_Produit"
        Me.Link_Produit.Size = New System.Drawing.Size(344, 16)
        Me.Link_Produit.TabIndex = 28
        Me.Link_Produit.Text = "xxx"
        Me.Link_Produit.UseCompatibleTextRendering = True
        '
        'btn_Infos
        '
        Me.btn_Infos.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btn_Infos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btn_Infos.Location = New System.Drawing.Point(341, 316)
        Me.btn_Infos.Name = "btn_Infos"
        Me.btn_Infos.Size = New System.Drawing.Size(112, 24)
        Me.btn_Infos.TabIndex = 27
        Me.btn_Infos.Text = "Paramètrage"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Silver
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(13, 276)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(440, 2)
        Me.Label2.TabIndex = 26
        '
        'lbl_Avertissement
        '
        Me.lbl_Avertissement.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_Avertissement.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.lbl_Avertissement.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl_Avertissement.Location = New System.Drawing.Point(13, 284)
        Me.lbl_Avertissement.Name = "lbl_Avertissement"
        Me.lbl_Avertissement.Size = New System.Drawing.Size(320, 83)
        Me.lbl_Avertissement.TabIndex = 19
        Me.lbl_Avertissement.Text = "XXX"
        '
        'lbl_Copyright
        '
        Me.lbl_Copyright.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lbl_Copyright.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl_Copyright.Location = New System.Drawing.Point(109, 36)
        Me.lbl_Copyright.Name = "lbl_Copyright"
        Me.lbl_Copyright.Size = New System.Drawing.Size(344, 16)
        Me.lbl_Copyright.TabIndex = 25
        Me.lbl_Copyright.Text = "xxx"
        '
        'lbl_Licence
        '
        Me.lbl_Licence.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Licence.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl_Licence.Location = New System.Drawing.Point(109, 164)
        Me.lbl_Licence.Name = "lbl_Licence"
        Me.lbl_Licence.Size = New System.Drawing.Size(344, 104)
        Me.lbl_Licence.TabIndex = 24
        Me.lbl_Licence.Text = "xxx"
        '
        'btn_Fermer
        '
        Me.btn_Fermer.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Fermer.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btn_Fermer.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btn_Fermer.Location = New System.Drawing.Point(341, 348)
        Me.btn_Fermer.Name = "btn_Fermer"
        Me.btn_Fermer.Size = New System.Drawing.Size(112, 24)
        Me.btn_Fermer.TabIndex = 23
        Me.btn_Fermer.Text = "Fermer"
        '
        'btn_Configurer
        '
        Me.btn_Configurer.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btn_Configurer.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btn_Configurer.Location = New System.Drawing.Point(341, 284)
        Me.btn_Configurer.Name = "btn_Configurer"
        Me.btn_Configurer.Size = New System.Drawing.Size(112, 24)
        Me.btn_Configurer.TabIndex = 22
        Me.btn_Configurer.Text = "Configuration..."
        '
        'lbl_App
        '
        Me.lbl_App.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lbl_App.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl_App.Location = New System.Drawing.Point(109, 12)
        Me.lbl_App.Name = "lbl_App"
        Me.lbl_App.Size = New System.Drawing.Size(344, 16)
        Me.lbl_App.TabIndex = 21
        Me.lbl_App.Text = "XXX"
        '
        'lbl_CopyrightComposants
        '
        Me.lbl_CopyrightComposants.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lbl_CopyrightComposants.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl_CopyrightComposants.LinkArea = New System.Windows.Forms.LinkArea(15, 0)
        Me.lbl_CopyrightComposants.Location = New System.Drawing.Point(109, 92)
        Me.lbl_CopyrightComposants.Name = "lbl_CopyrightComposants"
        Me.lbl_CopyrightComposants.Size = New System.Drawing.Size(344, 64)
        Me.lbl_CopyrightComposants.TabIndex = 29
        Me.lbl_CopyrightComposants.Text = "xxx"
        Me.lbl_CopyrightComposants.UseCompatibleTextRendering = True
        '
        'Pan_logo
        '
        Me.Pan_logo.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Pan_logo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pan_logo.Controls.Add(Me.PictureBox1)
        Me.Pan_logo.Location = New System.Drawing.Point(12, 12)
        Me.Pan_logo.Name = "Pan_logo"
        Me.Pan_logo.Size = New System.Drawing.Size(88, 256)
        Me.Pan_logo.TabIndex = 31
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(7, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'frmAPropos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(459, 375)
        Me.Controls.Add(Me.Pan_logo)
        Me.Controls.Add(Me.lbl_SepCopyright)
        Me.Controls.Add(Me.Link_Produit)
        Me.Controls.Add(Me.btn_Infos)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl_Avertissement)
        Me.Controls.Add(Me.lbl_Copyright)
        Me.Controls.Add(Me.lbl_Licence)
        Me.Controls.Add(Me.btn_Fermer)
        Me.Controls.Add(Me.btn_Configurer)
        Me.Controls.Add(Me.lbl_App)
        Me.Controls.Add(Me.lbl_CopyrightComposants)
        Me.Name = "frmAPropos"
        Me.Text = "frmAPropos"
        Me.Pan_logo.ResumeLayout(False)
        Me.Pan_logo.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl_SepCopyright As System.Windows.Forms.Label
    Friend WithEvents Link_Produit As System.Windows.Forms.LinkLabel
    Friend WithEvents btn_Infos As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_Avertissement As System.Windows.Forms.Label
    Friend WithEvents lbl_Copyright As System.Windows.Forms.Label
    Friend WithEvents lbl_Licence As System.Windows.Forms.Label
    Friend WithEvents btn_Fermer As System.Windows.Forms.Button
    Friend WithEvents btn_Configurer As System.Windows.Forms.Button
    Friend WithEvents lbl_App As System.Windows.Forms.Label
    Friend WithEvents lbl_CopyrightComposants As System.Windows.Forms.LinkLabel
    Friend WithEvents Pan_logo As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Friend WithEvents dtgJournal As System.Windows.Forms.DataGridView
    Friend WithEvents dirSelect As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtRepertoire As System.Windows.Forms.TextBox
    Friend WithEvents btnRepertoire As System.Windows.Forms.Button
    Friend WithEvents lblDu As System.Windows.Forms.Label
    Friend WithEvents btnAffiche As System.Windows.Forms.Button
    Friend WithEvents lblJournal As System.Windows.Forms.Label
    Friend WithEvents dtpJournal As System.Windows.Forms.DateTimePicker
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.dtgJournal = New System.Windows.Forms.DataGridView
        Me.dirSelect = New System.Windows.Forms.FolderBrowserDialog
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtRepertoire = New System.Windows.Forms.TextBox
        Me.btnRepertoire = New System.Windows.Forms.Button
        Me.lblDu = New System.Windows.Forms.Label
        Me.btnAffiche = New System.Windows.Forms.Button
        Me.lblJournal = New System.Windows.Forms.Label
        Me.dtpJournal = New System.Windows.Forms.DateTimePicker
        CType(Me.dtgJournal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgJournal
        '
        Me.dtgJournal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgJournal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgJournal.Location = New System.Drawing.Point(0, 65)
        Me.dtgJournal.Name = "dtgJournal"
        Me.dtgJournal.Size = New System.Drawing.Size(519, 285)
        Me.dtgJournal.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtRepertoire)
        Me.Panel1.Controls.Add(Me.btnRepertoire)
        Me.Panel1.Controls.Add(Me.lblDu)
        Me.Panel1.Controls.Add(Me.btnAffiche)
        Me.Panel1.Controls.Add(Me.lblJournal)
        Me.Panel1.Controls.Add(Me.dtpJournal)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(519, 65)
        Me.Panel1.TabIndex = 7
        '
        'txtRepertoire
        '
        Me.txtRepertoire.Location = New System.Drawing.Point(232, 43)
        Me.txtRepertoire.Name = "txtRepertoire"
        Me.txtRepertoire.Size = New System.Drawing.Size(198, 20)
        Me.txtRepertoire.TabIndex = 12
        '
        'btnRepertoire
        '
        Me.btnRepertoire.Location = New System.Drawing.Point(232, 16)
        Me.btnRepertoire.Name = "btnRepertoire"
        Me.btnRepertoire.Size = New System.Drawing.Size(75, 23)
        Me.btnRepertoire.TabIndex = 11
        Me.btnRepertoire.Text = "Repertoire"
        Me.btnRepertoire.UseVisualStyleBackColor = True
        '
        'lblDu
        '
        Me.lblDu.AutoSize = True
        Me.lblDu.Location = New System.Drawing.Point(12, 22)
        Me.lblDu.Name = "lblDu"
        Me.lblDu.Size = New System.Drawing.Size(27, 13)
        Me.lblDu.TabIndex = 10
        Me.lblDu.Text = "Du :"
        '
        'btnAffiche
        '
        Me.btnAffiche.Location = New System.Drawing.Point(432, 17)
        Me.btnAffiche.Name = "btnAffiche"
        Me.btnAffiche.Size = New System.Drawing.Size(75, 23)
        Me.btnAffiche.TabIndex = 9
        Me.btnAffiche.Text = "Afficher"
        Me.btnAffiche.UseVisualStyleBackColor = True
        '
        'lblJournal
        '
        Me.lblJournal.AutoSize = True
        Me.lblJournal.Location = New System.Drawing.Point(12, 1)
        Me.lblJournal.Name = "lblJournal"
        Me.lblJournal.Size = New System.Drawing.Size(99, 13)
        Me.lblJournal.TabIndex = 8
        Me.lblJournal.Text = "Visualiser le journal "
        '
        'dtpJournal
        '
        Me.dtpJournal.Location = New System.Drawing.Point(12, 43)
        Me.dtpJournal.Name = "dtpJournal"
        Me.dtpJournal.Size = New System.Drawing.Size(200, 20)
        Me.dtpJournal.TabIndex = 7
        '
        'FrmLog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(519, 350)
        Me.Controls.Add(Me.dtgJournal)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmLog"
        Me.Text = "FrmLog"
        CType(Me.dtgJournal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class requetes_sql
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.consigne = New System.Windows.Forms.Label
        Me.requete = New System.Windows.Forms.TextBox
        Me.executer = New System.Windows.Forms.Button
        Me.aide = New System.Windows.Forms.Button
        Me.voir_schema = New System.Windows.Forms.Button
        Me.bilan = New System.Windows.Forms.Label
        Me.resultats = New System.Windows.Forms.DataGridView
        CType(Me.resultats, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'consigne
        '
        Me.consigne.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.consigne.Location = New System.Drawing.Point(12, 9)
        Me.consigne.Name = "consigne"
        Me.consigne.Size = New System.Drawing.Size(600, 32)
        Me.consigne.TabIndex = 0
        Me.consigne.Text = "Tapez votre requête SQL sur les tables ALBUMS, SERIES et AUTEURS, puis cliquez sur Exécuter. Une requête SELECT montre ses lignes ; les autres modifient la base."
        '
        'requete
        '
        Me.requete.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.requete.ForeColor = System.Drawing.Color.Green
        Me.requete.Location = New System.Drawing.Point(12, 44)
        Me.requete.Multiline = True
        Me.requete.Name = "requete"
        Me.requete.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.requete.Size = New System.Drawing.Size(600, 60)
        Me.requete.TabIndex = 1
        Me.requete.Text = "SELECT * FROM ALBUMS"
        '
        'executer
        '
        Me.executer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.executer.Image = My.Resources.Resources.Run
        Me.executer.Location = New System.Drawing.Point(12, 110)
        Me.executer.Name = "executer"
        Me.executer.Size = New System.Drawing.Size(140, 30)
        Me.executer.TabIndex = 2
        Me.executer.Text = "Exécuter"
        Me.executer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'aide
        '
        Me.aide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.aide.Image = My.Resources.Resources.Help
        Me.aide.Location = New System.Drawing.Point(322, 110)
        Me.aide.Name = "aide"
        Me.aide.Size = New System.Drawing.Size(140, 30)
        Me.aide.TabIndex = 3
        Me.aide.Text = "Petite aide au SQL"
        Me.aide.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'voir_schema
        '
        Me.voir_schema.Cursor = System.Windows.Forms.Cursors.Hand
        Me.voir_schema.Image = My.Resources.Resources.Document
        Me.voir_schema.Location = New System.Drawing.Point(472, 110)
        Me.voir_schema.Name = "voir_schema"
        Me.voir_schema.Size = New System.Drawing.Size(140, 30)
        Me.voir_schema.TabIndex = 4
        Me.voir_schema.Text = "Schema de la base"
        Me.voir_schema.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'bilan
        '
        Me.bilan.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Italic)
        Me.bilan.Location = New System.Drawing.Point(12, 146)
        Me.bilan.Name = "bilan"
        Me.bilan.Size = New System.Drawing.Size(600, 18)
        Me.bilan.TabIndex = 5
        '
        'resultats
        '
        Me.resultats.AllowUserToAddRows = False
        Me.resultats.AllowUserToDeleteRows = False
        Me.resultats.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.resultats.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.resultats.Location = New System.Drawing.Point(12, 167)
        Me.resultats.Name = "resultats"
        Me.resultats.ReadOnly = True
        Me.resultats.Size = New System.Drawing.Size(600, 262)
        Me.resultats.TabIndex = 6
        '
        'requetes_sql
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(624, 441)
        Me.Controls.Add(Me.resultats)
        Me.Controls.Add(Me.bilan)
        Me.Controls.Add(Me.voir_schema)
        Me.Controls.Add(Me.aide)
        Me.Controls.Add(Me.executer)
        Me.Controls.Add(Me.requete)
        Me.Controls.Add(Me.consigne)
        Me.Name = "requetes_sql"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Requêtes SQL sur mesure"
        CType(Me.resultats, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents consigne As System.Windows.Forms.Label
    Friend WithEvents requete As System.Windows.Forms.TextBox
    Friend WithEvents executer As System.Windows.Forms.Button
    Friend WithEvents aide As System.Windows.Forms.Button
    Friend WithEvents voir_schema As System.Windows.Forms.Button
    Friend WithEvents bilan As System.Windows.Forms.Label
    Friend WithEvents resultats As System.Windows.Forms.DataGridView
End Class

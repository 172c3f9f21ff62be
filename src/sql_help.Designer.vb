<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sql_help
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

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sql_help))
        Me.intro = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.insert = New System.Windows.Forms.GroupBox()
        Me.insert_description = New System.Windows.Forms.Label()
        Me.insert_exemple = New System.Windows.Forms.TextBox()
        Me.update_r = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.update_description = New System.Windows.Forms.Label()
        Me.delete_r = New System.Windows.Forms.GroupBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.delete_description = New System.Windows.Forms.Label()
        Me.close_help = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.insert.SuspendLayout()
        Me.update_r.SuspendLayout()
        Me.delete_r.SuspendLayout()
        Me.SuspendLayout()
        '
        'intro
        '
        Me.intro.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.intro.Location = New System.Drawing.Point(79, 9)
        Me.intro.Name = "intro"
        Me.intro.Size = New System.Drawing.Size(447, 74)
        Me.intro.TabIndex = 0
        Me.intro.Text = resources.GetString("intro.Text")
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Help
        Me.PictureBox1.InitialImage = My.Resources.Resources.Help
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(61, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'insert
        '
        Me.insert.Controls.Add(Me.insert_exemple)
        Me.insert.Controls.Add(Me.insert_description)
        Me.insert.Location = New System.Drawing.Point(12, 86)
        Me.insert.Name = "insert"
        Me.insert.Size = New System.Drawing.Size(514, 101)
        Me.insert.TabIndex = 2
        Me.insert.TabStop = False
        Me.insert.Text = "La requête INSERT"
        '
        'insert_description
        '
        Me.insert_description.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.insert_description.Location = New System.Drawing.Point(6, 16)
        Me.insert_description.Name = "insert_description"
        Me.insert_description.Size = New System.Drawing.Size(502, 47)
        Me.insert_description.TabIndex = 3
        Me.insert_description.Text = "Ce type de requete permet d'inserer des données dans une table de la base. Exempl" & _
            "e, la requête ci dessous va créer dans la table AUTEURS l'auteur Franquin, sans " & _
            "en spécifier les dates."
        '
        'insert_exemple
        '
        Me.insert_exemple.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.insert_exemple.Font = New System.Drawing.Font("Courier New", 7.5!)
        Me.insert_exemple.ForeColor = System.Drawing.Color.Green
        Me.insert_exemple.Location = New System.Drawing.Point(9, 66)
        Me.insert_exemple.Multiline = True
        Me.insert_exemple.Name = "insert_exemple"
        Me.insert_exemple.Size = New System.Drawing.Size(499, 18)
        Me.insert_exemple.TabIndex = 4
        Me.insert_exemple.Text = "INSERT into AUTEURS values ('Franquin' , 'André' , NULL , NULL , 'Dessinateur')"
        '
        'update_r
        '
        Me.update_r.Controls.Add(Me.TextBox1)
        Me.update_r.Controls.Add(Me.update_description)
        Me.update_r.Location = New System.Drawing.Point(12, 193)
        Me.update_r.Name = "update_r"
        Me.update_r.Size = New System.Drawing.Size(514, 101)
        Me.update_r.TabIndex = 5
        Me.update_r.TabStop = False
        Me.update_r.Text = "La requête UPDATE"
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Courier New", 7.5!)
        Me.TextBox1.ForeColor = System.Drawing.Color.Green
        Me.TextBox1.Location = New System.Drawing.Point(9, 66)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(499, 18)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.Text = "UPDATE ALBUMS SET Edition = 'EO' WHERE Série = 'Lucien'"
        '
        'update_description
        '
        Me.update_description.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.update_description.Location = New System.Drawing.Point(6, 16)
        Me.update_description.Name = "update_description"
        Me.update_description.Size = New System.Drawing.Size(502, 47)
        Me.update_description.TabIndex = 3
        Me.update_description.Text = "Comme son nom l'indique, ce type de requête permet de mettre à jour certaines don" & _
            "nées. Exemple, la requête ci dessous va enregistrer la mention EO pour tous les " & _
            "albums de la série ""Lucien"""
        '
        'delete_r
        '
        Me.delete_r.Controls.Add(Me.TextBox2)
        Me.delete_r.Controls.Add(Me.delete_description)
        Me.delete_r.Location = New System.Drawing.Point(12, 300)
        Me.delete_r.Name = "delete_r"
        Me.delete_r.Size = New System.Drawing.Size(514, 108)
        Me.delete_r.TabIndex = 6
        Me.delete_r.TabStop = False
        Me.delete_r.Text = "La requête DELETE"
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Font = New System.Drawing.Font("Courier New", 7.5!)
        Me.TextBox2.ForeColor = System.Drawing.Color.Green
        Me.TextBox2.Location = New System.Drawing.Point(9, 78)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(499, 18)
        Me.TextBox2.TabIndex = 4
        Me.TextBox2.Text = "DELETE from SERIES WHERE Complète = 0"
        '
        'delete_description
        '
        Me.delete_description.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.delete_description.Location = New System.Drawing.Point(6, 16)
        Me.delete_description.Name = "delete_description"
        Me.delete_description.Size = New System.Drawing.Size(502, 65)
        Me.delete_description.TabIndex = 3
        Me.delete_description.Text = resources.GetString("delete_description.Text")
        '
        'close_help
        '
        Me.close_help.Cursor = System.Windows.Forms.Cursors.Hand
        Me.close_help.Location = New System.Drawing.Point(224, 414)
        Me.close_help.Name = "close_help"
        Me.close_help.Size = New System.Drawing.Size(75, 23)
        Me.close_help.TabIndex = 7
        Me.close_help.Text = "Fermer l'aide"
        Me.close_help.UseVisualStyleBackColor = True
        '
        'sql_help
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ClientSize = New System.Drawing.Size(538, 445)
        Me.Controls.Add(Me.close_help)
        Me.Controls.Add(Me.delete_r)
        Me.Controls.Add(Me.update_r)
        Me.Controls.Add(Me.insert)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.intro)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "sql_help"
        Me.Text = "Petite aide au SQL"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.insert.ResumeLayout(False)
        Me.insert.PerformLayout()
        Me.update_r.ResumeLayout(False)
        Me.update_r.PerformLayout()
        Me.delete_r.ResumeLayout(False)
        Me.delete_r.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents intro As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents insert As System.Windows.Forms.GroupBox
    Friend WithEvents insert_exemple As System.Windows.Forms.TextBox
    Friend WithEvents insert_description As System.Windows.Forms.Label
    Friend WithEvents update_r As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents update_description As System.Windows.Forms.Label
    Friend WithEvents delete_r As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents delete_description As System.Windows.Forms.Label
    Friend WithEvents close_help As System.Windows.Forms.Button
End Class

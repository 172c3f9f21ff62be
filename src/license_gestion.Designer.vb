<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class license_gestion
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Disposed pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(license_gestion))
        Me.infos_de_license = New System.Windows.Forms.Label()
        Me.exit_about = New System.Windows.Forms.Button()
        Me.activation_name = New System.Windows.Forms.TextBox()
        Me.activation_key = New System.Windows.Forms.TextBox()
        Me.activation_button = New System.Windows.Forms.Button()
        Me.mail = New System.Windows.Forms.PictureBox()
        CType(Me.mail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'infos_de_license
        '
        Me.infos_de_license.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.infos_de_license.Location = New System.Drawing.Point(12, 9)
        Me.infos_de_license.Name = "infos_de_license"
        Me.infos_de_license.Size = New System.Drawing.Size(449, 123)
        Me.infos_de_license.TabIndex = 0
        Me.infos_de_license.Text = resources.GetString("infos_de_license.Text")
        '
        'exit_about
        '
        Me.exit_about.Cursor = System.Windows.Forms.Cursors.Hand
        Me.exit_about.Location = New System.Drawing.Point(281, 320)
        Me.exit_about.Name = "exit_about"
        Me.exit_about.Size = New System.Drawing.Size(123, 23)
        Me.exit_about.TabIndex = 36
        Me.exit_about.Text = "Fermer cette fenêtre"
        Me.exit_about.UseVisualStyleBackColor = True
        '
        'activation_name
        '
        Me.activation_name.BackColor = System.Drawing.Color.Bisque
        Me.activation_name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.activation_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.activation_name.ForeColor = System.Drawing.Color.SaddleBrown
        Me.activation_name.Location = New System.Drawing.Point(15, 149)
        Me.activation_name.Name = "activation_name"
        Me.activation_name.Size = New System.Drawing.Size(435, 19)
        Me.activation_name.TabIndex = 38
        Me.activation_name.Text = "Entrez ici votre nom d'utilisateur"
        '
        'activation_key
        '
        Me.activation_key.BackColor = System.Drawing.Color.Bisque
        Me.activation_key.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.activation_key.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.activation_key.ForeColor = System.Drawing.Color.SaddleBrown
        Me.activation_key.Location = New System.Drawing.Point(15, 189)
        Me.activation_key.Name = "activation_key"
        Me.activation_key.Size = New System.Drawing.Size(435, 19)
        Me.activation_key.TabIndex = 39
        Me.activation_key.Text = "Entrez ici votre clé de license"
        '
        'activation_button
        '
        Me.activation_button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.activation_button.Location = New System.Drawing.Point(165, 235)
        Me.activation_button.Name = "activation_button"
        Me.activation_button.Size = New System.Drawing.Size(123, 23)
        Me.activation_button.TabIndex = 40
        Me.activation_button.Text = "M'enregistrer"
        Me.activation_button.UseVisualStyleBackColor = True
        '
        'mail
        '
        Me.mail.BackColor = System.Drawing.Color.SandyBrown
        Me.mail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.mail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mail.Image = My.Resources.Resources.email
        Me.mail.Location = New System.Drawing.Point(79, 309)
        Me.mail.Name = "mail"
        Me.mail.Size = New System.Drawing.Size(36, 35)
        Me.mail.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.mail.TabIndex = 37
        Me.mail.TabStop = False
        Me.mail.Tag = "Nous contacter"
        '
        'license_gestion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SandyBrown
        Me.ClientSize = New System.Drawing.Size(473, 355)
        Me.Controls.Add(Me.activation_button)
        Me.Controls.Add(Me.activation_key)
        Me.Controls.Add(Me.activation_name)
        Me.Controls.Add(Me.mail)
        Me.Controls.Add(Me.exit_about)
        Me.Controls.Add(Me.infos_de_license)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "license_gestion"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gestionnaire de License de GestiBulles"
        CType(Me.mail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents infos_de_license As System.Windows.Forms.Label
    Friend WithEvents mail As System.Windows.Forms.PictureBox
    Friend WithEvents exit_about As System.Windows.Forms.Button
    Friend WithEvents activation_name As System.Windows.Forms.TextBox
    Friend WithEvents activation_key As System.Windows.Forms.TextBox
    Friend WithEvents activation_button As System.Windows.Forms.Button
End Class

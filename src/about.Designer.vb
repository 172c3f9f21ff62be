<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class about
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(about))
        Me.about_description_gestibulles = New System.Windows.Forms.Label
        Me.description_gestibulles = New System.Windows.Forms.Label
        Me.exit_about = New System.Windows.Forms.Button
        Me.license_panel = New System.Windows.Forms.Panel
        Me.license = New System.Windows.Forms.Label
        Me.copyright = New System.Windows.Forms.Label
        Me.mail = New System.Windows.Forms.PictureBox
        Me.support = New System.Windows.Forms.PictureBox
        Me.web = New System.Windows.Forms.PictureBox
        Me.logo_2 = New System.Windows.Forms.PictureBox
        Me.license_panel.SuspendLayout()
        CType(Me.mail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.support, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.web, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.logo_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'about_description_gestibulles
        '
        Me.about_description_gestibulles.AutoSize = True
        Me.about_description_gestibulles.Font = New System.Drawing.Font("Trebuchet MS", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.about_description_gestibulles.ForeColor = System.Drawing.Color.DarkBlue
        Me.about_description_gestibulles.Location = New System.Drawing.Point(-1, 96)
        Me.about_description_gestibulles.Name = "about_description_gestibulles"
        Me.about_description_gestibulles.Size = New System.Drawing.Size(327, 35)
        Me.about_description_gestibulles.TabIndex = 28
        Me.about_description_gestibulles.Text = "Gérer sa Collection de BD"
        '
        'description_gestibulles
        '
        Me.description_gestibulles.AutoSize = True
        Me.description_gestibulles.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.description_gestibulles.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.description_gestibulles.Location = New System.Drawing.Point(19, 142)
        Me.description_gestibulles.Name = "description_gestibulles"
        Me.description_gestibulles.Size = New System.Drawing.Size(441, 52)
        Me.description_gestibulles.TabIndex = 29
        Me.description_gestibulles.Text = "Gérez vos Albums, vos Auteurs et vos Séries simplement et facilement." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Effectuez des requèt" & _
            "es SQL personnalisées sur l'ensemble de votre collection" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.description_gestibulles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'exit_about
        '
        Me.exit_about.Cursor = System.Windows.Forms.Cursors.Hand
        Me.exit_about.Location = New System.Drawing.Point(337, 297)
        Me.exit_about.Name = "exit_about"
        Me.exit_about.Size = New System.Drawing.Size(123, 23)
        Me.exit_about.TabIndex = 30
        Me.exit_about.Text = "Fermer cette fenêtre"
        Me.exit_about.UseVisualStyleBackColor = True
        '
        'license_panel
        '
        Me.license_panel.BackColor = System.Drawing.Color.NavajoWhite
        Me.license_panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.license_panel.Controls.Add(Me.license)
        Me.license_panel.Location = New System.Drawing.Point(32, 198)
        Me.license_panel.Name = "license_panel"
        Me.license_panel.Size = New System.Drawing.Size(414, 48)
        Me.license_panel.TabIndex = 31
        '
        'license
        '
        Me.license.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.license.Location = New System.Drawing.Point(3, 0)
        Me.license.Name = "license"
        Me.license.Size = New System.Drawing.Size(406, 46)
        Me.license.TabIndex = 0
        Me.license.Text = "Version Démo"
        Me.license.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'copyright
        '
        Me.copyright.AutoSize = True
        Me.copyright.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.copyright.Location = New System.Drawing.Point(29, 249)
        Me.copyright.Name = "copyright"
        Me.copyright.Size = New System.Drawing.Size(193, 34)
        Me.copyright.TabIndex = 32
        Me.copyright.Text = "Copyright © TelneTec 2007" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All Rights reserved" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'mail
        '
        Me.mail.BackColor = System.Drawing.Color.DodgerBlue
        Me.mail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.mail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mail.Image = My.Resources.Resources.email
        Me.mail.Location = New System.Drawing.Point(135, 286)
        Me.mail.Name = "mail"
        Me.mail.Size = New System.Drawing.Size(36, 35)
        Me.mail.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.mail.TabIndex = 35
        Me.mail.TabStop = False
        Me.mail.Tag = "Nous contacter"
        '
        'support
        '
        Me.support.BackColor = System.Drawing.Color.DodgerBlue
        Me.support.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.support.Cursor = System.Windows.Forms.Cursors.Hand
        Me.support.Image = My.Resources.Resources.Chat
        Me.support.Location = New System.Drawing.Point(84, 286)
        Me.support.Name = "support"
        Me.support.Size = New System.Drawing.Size(36, 35)
        Me.support.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.support.TabIndex = 34
        Me.support.TabStop = False
        Me.support.Tag = "Obtenez du support sur le Forum Officiel"
        '
        'web
        '
        Me.web.BackColor = System.Drawing.Color.DodgerBlue
        Me.web.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.web.Cursor = System.Windows.Forms.Cursors.Hand
        Me.web.Image = My.Resources.Resources.Globe
        Me.web.Location = New System.Drawing.Point(32, 286)
        Me.web.Name = "web"
        Me.web.Size = New System.Drawing.Size(36, 35)
        Me.web.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.web.TabIndex = 33
        Me.web.TabStop = False
        Me.web.Tag = "TelneTec sur le Web"
        '
        'logo_2
        '
        Me.logo_2.BackColor = System.Drawing.Color.DodgerBlue
        Me.logo_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.logo_2.Image = My.Resources.Resources.logo
        Me.logo_2.Location = New System.Drawing.Point(3, 3)
        Me.logo_2.Name = "logo_2"
        Me.logo_2.Size = New System.Drawing.Size(294, 95)
        Me.logo_2.TabIndex = 27
        Me.logo_2.TabStop = False
        '
        'about
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DodgerBlue
        Me.ClientSize = New System.Drawing.Size(481, 332)
        Me.Controls.Add(Me.mail)
        Me.Controls.Add(Me.support)
        Me.Controls.Add(Me.web)
        Me.Controls.Add(Me.copyright)
        Me.Controls.Add(Me.license_panel)
        Me.Controls.Add(Me.exit_about)
        Me.Controls.Add(Me.description_gestibulles)
        Me.Controls.Add(Me.about_description_gestibulles)
        Me.Controls.Add(Me.logo_2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "about"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "A Propos de GestiBulles - Version 0.6"
        Me.license_panel.ResumeLayout(False)
        CType(Me.mail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.support, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.web, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.logo_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents logo_2 As System.Windows.Forms.PictureBox
    Friend WithEvents about_description_gestibulles As System.Windows.Forms.Label
    Friend WithEvents description_gestibulles As System.Windows.Forms.Label
    Friend WithEvents exit_about As System.Windows.Forms.Button
    Friend WithEvents license_panel As System.Windows.Forms.Panel
    Friend WithEvents license As System.Windows.Forms.Label
    Friend WithEvents copyright As System.Windows.Forms.Label
    Friend WithEvents web As System.Windows.Forms.PictureBox
    Friend WithEvents support As System.Windows.Forms.PictureBox
    Friend WithEvents mail As System.Windows.Forms.PictureBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class delete_album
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
        Me.choix_album = New System.Windows.Forms.ListBox
        Me.supprimer = New System.Windows.Forms.Button
        Me.annuler = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'consigne
        '
        Me.consigne.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.consigne.Location = New System.Drawing.Point(12, 9)
        Me.consigne.Name = "consigne"
        Me.consigne.Size = New System.Drawing.Size(360, 32)
        Me.consigne.TabIndex = 0
        Me.consigne.Text = "Choisissez l'album à supprimer de la collection. La suppression sera écrite dans la base à l'enregistrement."
        '
        'choix_album
        '
        Me.choix_album.Location = New System.Drawing.Point(12, 44)
        Me.choix_album.Name = "choix_album"
        Me.choix_album.Size = New System.Drawing.Size(360, 173)
        Me.choix_album.TabIndex = 1
        '
        'supprimer
        '
        Me.supprimer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.supprimer.Image = My.Resources.Resources.Recycle_Bin_Full4
        Me.supprimer.Location = New System.Drawing.Point(12, 226)
        Me.supprimer.Name = "supprimer"
        Me.supprimer.Size = New System.Drawing.Size(175, 30)
        Me.supprimer.TabIndex = 2
        Me.supprimer.Text = "Supprimer cet album"
        Me.supprimer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'annuler
        '
        Me.annuler.Cursor = System.Windows.Forms.Cursors.Hand
        Me.annuler.Location = New System.Drawing.Point(197, 226)
        Me.annuler.Name = "annuler"
        Me.annuler.Size = New System.Drawing.Size(175, 30)
        Me.annuler.TabIndex = 3
        Me.annuler.Text = "Annuler"
        '
        'delete_album
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(384, 268)
        Me.Controls.Add(Me.annuler)
        Me.Controls.Add(Me.supprimer)
        Me.Controls.Add(Me.choix_album)
        Me.Controls.Add(Me.consigne)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "delete_album"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Supprimer un album de la Collection"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents consigne As System.Windows.Forms.Label
    Friend WithEvents choix_album As System.Windows.Forms.ListBox
    Friend WithEvents supprimer As System.Windows.Forms.Button
    Friend WithEvents annuler As System.Windows.Forms.Button
End Class

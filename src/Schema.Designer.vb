<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class schema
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(schema))
        Me.schema_base = New System.Windows.Forms.GroupBox
        Me.choose_table = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.albums = New System.Windows.Forms.PictureBox
        Me.series = New System.Windows.Forms.PictureBox
        Me.auteurs = New System.Windows.Forms.PictureBox
        Me.schema_base.SuspendLayout()
        Me.choose_table.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.albums, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.series, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.auteurs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'schema_base
        '
        Me.schema_base.Controls.Add(Me.choose_table)
        Me.schema_base.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.schema_base.Location = New System.Drawing.Point(12, 12)
        Me.schema_base.Name = "schema_base"
        Me.schema_base.Size = New System.Drawing.Size(395, 395)
        Me.schema_base.TabIndex = 0
        Me.schema_base.TabStop = False
        Me.schema_base.Text = "Schema de la Base de Données"
        '
        'choose_table
        '
        Me.choose_table.Controls.Add(Me.TabPage1)
        Me.choose_table.Controls.Add(Me.TabPage2)
        Me.choose_table.Controls.Add(Me.TabPage3)
        Me.choose_table.Location = New System.Drawing.Point(6, 19)
        Me.choose_table.Name = "choose_table"
        Me.choose_table.SelectedIndex = 0
        Me.choose_table.Size = New System.Drawing.Size(382, 370)
        Me.choose_table.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.albums)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(374, 344)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Table ALBUMS"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.series)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(374, 344)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Table SERIES"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.Controls.Add(Me.auteurs)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(374, 344)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Table AUTEURS"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'albums
        '
        Me.albums.Image = My.Resources.Resources.albums
        Me.albums.Location = New System.Drawing.Point(6, 6)
        Me.albums.Name = "albums"
        Me.albums.Size = New System.Drawing.Size(365, 332)
        Me.albums.TabIndex = 0
        Me.albums.TabStop = False
        '
        'series
        '
        Me.series.Image = My.Resources.Resources.series
        Me.series.Location = New System.Drawing.Point(5, 6)
        Me.series.Name = "series"
        Me.series.Size = New System.Drawing.Size(365, 332)
        Me.series.TabIndex = 1
        Me.series.TabStop = False
        '
        'auteurs
        '
        Me.auteurs.Image = My.Resources.Resources.auteurs
        Me.auteurs.Location = New System.Drawing.Point(5, 6)
        Me.auteurs.Name = "auteurs"
        Me.auteurs.Size = New System.Drawing.Size(365, 332)
        Me.auteurs.TabIndex = 1
        Me.auteurs.TabStop = False
        '
        'schema
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(424, 425)
        Me.Controls.Add(Me.schema_base)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "schema"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Schema"
        Me.schema_base.ResumeLayout(False)
        Me.choose_table.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        CType(Me.albums, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.series, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.auteurs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents schema_base As System.Windows.Forms.GroupBox
    Friend WithEvents choose_table As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents albums As System.Windows.Forms.PictureBox
    Friend WithEvents series As System.Windows.Forms.PictureBox
    Friend WithEvents auteurs As System.Windows.Forms.PictureBox
End Class

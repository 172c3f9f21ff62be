Option Strict On
Option Explicit On

Imports System.Windows.Forms
Imports Microsoft.Win32

Public Class about

    Private Sub exit_about_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exit_about.Click

        Call Me.Hide()

    End Sub

    Private Sub web_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles web.Click

        Call Shell("explorer http://www.bd-collection.example")

    End Sub

    Private Sub support_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles support.Click

        Call Shell("explorer http://www.bd-collection.example/forum")

    End Sub

    Private Sub mail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mail.Click

        Call Shell("explorer ""mailto:contact@bd-collection.example?subject=A propos de GestiBulles""")

    End Sub

    Private Sub about_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim reg_slg As RegistryKey

        Dim name As String
        Dim serial As String

        Dim lenght As Integer
        Dim real_serial As Long

        'On va d'abord lire la clé Windows
        reg_slg = Registry.CurrentUser.OpenSubKey("IS_GBU")

        'Si la clé n'existe pas -> MODE DEMO
        If reg_slg Is Nothing Then

            license.Text = "Version Démo"

            'On stocke les données dans des variables
        Else

            name = CStr(reg_slg.GetValue("Name"))
            serial = CStr(reg_slg.GetValue("Serial"))

            'on calcule maintenant la longueur de son nom afin de le combiner pour obtenir un code d'auth efficace..
            lenght = Len(name)

            'On calcule maintenant le "serial valide"
            real_serial = ((lenght + 5) * 2537881579968412)

            'Maintenant on a le real_serial et on peut comparer!

            'On verifie que le real_serial et le serial soient identiques
            'S'il le sont pas, on detruit les données du Registre.

            'On compare:
            'Si c'est vrai on laisse faire
            'Sinon..
            If real_serial = CDbl(serial) Then

                license.Text = "License accordée à " & name & " - Version Complète"

            Else

                reg_slg = Registry.CurrentUser
                Call reg_slg.DeleteSubKey("IS_GBU", True)
                Call MsgBox("Un problème critique a été detecté dans la license du logiciel. Il est possible que votre clé soit sur liste noire. La clé a été annulée", MsgBoxStyle.Critical)

            End If

        End If

    End Sub

End Class

Public Class license_gestion
    Private Sub mail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mail.Click
        Shell("explorer " & Chr(34) & "mailto:support@collection.example?subject=A propos de GestiBulle - License" & Chr(34))
    End Sub

    Private Sub exit_about_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exit_about.Click
        Me.Hide()
    End Sub

    Private Sub license_gestion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim keyname As String = "IS_GBU" 'Clé du registre contenant la license de l'utilisateur.
        Dim reg As Microsoft.Win32.RegistryKey
        reg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(keyname) 'Ici, on ouvre la clé cherchée en tant que Sous Clé, avec la méthode OpenSubKey (Ouvrir Sous Clé)

        If reg Is Nothing Then '(Si la clé n'existe pas, l'utilisateur n'est pas enregistré et le logiciel est en version démo.)
            MsgBox("Vous utilisez la Version Démo et vous n'etes pas enregistré. Nous vous conseillons vivement de vous enregistrer au plus vite pour profiter pleinement de toutes les fonctionalités du logiciel. En version démo, ce dernier n'a des capacités que limitées.", MsgBoxStyle.Information)
        Else
            Dim name1 As String 'Sinon (Si la clé existe)
            Dim serial1 As String
            name1 = reg.GetValue("Name") 'Pour raison de sécurité, on utilise deux protections en comparant deux variables stockées dans le registre.
            serial1 = reg.GetValue("Serial")

            Dim actindex As Integer = Len(name1) 'Cette partie vise à dissimuler la clé de license en utilisant une variable actindex (activation index) en fonction de la longueur en lettre du nom de license de l'utilisateur.
            Dim supercorrectkey As Long = (actindex + 5) * 2537881579968412
            If supercorrectkey = serial1 Then
                infos_de_license.Text = "Vous avez la version complète de GestiBulles, vous avez accès à toutes les options, et toutes les mises à jour."
                activation_name.Text = name1
                activation_key.Text = serial1
                activation_button.Visible = False

            Else
                reg = Microsoft.Win32.Registry.CurrentUser
                reg.DeleteSubKey("IS_GBU", True)
                MsgBox("Un problème critique a été detecté dans la license du logiciel. Il est possible que votre clé soit sur liste noire. La clé a été annulée", MsgBoxStyle.Critical)
                infos_de_license.Text = "Une clé de License fausse a été introduite de force dans le logiciel, elle a été supprimée. Cela peut venir d'une erreur, auquel cas, veuillez nous contacter sans tarder, si vous avez tenté d'introduire une clé piratée, cet acte est regrettable, et est passible de fortes amendes et de peine de prison."
            End If
        End If
    End Sub


    Private Sub activation_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles activation_button.Click
        Dim actindex As Integer = Len(activation_name.Text)
        Dim supercorrectkey As Long = (actindex + 5) * 2537881579968412
        Dim keytyped As String = activation_key.Text
        If IsNumeric(keytyped) AndAlso keytyped = supercorrectkey Then
            Dim key As Microsoft.Win32.RegistryKey
            key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("IS_GBU")
            key.SetValue("Name", "" & activation_name.Text & "")
            key.SetValue("Serial", "" & keytyped & "")
            Me.Hide()
            MsgBox("Merci de vous être enregistré, " & activation_name.Text & "! Désormais, le logiciel est en version complète à votre nom.", MsgBoxStyle.Information)
        Else
            Me.Hide()
            MsgBox("La clé n'est pas correcte! Verifiez que vous avez correctement entré la clé que vous avez recu par mail, pour plus de sûreté, nous vous conseillons le copier/coller, verifiez également que le nom que vous avez entré correspond bien au nom que vous nous avez indiqué lors de votre demande, car, votre clé est unique et est generée en fonction de votre nom.", MsgBoxStyle.Critical)

        End If
    End Sub

End Class

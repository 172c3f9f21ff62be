''' <summary>
''' Lists the albums of the main window, pending ones included. The chosen album's row is deleted
''' from accueil's AlbumsDataSet, so the grid shows it gone and saving writes it like any other change.
''' </summary>
Public Class delete_album

    Private Sub delete_album_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        choix_album.DisplayMember = "Titre"
        choix_album.DataSource = accueil.AlbumsDataSet.ALBUMS

    End Sub

    Private Sub delete_album_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged

        ' Each time the window opens, no album is chosen until the user picks one.
        If Visible Then choix_album.SelectedIndex = -1

    End Sub

    Private Sub supprimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles supprimer.Click

        If choix_album.SelectedItem IsNot Nothing Then
            CType(choix_album.SelectedItem, DataRowView).Delete()
        End If
        Me.Close()

    End Sub

    Private Sub annuler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles annuler.Click

        Me.Close()

    End Sub

End Class

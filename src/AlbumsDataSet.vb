''' <summary>
''' The albums of the collection: the table ALBUMS with the columns that the album grid shows.
''' </summary>
Public Class AlbumsDataSet
    Inherits System.Data.DataSet

    Public ReadOnly ALBUMS As DataTable = Me.Tables.Add("ALBUMS")

    Public Sub New()
        For Each colonne As String In New String() {"Série", "Numero", "Titre", "Scénariste", "Dessinateur", "DL", "Edition", "DateAchat", "Lieu d'achat", "Editeur", "Collection", "Style", "Commentaires personnels"}
            ALBUMS.Columns.Add(colonne)
        Next
        ALBUMS.Columns.Add("PrixAchat", GetType(Double))
        ALBUMS.Columns.Add("NbPlanches", GetType(Integer))
        ALBUMS.Columns.Add("Cote", GetType(Double))
    End Sub

End Class

Namespace AlbumsDataSetTableAdapters
    Public Class ALBUMSTableAdapter
        Inherits CollectionTableAdapter
        Public Sub New()
            MyBase.New("ALBUMS")
        End Sub
    End Class
End Namespace

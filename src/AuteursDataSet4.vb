''' <summary>
''' The authors of the collection: the table AUTEURS with its five columns.
''' </summary>
Public Class AuteursDataSet4
    Inherits System.Data.DataSet

    Public ReadOnly AUTEURS As DataTable = Me.Tables.Add("AUTEURS")

    Public Sub New()
        For Each colonne As String In New String() {"NOMouPseudo", "Prenom", "Naissance", "Décès", "Commentaires"}
            AUTEURS.Columns.Add(colonne)
        Next
    End Sub

End Class

''' <summary>
''' The same authors' data set under its older name.
''' </summary>
Public Class AuteursDataSet
    Inherits AuteursDataSet4
End Class

Namespace AuteursDataSet4TableAdapters
    Public Class AUTEURSTableAdapter
        Inherits CollectionTableAdapter
        Public Sub New()
            MyBase.New("AUTEURS")
        End Sub
    End Class
End Namespace

Imports System.Data.OleDb

''' <summary>
''' Reads and writes one table of the collection base through My.Settings.CollectionConnectionString1.
''' Each table adapter of the data sets is this piece under its own name.
''' </summary>
Public Class CollectionTableAdapter
    Inherits System.ComponentModel.Component

    Private ReadOnly nom_table As String

    Public Property ClearBeforeFill As Boolean

    Protected Sub New(ByVal nom_table As String)
        Me.nom_table = nom_table
    End Sub

    Private Function Adaptateur() As OleDbDataAdapter
        Return New OleDbDataAdapter("SELECT * FROM " & nom_table, My.Settings.CollectionConnectionString1)
    End Function

    Public Function Fill(ByVal table As DataTable) As Integer
        If ClearBeforeFill Then table.Clear()
        Return Adaptateur().Fill(table)
    End Function

    ''' <summary>
    ''' Writes the pending changes (added, edited and deleted rows) of the table of the same name.
    ''' </summary>
    Public Function Update(ByVal dataSet As DataSet) As Integer
        Dim adaptateur_table As OleDbDataAdapter = Adaptateur()
        Dim constructeur As New OleDbCommandBuilder(adaptateur_table)
        constructeur.QuotePrefix = "["
        constructeur.QuoteSuffix = "]"
        Return adaptateur_table.Update(dataSet, nom_table)
    End Function

End Class

Namespace SeriesDataSetTableAdapters
    Public Class SERIESTableAdapter
        Inherits CollectionTableAdapter
        Public Sub New()
            MyBase.New("SERIES")
        End Sub
    End Class
End Namespace

Namespace SeriesDataSet2TableAdapters
    Public Class SERIESTableAdapter
        Inherits CollectionTableAdapter
        Public Sub New()
            MyBase.New("SERIES")
        End Sub
    End Class
End Namespace

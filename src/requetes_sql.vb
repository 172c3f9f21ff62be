Imports System.Data.OleDb

''' <summary>
''' The user's own SQL on the collection base, run as typed: a SELECT shows its rows in the grid, any
''' other statement changes the base and tells how many rows it changed.
''' </summary>
Public Class requetes_sql

    Private Sub executer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles executer.Click

        Dim connectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"
        Dim cnx As New OleDbConnection(connectionString)

        Try
            If requete.Text.Trim().StartsWith("SELECT", StringComparison.OrdinalIgnoreCase) Then
                Dim lignes As New DataTable
                Dim adaptateur As New OleDbDataAdapter(requete.Text, connectionString)
                adaptateur.Fill(lignes)
                resultats.DataSource = lignes
                bilan.Text = lignes.Rows.Count & " ligne(s) trouvée(s)"
            Else
                Dim commande As New OleDbCommand
                cnx.Open()
                commande.Connection = cnx
                commande.CommandText = requete.Text
                bilan.Text = commande.ExecuteNonQuery() & " ligne(s) modifiée(s)"
            End If
        Catch ex As Exception
            MsgBox("La requête n'a pas pu être exécutée : " & ex.Message, MsgBoxStyle.Critical)
        Finally
            cnx.Close()
        End Try

    End Sub

    Private Sub aide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aide.Click

        sql_help.Show()

    End Sub

    Private Sub voir_schema_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voir_schema.Click

        schema.Show()

    End Sub

End Class

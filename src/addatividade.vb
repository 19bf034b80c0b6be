Imports MySql.Data.MySqlClient
Public Class addatividade
    Dim comando As New MySqlCommand
    Dim conexao As New MySqlConnection

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The connection string is set on every click, before the connection is opened, because
        ' conexao is a form field reused across clicks.
        conexao.ConnectionString = "Database=sistema_dalralio;Data Source=localhost;User Id=root;Password=YOUR_PASSWORD"
        ' The teacher column takes the shared nome rather than a text box, so each activity is
        ' credited to whoever logged in, such as Teste Prof in the tests.
        sql = "Insert into atividades (classe, professor, atividade) values (@classe, @professor, @atividade)"
        Try
            conexao.Open()
            comando.CommandText = sql
            ' comando lives as long as the form, so the parameters from the previous click are
            ' removed before the new ones are added.
            comando.Parameters.Clear()
            comando.Parameters.AddWithValue("@classe", TextBox1.Text)
            comando.Parameters.AddWithValue("@professor", nome)
            comando.Parameters.AddWithValue("@atividade", TextBox2.Text)
            comando.Connection = conexao
            comando.ExecuteNonQuery()
            conexao.Close()
            MsgBox("Atividade publicada.")
        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
            ' Closing here lets a later click open the same connection object again.
            conexao.Close()
        End Try
    End Sub
End Class

Imports MySql.Data.MySqlClient
Public Class alterarnota
    Dim comando As New MySqlCommand
    Dim conexao As New MySqlConnection

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        conexao.ConnectionString = "Database=sistema_dalralio;Data Source=localhost;User Id=root;Password=YOUR_PASSWORD"
        ' The row is matched on student RG and subject together, so other subjects stay as they
        ' were. For example, 7731 with Historia 5 and Fisica 6 becomes Historia 9 and Fisica 6
        ' when Historia is given 9.
        sql = "Update notas set nota=@nota where rg_aluno=@rg and materia=@materia"
        Try
            conexao.Open()
            comando.CommandText = sql
            comando.Parameters.Clear()
            comando.Parameters.AddWithValue("@rg", TextBox1.Text)
            comando.Parameters.AddWithValue("@materia", TextBox2.Text)
            comando.Parameters.AddWithValue("@nota", TextBox3.Text)
            comando.Connection = conexao
            ' An RG and subject pair that matches no row raises no error; nothing is updated and
            ' the confirmation still appears.
            comando.ExecuteNonQuery()
            conexao.Close()
            MsgBox("Nota alterada.")
        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
            conexao.Close()
        End Try
    End Sub
End Class

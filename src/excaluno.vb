Imports MySql.Data.MySqlClient
Public Class excaluno
    Dim comando As New MySqlCommand
    Dim conexao As New MySqlConnection

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        conexao.ConnectionString = "Database=sistema_dalralio;Data Source=localhost;User Id=root;Password=YOUR_PASSWORD"
        ' The radio buttons pick the table: RadioButton1 for students, RadioButton2 for
        ' professors. Both statements name the key @rg, so one parameter line serves either table.
        If RadioButton1.Checked = True Then
            sql = "Delete from aluno where rg_aluno=@rg"
        ElseIf RadioButton2.Checked = True Then
            sql = "Delete from professores where rg_professor=@rg"
        Else
            ' When neither button is chosen, nothing is executed and the connection is never
            ' opened.
            MsgBox("Selecione Aluno ou Professor")
            Exit Sub
        End If
        Try
            conexao.Open()
            comando.CommandText = sql
            comando.Parameters.Clear()
            comando.Parameters.AddWithValue("@rg", TextBox1.Text)
            comando.Connection = conexao
            ' An RG that matches no row deletes nothing and still reports success.
            comando.ExecuteNonQuery()
            conexao.Close()
            MsgBox("Exclusão realizada.")
        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
            conexao.Close()
        End Try
    End Sub
End Class

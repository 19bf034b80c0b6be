Imports MySql.Data.MySqlClient
Public Class caddi
    Dim comando As New MySqlCommand
    Dim conexao As New MySqlConnection

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        conexao.ConnectionString = "Database=sistema_dalralio;Data Source=localhost;User Id=root;Password=YOUR_PASSWORD"
        ' Stores a director's RG, name and password in gerenciadores. These are the three values
        ' the director login is later checked against.
        sql = "Insert into gerenciadores (rg_gerenciador, nome, senha) values (@rg, @nome, @senha)"
        Try
            conexao.Open()
            comando.CommandText = sql
            comando.Parameters.Clear()
            comando.Parameters.AddWithValue("@rg", TextBox1.Text)
            comando.Parameters.AddWithValue("@nome", TextBox2.Text)
            comando.Parameters.AddWithValue("@senha", TextBox3.Text)
            comando.Connection = conexao
            comando.ExecuteNonQuery()
            conexao.Close()
            ' The form stays open after saving, so several directors can be entered in a row.
            MsgBox("Diretor cadastrado.")
        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
            conexao.Close()
        End Try
    End Sub

    Private Sub caddi_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' tip is 0 while nobody is logged in, which is the case when this form was opened from the
        ' login menu; only then does closing bring the login back. After a director login tip is
        ' 1, and the login stays hidden.
        If tip = 0 Then
            login.Show()
        End If
    End Sub
End Class

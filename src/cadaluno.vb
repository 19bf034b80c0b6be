Imports MySql.Data.MySqlClient
Public Class cadaluno
    Dim comando As New MySqlCommand
    Dim conexao As New MySqlConnection
    ''' <summary>
    ''' This is the statement Button1 runs. A form built on this one can replace it before the
    ''' click, as altaluno does with an update, as long as it uses the same thirteen parameter
    ''' names.
    ''' </summary>
    Protected comandoSql As String = "Insert into aluno (rg_aluno, nome, endereco, numero, bairro, cidade, estado, data_nasc, sexo, cep, classe, curso, rm_aluno) values (@rg_aluno, @nome, @endereco, @numero, @bairro, @cidade, @estado, @data_nasc, @sexo, @cep, @classe, @curso, @rm_aluno)"
    ''' <summary>
    ''' This text is shown after a successful save. It is replaced together with comandoSql so the
    ''' message matches the statement.
    ''' </summary>
    Protected mensagem As String = "Aluno cadastrado."

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        conexao.ConnectionString = "Database=sistema_dalralio;Data Source=localhost;User Id=root;Password=YOUR_PASSWORD"
        ' comandoSql is read at click time, so a replacement set on load is the one that runs.
        sql = comandoSql
        Try
            conexao.Open()
            comando.CommandText = sql
            comando.Parameters.Clear()
            ' Text boxes map by number to the insert's column order, from TextBox1 (the RG, which
            ' is also the key in the update variant) to TextBox13 (the RM). Every value is sent as
            ' the typed text.
            comando.Parameters.AddWithValue("@rg_aluno", TextBox1.Text)
            comando.Parameters.AddWithValue("@nome", TextBox2.Text)
            comando.Parameters.AddWithValue("@endereco", TextBox3.Text)
            comando.Parameters.AddWithValue("@numero", TextBox4.Text)
            comando.Parameters.AddWithValue("@bairro", TextBox5.Text)
            comando.Parameters.AddWithValue("@cidade", TextBox6.Text)
            comando.Parameters.AddWithValue("@estado", TextBox7.Text)
            comando.Parameters.AddWithValue("@data_nasc", TextBox8.Text)
            comando.Parameters.AddWithValue("@sexo", TextBox9.Text)
            comando.Parameters.AddWithValue("@cep", TextBox10.Text)
            comando.Parameters.AddWithValue("@classe", TextBox11.Text)
            comando.Parameters.AddWithValue("@curso", TextBox12.Text)
            comando.Parameters.AddWithValue("@rm_aluno", TextBox13.Text)
            comando.Connection = conexao
            comando.ExecuteNonQuery()
            conexao.Close()
            MsgBox(mensagem)
        Catch ex As MySqlException
            ' A rejected value, such as an RG longer than its column, shows the server's text
            ' ("Data too long for column 'rg_aluno'..."), and no row is written.
            MessageBox.Show(ex.Message)
            conexao.Close()
        End Try
    End Sub
End Class

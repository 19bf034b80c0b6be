Imports MySql.Data.MySqlClient
Public Class cadprof
    Dim comando As New MySqlCommand
    Dim conexao As New MySqlConnection
    ''' <summary>
    ''' This is the statement Button1 runs. altprof swaps in an update that uses the same sixteen
    ''' parameter names, and TextBox1 then selects the row instead of supplying a new key.
    ''' </summary>
    Protected comandoSql As String = "Insert into professores (rg_professor, nome, senha, endereco, bairro, cpf, e_mail, data_nasc, tel_residencial, cep, materia, estado, sexo, rm_professor, tel_celular, cidade) values (@rg_professor, @nome, @senha, @endereco, @bairro, @cpf, @e_mail, @data_nasc, @tel_residencial, @cep, @materia, @estado, @sexo, @rm_professor, @tel_celular, @cidade)"
    ''' <summary>
    ''' This text is shown after a successful save and is replaced along with comandoSql.
    ''' </summary>
    Protected mensagem As String = "Professor cadastrado."

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        conexao.ConnectionString = "Database=sistema_dalralio;Data Source=localhost;User Id=root;Password=YOUR_PASSWORD"
        ' comandoSql is read at click time, so a replacement made on load takes effect.
        sql = comandoSql
        Try
            conexao.Open()
            comando.CommandText = sql
            comando.Parameters.Clear()
            ' Boxes follow the insert's column order, not topic: TextBox3 is the password,
            ' TextBox6 the CPF, TextBox14 the RM and TextBox16 the city. The password stored here
            ' is the one a professor types at login, as the tests sign in with it right after
            ' saving.
            comando.Parameters.AddWithValue("@rg_professor", TextBox1.Text)
            comando.Parameters.AddWithValue("@nome", TextBox2.Text)
            comando.Parameters.AddWithValue("@senha", TextBox3.Text)
            comando.Parameters.AddWithValue("@endereco", TextBox4.Text)
            comando.Parameters.AddWithValue("@bairro", TextBox5.Text)
            comando.Parameters.AddWithValue("@cpf", TextBox6.Text)
            comando.Parameters.AddWithValue("@e_mail", TextBox7.Text)
            comando.Parameters.AddWithValue("@data_nasc", TextBox8.Text)
            comando.Parameters.AddWithValue("@tel_residencial", TextBox9.Text)
            comando.Parameters.AddWithValue("@cep", TextBox10.Text)
            comando.Parameters.AddWithValue("@materia", TextBox11.Text)
            comando.Parameters.AddWithValue("@estado", TextBox12.Text)
            comando.Parameters.AddWithValue("@sexo", TextBox13.Text)
            comando.Parameters.AddWithValue("@rm_professor", TextBox14.Text)
            comando.Parameters.AddWithValue("@tel_celular", TextBox15.Text)
            comando.Parameters.AddWithValue("@cidade", TextBox16.Text)
            comando.Connection = conexao
            ' A value too long for its column raises a MySqlException. It is caught below, and its
            ' message is shown instead of the confirmation.
            comando.ExecuteNonQuery()
            conexao.Close()
            MsgBox(mensagem)
        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
            conexao.Close()
        End Try
    End Sub
End Class

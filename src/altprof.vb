Imports MySql.Data.MySqlClient
Public Class altprof
    Dim comando As New MySqlCommand
    Dim conexao As New MySqlConnection

    Protected Overrides Sub Button1_Click(sender As Object, e As EventArgs)
        conexao.ConnectionString = "Database=sistema_dalralio;Data Source=localhost;User Id=root;Password=YOUR_PASSWORD"
        sql = "Update professores set nome=@nome, senha=@senha, endereco=@endereco, bairro=@bairro, cpf=@cpf, e_mail=@e_mail, data_nasc=@data_nasc, tel_residencial=@tel_residencial, cep=@cep, materia=@materia, estado=@estado, sexo=@sexo, rm_professor=@rm_professor, tel_celular=@tel_celular, cidade=@cidade where rg_professor=@rg_professor"
        Try
            conexao.Open()
            comando.CommandText = sql
            comando.Parameters.Clear()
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
            comando.ExecuteNonQuery()
            conexao.Close()
            MsgBox("Professor alterado.")
        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
            conexao.Close()
        End Try
    End Sub
End Class

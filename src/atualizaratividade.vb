Imports MySql.Data.MySqlClient
Public Class atualizaratividade
    Dim comando As New MySqlCommand
    Dim conexao As New MySqlConnection
    Dim dr As MySqlDataReader

    ''' <summary>
    ''' On opening, fills the grid with the logged-in teacher's activities so the user can read the
    ''' code to type into TextBox1.
    ''' </summary>
    Private Sub atualizaratividade_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string is set only here. Button1 reuses this connection object, so it
        ' depends on this load having run first.
        conexao.ConnectionString = "Database=sistema_dalralio;Data Source=localhost;User Id=root;Password=YOUR_PASSWORD"
        sql = "Select * from atividades where professor=@professor"
        Try
            conexao.Open()
            comando.CommandText = sql
            comando.Parameters.Clear()
            ' nome is the logged-in user's name, so another teacher's activities are not listed.
            comando.Parameters.AddWithValue("@professor", nome)
            comando.Connection = conexao
            dr = comando.ExecuteReader()
            While dr.Read()
                ' Cells are filled by position: code, class, then activity text.
                DataGridView1.Rows.Add(dr("codigo"), dr("classe"), dr("atividade"))
            End While
            conexao.Close()
        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
            conexao.Close()
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Only the activity text changes, and the row is picked by the code in TextBox1.
        sql = "Update atividades set atividade=@atividade where codigo=@codigo"
        Try
            conexao.Open()
            comando.CommandText = sql
            comando.Parameters.Clear()
            comando.Parameters.AddWithValue("@codigo", TextBox1.Text)
            comando.Parameters.AddWithValue("@atividade", TextBox2.Text)
            comando.Connection = conexao
            comando.ExecuteNonQuery()
            ' The grid is not reloaded afterward, so it shows the old text until the form is
            ' opened again.
            conexao.Close()
            MsgBox("Atividade atualizada.")
        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
            conexao.Close()
        End Try
    End Sub
End Class

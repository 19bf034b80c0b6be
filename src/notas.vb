Imports MySql.Data.MySqlClient
Public Class notas
    Dim comando As New MySqlCommand
    Dim conexao As New MySqlConnection
    Dim dr As MySqlDataReader

    ''' <summary>
    ''' Lists the RG and name of every student in the class typed on the main screen, leaving the
    ''' third column free for the grades the user types.
    ''' </summary>
    Private Sub notas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        conexao.ConnectionString = "Database=sistema_dalralio;Data Source=localhost;User Id=root;Password=YOUR_PASSWORD"
        sql = "Select * from aluno where classe=@classe"
        Try
            conexao.Open()
            comando.CommandText = sql
            comando.Parameters.Clear()
            ' The class is read from the main screen's default instance at load time, so it must
            ' be filled before this form opens.
            comando.Parameters.AddWithValue("@classe", telainicial.TextBox1.Text)
            comando.Connection = conexao
            dr = comando.ExecuteReader()
            While dr.Read()
                ' Only two cells are set per row. Column 2 starts empty, and an empty cell marks a
                ' student who gets no grade.
                DataGridView1.Rows.Add(dr("rg_aluno"), dr("nome"))
            End While
            conexao.Close()
        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
            conexao.Close()
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' One notas row is inserted per student whose grade cell is filled, all for the subject in
        ' TextBox1. For example, Gil with 8,5 and Hugo left blank saves only 7731, Historia, 8,5.
        sql = "Insert into notas (rg_aluno, materia, nota) values (@rg, @materia, @nota)"
        Try
            ' The connection opens once and serves every insert in the loop.
            conexao.Open()
            For Each linha As DataGridViewRow In DataGridView1.Rows
                ' An untouched cell holds Nothing, which VB compares as equal to "", so blank rows
                ' are skipped as well as cleared ones.
                If linha.Cells(2).Value <> "" Then
                    comando.CommandText = sql
                    comando.Parameters.Clear()
                    comando.Parameters.AddWithValue("@rg", linha.Cells(0).Value)
                    comando.Parameters.AddWithValue("@materia", TextBox1.Text)
                    comando.Parameters.AddWithValue("@nota", linha.Cells(2).Value)
                    comando.Connection = conexao
                    comando.ExecuteNonQuery()
                End If
            Next
            ' There is no transaction. If one insert fails, the rows already inserted stay saved,
            ' the remaining ones are not tried, and the error is shown.
            conexao.Close()
            MsgBox("Notas adicionadas.")
        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
            conexao.Close()
        End Try
    End Sub
End Class

Imports MySql.Data.MySqlClient
Public Class login
    ''' <summary>
    ''' Command, connection and adapter are form-level fields reused by both the professor and
    ''' director branches, so each branch resets the command text and parameters before running it.
    ''' </summary>
    Dim comando As New MySqlCommand
    Dim conexao As New MySqlConnection
    Dim tabela As New DataTable()
    Dim adaptador As New MySqlDataAdapter
    Dim dr As MySqlDataReader

    ''' <summary>
    ''' Hides the login form rather than closing it, so it stays loaded while the caddi form is
    ''' shown.
    ''' </summary>
    Private Sub CadastrarDiretorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CadastrarDiretorToolStripMenuItem.Click
        caddi.Show()
        Me.Hide()
    End Sub
   
    ''' <summary>
    ''' Needs one of the two radio buttons checked. It then looks up a record by the RG typed in
    ''' TextBox3 and accepts the login only when TextBox2 matches the stored name and TextBox1
    ''' matches the stored password.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If RadioButton1.Checked = False And RadioButton2.Checked = False Then
            MsgBox("Escolha um tipo.")
        Else
            conexao.ConnectionString = "Database=sistema_dalralio;Data Source=localhost;User Id=root;Password=YOUR_PASSWORD"
            ' A local flag reset on every click, so name and password values left over from an
            ' earlier lookup cannot satisfy the check below.
            Dim encontrado As Boolean = False

            If RadioButton1.Checked = True Then 'PROFESSOR---------------------
                sql = "Select * from professores where rg_professor=@rg"
                Try
                    conexao.Open()
                    Try
                        comando.CommandText = sql
                        ' The command is shared across clicks, so without this a second attempt
                        ' would carry a duplicate @rg parameter.
                        comando.Parameters.Clear()
                        comando.Parameters.AddWithValue("@rg", TextBox3.Text)
                        comando.Connection = conexao
                        adaptador.SelectCommand = comando
                        adaptador.Fill(tabela)
                        dr = comando.ExecuteReader
                        ' If several rows share the RG, the loop keeps the name and password of
                        ' the last matching row.
                        If dr.HasRows Then
                            Do While dr.Read
                                If dr.Item("rg_professor") = TextBox3.Text Then
                                    encontrado = True

                                    nomecadastrado = dr.Item("nome")
                                    senhacadastrada = dr.Item("senha")
                                    ' Only the professor branch copies the name into nome; the
                                    ' director branch leaves it unchanged.
                                    nome = nomecadastrado
                                End If
                            Loop
                        End If
                        conexao.Close()
                    Catch ex As MySqlException
                        MessageBox.Show(ex.Message())
                        conexao.Close()
                        Exit Sub
                    End Try

                Catch ex As MySqlException
                    MessageBox.Show(ex.Message())
                    conexao.Close()
                    Exit Sub
                End Try

                If encontrado And TextBox2.Text = nomecadastrado And TextBox1.Text = senhacadastrada Then
                    ' A professor login sets tip to 2, while the director branch sets it to 1;
                    ' both set per to 1.
                    tip = 2
                    per = 1
             
                    ' A successful login restarts the failure count.
                    tentativas = 0
                    telainicial.Show()

                    Me.Hide()
                Else
                    MsgBox("Login incorreto.")
                    ' Each rejected login counts, whether the RG was not found or the name or
                    ' password did not match.
                    tentativas = tentativas + 1
                End If

            End If 'FIM PROFESSOR //////////////////////////////////////////

            If RadioButton2.Checked = True Then 'DIRETOR----------------------------
                sql = "Select * from gerenciadores where rg_gerenciador=@rg"
                Try
                    conexao.Open()
                    Try
                        comando.CommandText = sql
                        comando.Parameters.Clear()
                        comando.Parameters.AddWithValue("@rg", TextBox3.Text)
                        comando.Connection = conexao
                        adaptador.SelectCommand = comando
                        adaptador.Fill(tabela)
                        dr = comando.ExecuteReader
                        If dr.HasRows Then
                            Do While dr.Read
                                If dr.Item("rg_gerenciador") = TextBox3.Text Then
                                    encontrado = True


                                    nomecadastrado = dr.Item("nome")
                                    senhacadastrada = dr.Item("senha")

                                End If
                            Loop
                        End If
                        conexao.Close()
                    Catch ex As MySqlException
                        MessageBox.Show(ex.Message())
                        conexao.Close()
                        Exit Sub
                    End Try

                Catch ex As MySqlException
                    MessageBox.Show(ex.Message())
                    conexao.Close()
                    Exit Sub
                End Try
                If encontrado And TextBox2.Text = nomecadastrado And TextBox1.Text = senhacadastrada Then
                    ' A director login sets tip to 1.
                    tip = 1
                    per = 1
                   
                    tentativas = 0
                    telainicial.Show()

                    Me.Hide()
                Else
                    MsgBox("Login incorreto.")
                    tentativas = tentativas + 1
                End If

            End If

            ' Only exact equality is tested: three consecutive failures take the counter 0→1→2→3
            ' and open limitedetentativa, while a success in between resets it to 0.
            If tentativas = 3 Then
                limitedetentativa.Show()
                Me.Hide()
            End If

        End If

    End Sub

    Private Sub login_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The counter restarts whenever the form loads.
        tentativas = 0
    End Sub
  
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class

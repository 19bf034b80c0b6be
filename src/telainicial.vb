Imports MySql.Data.MySqlClient
Public Class telainicial
    Dim comando As New MySqlCommand
    Dim conexao As New MySqlConnection
    Dim tabela As New DataTable
    Dim adaptador As New MySqlDataAdapter
    Dim dr As MySqlDataReader

    ''' <summary>
    ''' Index of the grid row where the next search result is inserted, which is also where the live
    ''' typing preview is written. Load and Button3 reset it to 0, and each inserted result moves it
    ''' down by one.
    ''' </summary>
    Dim linha As Integer
    ''' <summary>
    ''' Holds the search text captured by Button1 before the box is cleared, because clearing the
    ''' box fires TextChanged and the text would otherwise be lost.
    ''' </summary>
    Dim rg As String
    Dim alu, prof As Boolean

    Private Sub telainicial_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Starts a new session with an empty result list, so the first keystroke in TextBox1
        ' clears the grid.
        linha = 0
        ' When tip is 1, every register, update and delete entry for students and teachers is
        ' enabled. The activity menu and Button2 and Button4 are hidden.
        If tip = 1 Then
            Button2.Visible = False
            CadastrarDiretorToolStripMenuItem.Enabled = True
            CadastrarProfessorToolStripMenuItem.Enabled = True
            CadastrarAlunoToolStripMenuItem.Enabled = True
            AtualizarProfessorToolStripMenuItem.Enabled = True
            AtualizarAlunoToolStripMenuItem.Enabled = True
            AtualizarNotaToolStripMenuItem.Enabled = True
            ExcluirProfessorToolStripMenuItem.Enabled = True
            ExcluirAlunoToolStripMenuItem.Enabled = True
            ExcluirAtividadeToolStripMenuItem.Enabled = False
            AtividadeToolStripMenuItem.Visible = False
            Button4.Visible = False

        End If
        ' When tip is 2, the director and teacher entries are disabled, student delete is
        ' disabled, and the activity features and Button2 and Button4 are shown. Any other value
        ' of tip leaves the menu in its designer state.
        If tip = 2 Then
            Button2.Visible = True
            Button4.Visible = True
            CadastrarDiretorToolStripMenuItem.Enabled = False
            CadastrarProfessorToolStripMenuItem.Enabled = False
            CadastrarAlunoToolStripMenuItem.Enabled = True
            AtualizarProfessorToolStripMenuItem.Enabled = False
            AtualizarAlunoToolStripMenuItem.Enabled = True
            AtualizarNotaToolStripMenuItem.Enabled = True
            ExcluirProfessorToolStripMenuItem.Enabled = False
            ExcluirAlunoToolStripMenuItem.Enabled = False
            ExcluirAtividadeToolStripMenuItem.Enabled = True
            AtividadeToolStripMenuItem.Visible = True
        End If
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' While linha is still 0 (no result committed by Button1), every keystroke wipes the grid.
        ' The preview then always starts from a clean grid instead of stacking stale rows.
        If linha = 0 Then
            DataGridView1.Rows.Clear()
        End If
        ' An empty box ends the handler before any query runs. This also covers the change that
        ' fires when Button1 clears the box.
        If TextBox1.Text = "" Then
            Exit Sub
        End If
        ' A grid row is needed at index linha before its cells can be written; when that index is
        ' the grid's placeholder new row, adding a row turns the placeholder into a real row that
        ' the preview can use.
        If DataGridView1.Rows(linha).IsNewRow Then
            DataGridView1.Rows.Add()
        End If
        ' The connection string is set again on every search. The double-click handler reuses it
        ' for student rows without setting it itself, and such rows only exist after a search has
        ' run.
        conexao.ConnectionString = "Database=sistema_dalralio;Data Source=localhost;User Id=root;Password=YOUR_PASSWORD"

        ' Student preview: each keystroke looks up aluno by the exact text typed and mirrors the
        ' match into the row at linha without moving linha. Typing "123" then "1234" therefore
        ' overwrites the same row.
        If RadioButton1.Checked = True Then

            sql = "Select * from aluno where rg_aluno=@rg"
            Try
                ' The outer Try catches a failure to open the connection. The inner Try catches
                ' failures while running the query. Both show the server message and close the
                ' connection.
                conexao.Open()
                Try
                    comando.CommandText = sql
                    comando.Parameters.Clear()
                    comando.Parameters.AddWithValue("@rg", TextBox1.Text)
                    comando.Connection = conexao
                    ' The same command is used twice: once by the adapter to fill tabela, and once
                    ' directly for the reader. The grid values come only from the reader.
                    adaptador.SelectCommand = comando
                    adaptador.Fill(tabela)
                    dr = comando.ExecuteReader()

                    ' The preview row is blanked before reading. When the typed text matches no
                    ' record, the row shows empty cells rather than the previous keystroke's
                    ' match.
                    DataGridView1.Rows(linha).Cells(0).Value = ""
                    DataGridView1.Rows(linha).Cells(1).Value = ""
                    DataGridView1.Rows(linha).Cells(2).Value = ""
                    DataGridView1.Rows(linha).Cells(3).Value = ""
                    DataGridView1.Rows(linha).Cells(4).Value = ""
                    DataGridView1.Rows(linha).Cells(5).Value = ""
                    DataGridView1.Rows(linha).Cells(6).Value = ""
                    DataGridView1.Rows(linha).Cells(7).Value = ""
                    DataGridView1.Rows(linha).Cells(8).Value = ""
                    DataGridView1.Rows(linha).Cells(9).Value = ""
                    DataGridView1.Rows(linha).Cells(10).Value = ""

                    If dr.HasRows Then
                        While dr.Read()

                            ' The query already filters by rg_aluno; this check compares the
                            ' column to the box text again before writing. The cells follow a
                            ' fixed layout: 0 is the radio caption, 1 is class, 2 is RG, 3 is
                            ' name, 4 is RM, then birth date, sex, city, state, address and postal
                            ' code.
                            If dr("rg_aluno") = TextBox1.Text Then
                                DataGridView1.Rows(linha).Cells(0).Value = RadioButton1.Text
                                DataGridView1.Rows(linha).Cells(1).Value = dr("classe")
                                DataGridView1.Rows(linha).Cells(2).Value = dr("rg_aluno")
                                DataGridView1.Rows(linha).Cells(3).Value = dr("nome")
                                DataGridView1.Rows(linha).Cells(4).Value = dr("rm_aluno")
                                DataGridView1.Rows(linha).Cells(5).Value = dr("data_nasc")
                                DataGridView1.Rows(linha).Cells(6).Value = dr("sexo")
                                DataGridView1.Rows(linha).Cells(7).Value = dr("cidade")
                                DataGridView1.Rows(linha).Cells(8).Value = dr("estado")
                                DataGridView1.Rows(linha).Cells(9).Value = dr("endereco")
                                DataGridView1.Rows(linha).Cells(10).Value = dr("cep")
                            End If
                        End While
                    End If
                Catch ex As MySqlException
                    MessageBox.Show(ex.Message)
                    conexao.Close()
                End Try
            Catch ex As MySqlException
                MessageBox.Show(ex.Message)
                conexao.Close()
            End Try
        End If

        ' The teacher preview uses the same cell layout as the student one. Cell 1 holds the
        ' subject instead of the class, and cells 2 and 4 come from the teacher columns.
        If RadioButton2.Checked = True Then

            sql = "Select * from professores where rg_professor=@rg"
            Try
                conexao.Open()
                Try
                    comando.CommandText = sql
                    comando.Parameters.Clear()
                    comando.Parameters.AddWithValue("@rg", TextBox1.Text)
                    comando.Connection = conexao
                    adaptador.SelectCommand = comando
                    adaptador.Fill(tabela)
                    dr = comando.ExecuteReader()

                    DataGridView1.Rows(linha).Cells(0).Value = ""
                    DataGridView1.Rows(linha).Cells(1).Value = ""
                    DataGridView1.Rows(linha).Cells(2).Value = ""
                    DataGridView1.Rows(linha).Cells(3).Value = ""
                    DataGridView1.Rows(linha).Cells(4).Value = ""
                    DataGridView1.Rows(linha).Cells(5).Value = ""
                    DataGridView1.Rows(linha).Cells(6).Value = ""
                    DataGridView1.Rows(linha).Cells(7).Value = ""
                    DataGridView1.Rows(linha).Cells(8).Value = ""
                    DataGridView1.Rows(linha).Cells(9).Value = ""
                    DataGridView1.Rows(linha).Cells(10).Value = ""

                    If dr.HasRows Then
                        While dr.Read()

                            ' Cell 0 gets RadioButton2's caption. The double-click handler later
                            ' compares this cell to the literal "Professor" to decide which edit
                            ' form to open.
                            If dr("rg_professor") = TextBox1.Text Then
                                DataGridView1.Rows(linha).Cells(0).Value = RadioButton2.Text
                                DataGridView1.Rows(linha).Cells(1).Value = dr("materia")
                                DataGridView1.Rows(linha).Cells(2).Value = dr("rg_professor")
                                DataGridView1.Rows(linha).Cells(3).Value = dr("nome")
                                DataGridView1.Rows(linha).Cells(4).Value = dr("rm_professor")
                                DataGridView1.Rows(linha).Cells(5).Value = dr("data_nasc")
                                DataGridView1.Rows(linha).Cells(6).Value = dr("sexo")
                                DataGridView1.Rows(linha).Cells(7).Value = dr("cidade")
                                DataGridView1.Rows(linha).Cells(8).Value = dr("estado")
                                DataGridView1.Rows(linha).Cells(9).Value = dr("endereco")
                                DataGridView1.Rows(linha).Cells(10).Value = dr("cep")
                            End If
                        End While
                    End If
                    conexao.Close()

                Catch ex As MySqlException
                    MessageBox.Show(ex.Message)
                    conexao.Close()
                End Try

            Catch ex As MySqlException
                MessageBox.Show(ex.Message)
                conexao.Close()
            End Try
        End If
        ' The connection is closed at the end whatever branch ran, so the next keystroke can open
        ' it again.
        conexao.Close()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The text is copied into rg first, because the next line clears the box. Clearing fires
        ' TextChanged, which wipes the grid when linha is 0 and then exits on the empty text.
        rg = TextBox1.Text
        TextBox1.Text = ""

        conexao.ConnectionString = "Database=sistema_dalralio;Data Source=localhost;User Id=root;Password=YOUR_PASSWORD"
        ' Radio buttons pick the search: RadioButton1 searches students by RG, RadioButton2
        ' searches teachers by RG, and RadioButton3 searches students by class. With none checked,
        ' the user is asked to choose.
        If RadioButton1.Checked = True Then

            sql = "Select * from aluno where rg_aluno=@rg"
            Try
                conexao.Open()
                Try
                    comando.CommandText = sql
                    comando.Parameters.Clear()
                    comando.Parameters.AddWithValue("@rg", rg)
                    comando.Connection = conexao
                    adaptador.SelectCommand = comando
                    adaptador.Fill(tabela)
                    dr = comando.ExecuteReader()

                    If dr.HasRows Then
                        While dr.Read()

                            If dr("rg_aluno") = rg Then

                                ' Each match is inserted at linha and linha then advances, so
                                ' results stack downward in reader order. Any row already at that
                                ' position, such as the preview row, is pushed down. The values
                                ' map in order onto cells 0 to 10.
                                DataGridView1.Rows.Insert(linha, RadioButton1.Text, dr("classe"), dr("rg_aluno"), dr("nome"), dr("rm_aluno"), dr("data_nasc"), dr("sexo"), dr("cidade"), dr("estado"), dr("endereco"), dr("cep"))
                                linha += 1

                            End If
                        End While
                    End If

                    ' After the inserts, the row now at linha (the pushed-down preview row, or the
                    ' placeholder) is blanked. It then serves as the empty row for the next typed
                    ' preview. Example: linha 0 with one match inserts at 0, linha becomes 1, and
                    ' row 1 is cleared.
                    DataGridView1.Rows(linha).Cells(0).Value = ""
                    DataGridView1.Rows(linha).Cells(1).Value = ""
                    DataGridView1.Rows(linha).Cells(2).Value = ""
                    DataGridView1.Rows(linha).Cells(3).Value = ""
                    DataGridView1.Rows(linha).Cells(4).Value = ""
                    DataGridView1.Rows(linha).Cells(5).Value = ""
                    DataGridView1.Rows(linha).Cells(6).Value = ""
                    DataGridView1.Rows(linha).Cells(7).Value = ""
                    DataGridView1.Rows(linha).Cells(8).Value = ""
                    DataGridView1.Rows(linha).Cells(9).Value = ""
                    DataGridView1.Rows(linha).Cells(10).Value = ""
                Catch ex As MySqlException
                    MessageBox.Show(ex.Message)
                    conexao.Close()
                End Try
            Catch ex As MySqlException
                MessageBox.Show(ex.Message)
                conexao.Close()
            End Try

            ' The current cell is moved to the first empty row below the results, which is where
            ' the next preview will appear.
            DataGridView1.CurrentCell = DataGridView1.Rows(linha).Cells(0)
            conexao.Close()


        ElseIf RadioButton2.Checked = True Then

            sql = "Select * from professores where rg_professor=@rg"
            Try
                conexao.Open()
                Try
                    comando.CommandText = sql
                    comando.Parameters.Clear()
                    comando.Parameters.AddWithValue("@rg", rg)
                    comando.Connection = conexao
                    adaptador.SelectCommand = comando
                    adaptador.Fill(tabela)
                    dr = comando.ExecuteReader()

                    If dr.HasRows Then
                        While dr.Read()

                            If dr("rg_professor") = rg Then

                                ' Teacher results are committed exactly like student results, with
                                ' the subject in cell 1 and RadioButton2's caption in cell 0.
                                DataGridView1.Rows.Insert(linha, RadioButton2.Text, dr("materia"), dr("rg_professor"), dr("nome"), dr("rm_professor"), dr("data_nasc"), dr("sexo"),
                                                       dr("cidade"), dr("estado"), dr("endereco"), dr("cep"))
                                linha += 1
                            End If

                        End While
                    End If

                    DataGridView1.Rows(linha).Cells(0).Value = ""
                    DataGridView1.Rows(linha).Cells(1).Value = ""
                    DataGridView1.Rows(linha).Cells(2).Value = ""
                    DataGridView1.Rows(linha).Cells(3).Value = ""
                    DataGridView1.Rows(linha).Cells(4).Value = ""
                    DataGridView1.Rows(linha).Cells(5).Value = ""
                    DataGridView1.Rows(linha).Cells(6).Value = ""
                    DataGridView1.Rows(linha).Cells(7).Value = ""
                    DataGridView1.Rows(linha).Cells(8).Value = ""
                    DataGridView1.Rows(linha).Cells(9).Value = ""
                    DataGridView1.Rows(linha).Cells(10).Value = ""
                    conexao.Close()
                Catch ex As MySqlException
                    MessageBox.Show(ex.Message)
                    conexao.Close()
                End Try
            Catch ex As MySqlException
                MessageBox.Show(ex.Message)
                conexao.Close()
            End Try
            conexao.Close()
            DataGridView1.CurrentCell = DataGridView1.Rows(linha).Cells(0)
        Else
            conexao.Close()
            ' The class search binds the saved text to @classe and inserts every student in that
            ' class. Example: "3A" with two students inserts rows at 0 and 1 and leaves linha at
            ' 2.
            If RadioButton3.Checked = True Then

                sql = "Select * from aluno where classe=@classe"
                Try
                    conexao.Open()
                    Try
                        comando.CommandText = sql
                        comando.Parameters.Clear()
                        comando.Parameters.AddWithValue("@classe", rg)
                        comando.Connection = conexao
                        adaptador.SelectCommand = comando
                        adaptador.Fill(tabela)
                        dr = comando.ExecuteReader()

                        If dr.HasRows Then
                            While dr.Read()

                                If dr("classe") = rg Then

                                    ' Class results are labelled with RadioButton1's caption, the
                                    ' student caption. Double-clicking them is therefore handled
                                    ' as a student row.
                                    DataGridView1.Rows.Insert(linha, RadioButton1.Text, dr("classe"), dr("rg_aluno"), dr("nome"), dr("rm_aluno"), dr("data_nasc"), dr("sexo"), dr("cidade"), dr("estado"), dr("endereco"), dr("cep"))
                                    linha += 1
                                End If
                            End While
                        End If

                        DataGridView1.Rows(linha).Cells(0).Value = ""
                        DataGridView1.Rows(linha).Cells(1).Value = ""
                        DataGridView1.Rows(linha).Cells(2).Value = ""
                        DataGridView1.Rows(linha).Cells(3).Value = ""
                        DataGridView1.Rows(linha).Cells(4).Value = ""
                        DataGridView1.Rows(linha).Cells(5).Value = ""
                        DataGridView1.Rows(linha).Cells(6).Value = ""
                        DataGridView1.Rows(linha).Cells(7).Value = ""
                        DataGridView1.Rows(linha).Cells(8).Value = ""
                        DataGridView1.Rows(linha).Cells(9).Value = ""
                        DataGridView1.Rows(linha).Cells(10).Value = ""

                    Catch ex As MySqlException
                        MessageBox.Show(ex.Message)
                        conexao.Close()
                    End Try
                Catch ex As MySqlException
                    MessageBox.Show(ex.Message)
                    conexao.Close()
                End Try

                DataGridView1.CurrentCell = DataGridView1.Rows(linha).Cells(0)

                conexao.Close()

            Else

                conexao.Close()
                ' Reached only when none of the three radio buttons is checked; no query runs.
                MsgBox("Selecione Aluno ou Professor ou por sala")

            End If

        End If

    End Sub

    Private Sub CadastrarDiretorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CadastrarDiretorToolStripMenuItem.Click
        ' Shows the caddi form. The menu entry is enabled only when tip is 1.
        caddi.Show()
    End Sub

    Private Sub AtualizarDiretorToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub AtividadeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AtividadeToolStripMenuItem.Click

    End Sub

    Private Sub ExcluirProfessorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExcluirProfessorToolStripMenuItem.Click
        excaluno.Show()
    End Sub

    ''' <summary>
    ''' Button2 is visible only when tip is 2, so only that mode can open addatividade from here.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        addatividade.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Clears all results and returns linha to 0. The next keystroke in TextBox1 then starts
        ' wiping the grid on each preview again.
        DataGridView1.Rows.Clear()
        linha = 0
    End Sub

    Private Sub DataGridView1_DoubleClick(sender As Object, e As EventArgs) Handles DataGridView1.DoubleClick

        ' Cell 0 holds the caption of RadioButton1 or RadioButton2, so this test matches only when
        ' that caption is exactly "Aluno". Rows of either type open their edit form only after the
        ' user confirms.
        If DataGridView1.CurrentRow.Cells(0).Value = "Aluno" Then
            If MessageBox.Show("Deseja alterar aluno?", "Confirmação", MessageBoxButtons.YesNo,
                                    MessageBoxIcon.Hand) = DialogResult.Yes Then


                ' Cell 2 holds the RG in both student and teacher rows. It is copied into
                ' rgselecionado before the record is reloaded.
                rgselecionado = DataGridView1.CurrentRow.Cells(2).Value

                ' The record is reloaded only while RadioButton1 is still checked. After the user
                ' switches to another search mode, confirming the dialog does nothing.
                If RadioButton1.Checked = True Then

                    sql = "Select * from aluno where rg_aluno=@rg"
                    Try
                        conexao.Open()
                        Try
                            comando.CommandText = sql
                            comando.Parameters.Clear()
                            comando.Parameters.AddWithValue("@rg", rgselecionado)
                            comando.Connection = conexao
                            adaptador.SelectCommand = comando
                            adaptador.Fill(tabela)
                            dr = comando.ExecuteReader()

                            If dr.HasRows Then
                                ' The full record is read again because the grid lacks some fields
                                ' the edit form needs, such as number, district and course. If
                                ' several rows match, each one overwrites the text boxes and shows
                                ' the form, so the last row wins.
                                While dr.Read()

                                    If dr("rg_aluno") = rgselecionado Then
                                        altaluno.TextBox4.Text = dr("numero")
                                        altaluno.TextBox5.Text = dr("bairro")
                                        altaluno.TextBox12.Text = dr("curso")
                                        altaluno.TextBox11.Text = dr("classe")

                                        altaluno.TextBox1.Text = dr("rg_aluno")
                                        altaluno.TextBox2.Text = dr("nome")
                                        altaluno.TextBox13.Text = dr("rm_aluno")
                                        altaluno.TextBox8.Text = dr("data_nasc")
                                        altaluno.TextBox9.Text = dr("sexo")


                                        altaluno.TextBox6.Text = dr("cidade")
                                        altaluno.TextBox7.Text = dr("estado")
                                        altaluno.TextBox3.Text = dr("endereco")
                                        altaluno.TextBox10.Text = dr("cep")
                                        ' altaluno is shown only after all its boxes are filled.
                                        ' If no row matches the saved RG, the form is not opened.
                                        altaluno.Show()
                                    End If
                                End While
                            End If
                        Catch ex As MySqlException
                            MessageBox.Show(ex.Message)
                            conexao.Close()
                        End Try
                    Catch ex As MySqlException
                        MessageBox.Show(ex.Message)
                        conexao.Close()
                    End Try
                End If

            End If

        End If
        ' Teacher rows follow the same pattern: confirm, save the RG from cell 2, and reload only
        ' while RadioButton2 is checked.
        If DataGridView1.CurrentRow.Cells(0).Value = "Professor" Then
            If MessageBox.Show("Deseja alterar professor?", "Confirmação", MessageBoxButtons.YesNo,
                                   MessageBoxIcon.Hand) = DialogResult.Yes Then


                rgselecionado = DataGridView1.CurrentRow.Cells(2).Value

                conexao.ConnectionString = "Database=sistema_dalralio;Data Source=localhost;User Id=root;Password=YOUR_PASSWORD"
                If RadioButton2.Checked = True Then


                    sql = "Select * from professores where rg_professor=@rg"
                    Try
                        conexao.Open()
                        Try
                            comando.CommandText = sql
                            comando.Parameters.Clear()
                            comando.Parameters.AddWithValue("@rg", rgselecionado)
                            comando.Connection = conexao
                            adaptador.SelectCommand = comando
                            adaptador.Fill(tabela)
                            dr = comando.ExecuteReader()

                            If dr.HasRows Then
                                While dr.Read()

                                    ' The teacher edit form receives fields that are not shown in
                                    ' the grid, including password, CPF, e-mail and both phone
                                    ' numbers, each loaded straight from the professores row.
                                    If dr("rg_professor") = rgselecionado Then
                                        altprof.TextBox1.Text = dr("rg_professor")
                                        altprof.TextBox2.Text = dr("nome")
                                        altprof.TextBox3.Text = dr("senha")
                                        altprof.TextBox4.Text = dr("endereco")
                                        altprof.TextBox5.Text = dr("bairro")
                                        altprof.TextBox6.Text = dr("cpf")
                                        altprof.TextBox7.Text = dr("e_mail")
                                        altprof.TextBox8.Text = dr("data_nasc")
                                        altprof.TextBox9.Text = dr("tel_residencial")
                                        altprof.TextBox10.Text = dr("cep")
                                        altprof.TextBox11.Text = dr("materia")
                                        altprof.TextBox12.Text = dr("estado")
                                        altprof.TextBox13.Text = dr("sexo")
                                        altprof.TextBox14.Text = dr("rm_professor")
                                        altprof.TextBox15.Text = dr("tel_celular")
                                        altprof.TextBox16.Text = dr("cidade")
                                        altprof.Show()
                                    End If
                                End While
                            End If
                        Catch ex As MySqlException
                            MessageBox.Show(ex.Message)
                            conexao.Close()
                        End Try
                    Catch ex As MySqlException
                        MessageBox.Show(ex.Message)
                        conexao.Close()
                    End Try
                End If
            End If
        End If
        ' The connection is closed whether a student, a teacher or no branch ran.
        conexao.Close()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' The class code must be one or two characters long. "3A" opens notas, while "" or "101"
        ' shows the message instead. Button4 is visible only when tip is 2.
        If Len(TextBox1.Text) > 2 = True Or TextBox1.Text = "" Then
            MsgBox("Digite a serie correta.")
        Else
            notas.Show()
        End If
    End Sub

    Private Sub AtualizarAlunoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AtualizarAlunoToolStripMenuItem.Click
        ' Opens altaluno without loading any record. Only the grid double-click fills its fields
        ' first.
        altaluno.Show()
    End Sub

    Private Sub CadastroToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CadastroToolStripMenuItem.Click
    End Sub

    Private Sub CadastrarProfessorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CadastrarProfessorToolStripMenuItem.Click
        cadprof.Show()
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub AtualizarNotaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AtualizarNotaToolStripMenuItem.Click
        ' Shows alterarnota. The entry is enabled when tip is 1 or 2.
        alterarnota.Show()
    End Sub

    Private Sub CadastrarAlunoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CadastrarAlunoToolStripMenuItem.Click
        ' Shows cadaluno. The entry is enabled when tip is 1 or 2.
        cadaluno.Show()
    End Sub

    Private Sub AtualizarProfessorToolStripMenuItem_Click(sender As Object, e As EventArgs)
        altprof.Show()
    End Sub

    Private Sub AtualizarProfessorToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles AtualizarProfessorToolStripMenuItem.Click
        ' Shows altprof without loading any record. Only the grid double-click fills its fields
        ' first.
        altprof.Show()
    End Sub

    Private Sub ExcluirAlunoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExcluirAlunoToolStripMenuItem.Click
        ' Shows excaluno. The entry is enabled only when tip is 1.
        excaluno.Show()
    End Sub

    Private Sub ExcluirAtividadeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExcluirAtividadeToolStripMenuItem.Click
        ' The entry is enabled only when tip is 2.
        excluiratividade.Show()
    End Sub

    Private Sub ExcluirDiretorToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PublicarAtividadeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PublicarAtividadeToolStripMenuItem.Click
        ' Shows addatividade, the same form Button2 opens.
        addatividade.Show()
    End Sub

    Private Sub AtualizarAtividadeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AtualizarAtividadeToolStripMenuItem.Click
        ' Shows atualizaratividade from the activity menu, which Load shows only when tip is 2.
        atualizaratividade.Show()
    End Sub

    Private Sub ExcluirAtividadeToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ExcluirAtividadeToolStripMenuItem1.Click
        ' Shows excluiratividade, the same form the other delete-activity entry opens.
        excluiratividade.Show()
    End Sub

    Private Sub AtualizarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AtualizarToolStripMenuItem.Click

    End Sub

    Private Sub SairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SairToolStripMenuItem.Click
        ' The shared values tip, per and tentativas are reset to 0 before returning to login.
        ' Because tip is 0, neither branch of Load applies until it is set to 1 or 2 again.
        tip = 0
        per = 0
        tentativas = 0
        Me.Close()
        login.Show()
    End Sub
End Class

''' <summary>
''' Covers registering, editing and deleting students and professors through the main screen,
''' checked against the database. Each array holds one full record in the order of the forms' text
''' boxes and of the column lists. Preencher fills TextBox1 onward from an array, and Linha reads
''' the row back joined the same way, so one string comparison checks every column. Tests share
''' state only through the database and the default form instances, which Limpar resets first.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class CadastroTests
    ''' <summary>
    ''' One professor in insert column order. The RG ends in X, so it is text, and it still starts
    ''' with 77 so the cleanup removes it.
    ''' </summary>
    ReadOnly Professor As String() = {"7721X", "Eva", "lousa", "Rua C", "Jardim", "456", "e@f.br", "05/06/1985", "4444", "13002-000", "Fisica", "MG", "F", "RM7", "8888", "Limeira"}
    Const ColunasProfessor = "rg_professor, nome, senha, endereco, bairro, cpf, e_mail, data_nasc, tel_residencial, cep, materia, estado, sexo, rm_professor, tel_celular, cidade"
    ''' <summary>
    ''' One student in the order of ColunasAluno and of cadaluno's thirteen boxes.
    ''' </summary>
    ReadOnly Aluno As String() = {"7722", "Fabio", "Rua D", "22", "Vila Nova", "Sumare", "SP", "07/08/2009", "M", "13003-000", "8B", "Quimica", "RM5"}
    Const ColunasAluno = "rg_aluno, nome, endereco, numero, bairro, cidade, estado, data_nasc, sexo, cep, classe, curso, rm_aluno"

    <SetUp> Public Sub Preparar()
        Limpar()
    End Sub

    ''' <summary>
    ''' Reads a row as comma-joined text, keyed on the first listed column, such as rg_professor.
    ''' Column and table names are pasted into the SQL, so only the constants above are passed in.
    ''' </summary>
    Private Function Linha(colunas As String, tabela As String, rg As String) As String
        Return Banco("Select concat_ws(',', " & colunas & ") from " & tabela & " where " & colunas.Split(","c)(0) & "=@p0", rg)
    End Function

    ''' <summary>
    ''' Reads TextBox1 through TextBoxN, including nested ones, so the result lines up with the
    ''' record arrays.
    ''' </summary>
    Private Function Caixas(tela As Form, quantas As Integer) As String()
        Return Enumerable.Range(1, quantas).Select(Function(i) tela.Controls.Find("TextBox" & i, True)(0).Text).ToArray()
    End Function

    ''' <summary>
    ''' Selects the first grid row and then raises the grid's DoubleClick through Control's
    ''' protected OnDoubleClick, found by reflection, as a real double-click would.
    ''' </summary>
    Private Sub DuploClique(tela As telainicial)
        tela.DataGridView1.CurrentCell = tela.DataGridView1.Rows(0).Cells(0)
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(tela.DataGridView1, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' A professor registered by a director must be able to log in afterward with the saved
    ''' password.
    ''' </summary>
    <Test> Public Sub DiretorCadastraProfessorQueDepoisEntra()
        Dim tela = EntrarComoDiretor()
        tela.CadastrarProfessorToolStripMenuItem.PerformClick()
        Dim cad As cadprof = Aberto("cadprof")
        Preencher(cad, Professor)
        Assert.That(Clicar(cad.Button1), [Is].EqualTo({"Professor cadastrado."}))
        Assert.That(Linha(ColunasProfessor, "professores", "7721X"), [Is].EqualTo(String.Join(",", Professor)))
        tela.SairToolStripMenuItem.PerformClick()
        Assert.That(Entrar("Professor", "7721X", "Eva", "lousa"), [Is].Empty)
        ' tip 2 marks a professor login, the same value the login tests check.
        Assert.That(tip, [Is].EqualTo(2))
    End Sub

    <Test> Public Sub ProfessorCadastraAluno()
        EntrarComoProfessor().CadastrarAlunoToolStripMenuItem.PerformClick()
        Dim cad As cadaluno = Aberto("cadaluno")
        Preencher(cad, Aluno)
        Assert.That(Clicar(cad.Button1), [Is].EqualTo({"Aluno cadastrado."}))
        Assert.That(Linha(ColunasAluno, "aluno", "7722"), [Is].EqualTo(String.Join(",", Aluno)))
    End Sub

    ''' <summary>
    ''' A too-long RG makes MySQL refuse the insert. The form must show the server's message, and no
    ''' row may remain.
    ''' </summary>
    <Test> Public Sub ErroDoBancoApareceNumaMensagem()
        EntrarComoProfessor().CadastrarAlunoToolStripMenuItem.PerformClick()
        Dim cad As cadaluno = Aberto("cadaluno")
        Preencher(cad, Aluno)
        ' This is 77 followed by thirty 9s, 32 characters in all, and still matched by the
        ' cleanup's 77% pattern.
        cad.TextBox1.Text = "77" & New String("9"c, 30)
        Assert.That(Clicar(cad.Button1)(0), Does.StartWith("Data too long for column 'rg_aluno'"))
        Assert.That(Banco("Select count(*) from aluno where rg_aluno like @p0", "77%"), [Is].EqualTo(0))
    End Sub

    ''' <summary>
    ''' Searching by RG on the main screen and double-clicking the result must ask first, then open
    ''' the edit form with every box loaded from the stored row.
    ''' </summary>
    <Test> Public Sub DuploCliqueAbreAlunoEProfessorPreenchidos()
        Banco("Insert into aluno (" & ColunasAluno & ") values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12)", Aluno)
        Banco("Insert into professores (" & ColunasProfessor & ") values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15)", Professor)
        Dim tela = EntrarComoDiretor()
        tela.RadioButton1.Checked = True
        tela.TextBox1.Text = "7722"
        tela.Button1.PerformClick()
        ' Mensagens answers Yes, so the edit form opens after the question.
        Assert.That(Mensagens(Sub() DuploClique(tela), DialogResult.Yes), [Is].EqualTo({"Deseja alterar aluno?"}))
        Dim alt As altaluno = Aberto("altaluno")
        Assert.That(Caixas(alt, 13), [Is].EqualTo(Aluno))
        tela.Button3.PerformClick()
        tela.RadioButton2.Checked = True
        tela.TextBox1.Text = "7721X"
        tela.Button1.PerformClick()
        Assert.That(Mensagens(Sub() DuploClique(tela), DialogResult.Yes), [Is].EqualTo({"Deseja alterar professor?"}))
        Dim altp As altprof = Aberto("altprof")
        Assert.That(Caixas(altp, 16), [Is].EqualTo(Professor))
    End Sub

    ''' <summary>
    ''' Opened from the menu, the edit forms start empty, and the RG typed into TextBox1 picks the
    ''' row to overwrite.
    ''' </summary>
    <Test> Public Sub AlterarPeloMenuGravaAlunoEProfessor()
        NovoAluno("7722", "Fabio", "8B")
        Banco("Insert into professores (rg_professor, nome) values (@p0, @p1)", "7721X", "Eva")
        Dim tela = EntrarComoDiretor()
        tela.AtualizarAlunoToolStripMenuItem.PerformClick()
        Dim alt As altaluno = Aberto("altaluno")
        Assert.That(alt.TextBox1.Text, [Is].Empty)
        Preencher(alt, Aluno)
        ' The name is changed after filling, so the search below must show the new value.
        alt.TextBox2.Text = "Fabio Souza"
        Assert.That(Clicar(alt.Button1), [Is].EqualTo({"Aluno alterado."}))
        tela.RadioButton1.Checked = True
        tela.TextBox1.Text = "7722"
        ' No button is clicked after the RG is typed, so the grid is expected to follow the typed
        ' RG. Column 3 holds the name.
        Assert.That(Linhas(tela.DataGridView1, 3), [Is].EqualTo("Fabio Souza"))
        tela.AtualizarProfessorToolStripMenuItem.PerformClick()
        Dim altp As altprof = Aberto("altprof")
        Preencher(altp, Professor)
        Assert.That(Clicar(altp.Button1), [Is].EqualTo({"Professor alterado."}))
        ' The stored row must equal the whole record, which proves all sixteen columns were
        ' rewritten, not only the name.
        Assert.That(Linha(ColunasProfessor, "professores", "7721X"), [Is].EqualTo(String.Join(",", Professor)))
    End Sub

    <Test> Public Sub ExcluirAlunoOuProfessorPeloRg()
        NovoAluno("7722", "Fabio", "8B")
        Banco("Insert into professores (rg_professor, nome) values (@p0, @p1)", "7721", "Eva")
        Dim tela = EntrarComoDiretor()
        tela.ExcluirAlunoToolStripMenuItem.PerformClick()
        Dim exc As excaluno = Aberto("excaluno")
        exc.TextBox1.Text = "7722"
        ' Without a radio button the delete is refused and the student row stays.
        Assert.That(Clicar(exc.Button1), [Is].EqualTo({"Selecione Aluno ou Professor"}))
        exc.RadioButton1.Checked = True
        Assert.That(Clicar(exc.Button1), [Is].EqualTo({"Exclusão realizada."}))
        exc.Close()
        tela.ExcluirProfessorToolStripMenuItem.PerformClick()
        exc = Aberto("excaluno")
        exc.TextBox1.Text = "7721"
        exc.RadioButton2.Checked = True
        Clicar(exc.Button1)
        ' The two counts come back as objects and are added, so a zero sum means both rows were
        ' deleted.
        Assert.That(Banco("Select count(*) from aluno where rg_aluno=@p0", "7722") + Banco("Select count(*) from professores where rg_professor=@p0", "7721"), [Is].EqualTo(0))
    End Sub
End Class

''' <summary>
''' Checks the login form for both roles: which main-screen menus and buttons each role gets, the
''' values left in tip and nome, the wrong-data messages, the lockout after three failures, and
''' director registration from the login screen. Tests type into TextBox3 (RG), TextBox2 (name) and
''' TextBox1 (password) and pick RadioButton1 for a professor or RadioButton2 for a director. They
''' click through Clicar so every message box is captured.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class LoginTests
    <SetUp> Public Sub Preparar()
        Limpar()
    End Sub

    ''' <summary>
    ''' Lists, in a fixed order, the captions of the menu items and buttons a user could reach, so a
    ''' role's whole menu compares as one string.
    ''' </summary>
    Private Function Menus(tela As telainicial) As String
        Dim ligados As New List(Of String)
        For Each item As ToolStripItem In {tela.CadastrarDiretorToolStripMenuItem, tela.CadastrarProfessorToolStripMenuItem,
                tela.CadastrarAlunoToolStripMenuItem, tela.AtualizarProfessorToolStripMenuItem, tela.AtualizarAlunoToolStripMenuItem,
                tela.AtualizarNotaToolStripMenuItem, tela.ExcluirAlunoToolStripMenuItem, tela.ExcluirProfessorToolStripMenuItem,
                tela.ExcluirAtividadeToolStripMenuItem, tela.AtividadeToolStripMenuItem}
            ' Available is checked rather than Visible, because an item in a menu that is not
            ' dropped down reports Visible as False even though it would show when opened.
            If item.Enabled And item.Available Then ligados.Add(item.Text)
        Next
        ' The two buttons count only when visible; the professor tests use them to publish
        ' activities and to add grades.
        If tela.Button2.Visible Then ligados.Add(tela.Button2.Text)
        If tela.Button4.Visible Then ligados.Add(tela.Button4.Text)
        Return String.Join(", ", ligados)
    End Function

    <Test> Public Sub DiretorEntraComOsMenusDeDiretor()
        Banco("Insert into gerenciadores values (@p0, @p1, @p2)", "7701", "Ana Diretora", "segredo")
        Dim login = Forms.login
        login.Show()
        login.TextBox3.AppendText("7701") : login.TextBox2.AppendText("Ana Diretora") : login.TextBox1.AppendText("segredo")
        login.RadioButton2.Checked = True
        Assert.That(Clicar(login.Button1), [Is].Empty)
        Dim tela As telainicial = Aberto("telainicial")
        ' tip 1 marks a director, and the login form hides itself once the main screen is open.
        Assert.That(tela.Visible And Not login.Visible And tip = 1)
        ' Captions are compared exactly as the items show them, capitalization included.
        Assert.That(Menus(tela), [Is].EqualTo("Cadastrar diretor, Cadastrar professor, Cadastrar aluno, Alterar professor, " &
                                               "Alterar aluno, Alterar nota, Excluir aluno, Excluir Professor"))
    End Sub

    <Test> Public Sub ProfessorEntraComOsMenusDeProfessor()
        Banco("Insert into professores (rg_professor, nome, senha) values (@p0, @p1, @p2)", "7702", "Teste Prof", "giz")
        Assert.That(Entrar("Professor", "7702", "Teste Prof", "giz"), [Is].Empty)
        Dim tela As telainicial = Aberto("telainicial")
        ' nome keeps the professor's name, which later becomes the author of activities and the
        ' filter of their lists.
        Assert.That(tela.Visible And Not Forms.login.Visible And tip = 2 And nome = "Teste Prof")
        Assert.That(Menus(tela), [Is].EqualTo("Cadastrar aluno, Alterar aluno, Alterar nota, Excluir Atividade, Atividade, " &
                                               "Pubicar Atividade para sala, Adicionar notas"))
    End Sub

    <Test> Public Sub SemCargoOuComDadosErradosNaoEntra()
        Banco("Insert into gerenciadores values (@p0, @p1, @p2)", "7701", "Ana Diretora", "segredo")
        ' With no role chosen the message is "Escolha um tipo."; a wrong password, or valid data
        ' under the wrong role, gives "Login incorreto."
        Assert.That(Entrar("", "7701", "Ana Diretora", "segredo"), [Is].EqualTo({"Escolha um tipo."}))
        Assert.That(Entrar("Diretor", "7701", "Ana Diretora", "errada"), [Is].EqualTo({"Login incorreto."}))
        Assert.That(Entrar("Professor", "7701", "Ana Diretora", "segredo"), [Is].EqualTo({"Login incorreto."}))
        ' Aberto returns Nothing for a form that is not open, so no attempt may have reached the
        ' main screen.
        Assert.That(Aberto("telainicial"), [Is].Null)
    End Sub

    ''' <summary>
    ''' Two failures leave the login open. The third replaces it with limitedetentativa, and closing
    ''' that ends the program.
    ''' </summary>
    <Test> Public Sub TerceiraFalhaMostraOLimiteEFecharTerminaOPrograma()
        Entrar("Diretor", "7799", "Ninguem", "x")
        Entrar("Diretor", "7799", "Ninguem", "x")
        Assert.That(Forms.login.Visible)
        Entrar("Diretor", "7799", "Ninguem", "x")
        Assert.That(Aberto("limitedetentativa").Visible And Not Forms.login.Visible)
        Aberto("limitedetentativa").Close()
        ' Application.Exit closes every form, so no open form may remain.
        Assert.That(Application.OpenForms.Count, [Is].EqualTo(0))
    End Sub

    ''' <summary>
    ''' The login hides while caddi is open and returns when caddi closes, because tip is still 0.
    ''' The new director can then sign in.
    ''' </summary>
    <Test> Public Sub DiretorCadastradoNoLoginEntraDepois()
        Forms.login.Show()
        Forms.login.CadastrarDiretorToolStripMenuItem.PerformClick()
        Dim cad As caddi = Aberto("caddi")
        Assert.That(cad.Visible And Not Forms.login.Visible)
        cad.TextBox1.Text = "7703" : cad.TextBox2.Text = "Bia Diretora" : cad.TextBox3.Text = "chave"
        Assert.That(Clicar(cad.Button1), [Is].EqualTo({"Diretor cadastrado."}))
        cad.Close()
        Assert.That(Forms.login.Visible)
        Assert.That(Entrar("Diretor", "7703", "Bia Diretora", "chave"), [Is].Empty)
        Assert.That(tip, [Is].EqualTo(1))
    End Sub

    ''' <summary>
    ''' After a director login tip is 1, so closing caddi must leave the login hidden.
    ''' </summary>
    <Test> Public Sub TelaInicialAbreOCadastroDeDiretor()
        Banco("Insert into gerenciadores values (@p0, @p1, @p2)", "7701", "Ana Diretora", "segredo")
        Entrar("Diretor", "7701", "Ana Diretora", "segredo")
        Forms.telainicial.CadastrarDiretorToolStripMenuItem.PerformClick()
        Assert.That(Aberto("caddi").Visible)
        Aberto("caddi").Close()
        Assert.That(Forms.login.Visible, [Is].False)
    End Sub
End Class

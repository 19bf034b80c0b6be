''' <summary>
''' Exercises the start screen's search grid through its controls after a director login, on a
''' database reset before each test. Typing a code under a chosen radio button fills the grid,
''' Button1 appends the current match, Button3 empties it, and the Sair menu returns to login.
''' Windows Forms controls need the single-threaded apartment set here.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class TelaInicialTests
    ''' <summary>
    ''' 7711 and 7713 share class 7A, which the class search depends on.
    ''' </summary>
    <SetUp> Public Sub Preparar()
        Limpar()
        NovoAluno("7711", "Bia", "7A")
        NovoAluno("7713", "Caio", "7A")
        Banco("Insert into professores values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15)", "7712", "Davi", "s", "Rua B", "Vila", "123", "d@e.br", "03/04/1980", "3333", "13001-000", "Historia", "SP", "M", "RM9", "9999", "Campinas")
    End Sub

    <Test> Public Sub BuscaAoVivoMostraALinhaDoAlunoEDoProfessor()
        Dim tela = EntrarComoDiretor()
        tela.RadioButton1.Checked = True
        ' No click happens, so setting the text alone must produce the row.
        tela.TextBox1.Text = "7711"
        Assert.That(Linhas(tela.DataGridView1, 3), [Is].EqualTo("Bia"))
        tela.RadioButton2.Checked = True
        tela.TextBox1.Text = "7712"
        Dim linha = From c As DataGridViewCell In tela.DataGridView1.Rows(0).Cells Select c.Value
        ' Phone, e-mail, district and password from the inserted record are not shown.
        Assert.That(linha, [Is].EqualTo({"Professor", "Historia", "7712", "Davi", "RM9", "03/04/1980", "M", "Campinas", "SP", "Rua B", "13001-000"}))
    End Sub

    <Test> Public Sub GravarAcrescentaORgOuAClasseEApagarRecomeca()
        Dim tela = EntrarComoDiretor()
        tela.RadioButton1.Checked = True
        tela.TextBox1.Text = "7713"
        tela.Button1.PerformClick()
        tela.RadioButton2.Checked = True
        tela.TextBox1.Text = "7712"
        tela.Button1.PerformClick()
        tela.RadioButton3.Checked = True
        tela.TextBox1.Text = "7A"
        tela.Button1.PerformClick()
        ' Clicks append rather than replace: 7713 gives Caio, 7712 gives Davi, and class 7A gives
        ' Bia and Caio, so Caio appears twice.
        Assert.That(Linhas(tela.DataGridView1, 3), [Is].EqualTo("Caio Davi Bia Caio"))
        tela.Button3.PerformClick()
        Assert.That(Linhas(tela.DataGridView1, 3), [Is].Empty)
        tela.RadioButton2.Checked = True
        tela.TextBox1.Text = "7712"
        ' After clearing, appending starts again from an empty grid.
        tela.Button1.PerformClick()
        Assert.That(Linhas(tela.DataGridView1, 3), [Is].EqualTo("Davi"))
    End Sub

    <Test> Public Sub GravarSemEscolhaPedeUmTipo()
        Dim tela = EntrarComoDiretor()
        tela.TextBox1.Text = "7711"
        ' With no radio button checked, the click only shows this message and adds nothing.
        Assert.That(Clicar(tela.Button1), [Is].EqualTo({"Selecione Aluno ou Professor ou por sala"}))
        Assert.That(Linhas(tela.DataGridView1, 3), [Is].Empty)
    End Sub

    <Test> Public Sub SairVoltaAoLoginParaOutroUsuario()
        Dim tela = EntrarComoDiretor()
        tela.SairToolStripMenuItem.PerformClick()
        Assert.That(Aberto("telainicial"), [Is].Null)
        ' Logout must reset tip, per and tentativas to zero.
        Assert.That(Forms.login.Visible And tip = 0 And per = 0 And tentativas = 0)
        Banco("Insert into professores (rg_professor, nome, senha) values (@p0, @p1, @p2)", "7702", "Teste Prof", "giz")
        Assert.That(Entrar("Professor", "7702", "Teste Prof", "giz"), [Is].Empty)
        Assert.That(Aberto("telainicial").Visible And tip = 2)
    End Sub
End Class

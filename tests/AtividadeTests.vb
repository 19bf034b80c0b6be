''' <summary>
''' Drives the activity and grade screens end to end against the database, on an STA thread because
''' WinForms forms and message boxes need one. Each test starts from Limpar, logs in through the
''' login form, opens a screen through a main-screen menu or button, fills its boxes and clicks
''' through Clicar to capture messages. It then reads the stored rows back with Banco. Teacher names
''' begin with Teste and RGs with 77, so the cleanup finds these rows.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class AtividadeTests
    <SetUp> Public Sub Preparar()
        Limpar()
    End Sub

    ''' <summary>
    ''' Inserts an activity for class 7A directly and returns its code as text. It assumes the
    ''' largest codigo is the row just added, which holds while nothing else inserts in between.
    ''' </summary>
    Private Function NovaAtividade(professor As String, texto As String) As String
        Banco("Insert into atividades (classe, professor, atividade) values (@p0, @p1, @p2)", "7A", professor, texto)
        Return Banco("Select max(codigo) from atividades").ToString()
    End Function

    ''' <summary>
    ''' The menu item and Button2 must both open addatividade, and the saved row must carry the
    ''' logged-in teacher's name.
    ''' </summary>
    <Test> Public Sub PublicarPeloMenuEPeloBotao()
        Dim tela = EntrarComoProfessor()
        tela.PublicarAtividadeToolStripMenuItem.PerformClick()
        Dim add As addatividade = Aberto("addatividade")
        add.TextBox1.Text = "7A" : add.TextBox2.Text = "Ler o capitulo 2"
        Assert.That(Clicar(add.Button1), [Is].EqualTo({"Atividade publicada."}))
        add.Close()
        ' The first instance was closed, so Button2 has to open the form anew.
        tela.Button2.PerformClick()
        Assert.That(Aberto("addatividade").Visible)
        ' concat_ws joins the three columns with commas, so one string compares the whole row.
        Assert.That(Banco("Select concat_ws(',', classe, professor, atividade) from atividades where professor like @p0", "Teste%"), [Is].EqualTo("7A,Teste Prof,Ler o capitulo 2"))
    End Sub

    ''' <summary>
    ''' A second teacher's activity is inserted as well, and it must not reach the grid.
    ''' </summary>
    <Test> Public Sub AtualizarListaAsDoProfessorEGravaONovoTexto()
        Dim codigo = NovaAtividade("Teste Prof", "Ler")
        NovaAtividade("Teste Outro", "Escrever")
        EntrarComoProfessor().AtualizarAtividadeToolStripMenuItem.PerformClick()
        Dim atu As atualizaratividade = Aberto("atualizaratividade")
        ' Linhas joins the non-empty cells of a column with spaces, so a single code means only
        ' this teacher's row was listed.
        Assert.That(Linhas(atu.DataGridView1, 0), [Is].EqualTo(codigo))
        Assert.That(Linhas(atu.DataGridView1, 2), [Is].EqualTo("Ler"))
        atu.TextBox1.Text = codigo : atu.TextBox2.Text = "Ler e resumir"
        Assert.That(Clicar(atu.Button1), [Is].EqualTo({"Atividade atualizada."}))
        Assert.That(Banco("Select atividade from atividades where codigo=@p0", codigo), [Is].EqualTo("Ler e resumir"))
    End Sub

    ''' <summary>
    ''' Both ExcluirAtividade menu items open the same form: the first pass checks the listing, the
    ''' second deletes.
    ''' </summary>
    <Test> Public Sub ExcluirPelosDoisMenus()
        Dim codigo = NovaAtividade("Teste Prof", "Ler")
        Dim tela = EntrarComoProfessor()
        tela.ExcluirAtividadeToolStripMenuItem.PerformClick()
        Dim exc As excluiratividade = Aberto("excluiratividade")
        Assert.That(Linhas(exc.DataGridView1, 0), [Is].EqualTo(codigo))
        exc.Close()
        tela.ExcluirAtividadeToolStripMenuItem1.PerformClick()
        exc = Aberto("excluiratividade")
        exc.TextBox1.Text = codigo
        Assert.That(Clicar(exc.Button1), [Is].EqualTo({"Atividade excluída."}))
        ' count(*) comes back from Banco as a number, and 0 means the row is gone.
        Assert.That(Banco("Select count(*) from atividades where codigo=@p0", codigo), [Is].EqualTo(0))
    End Sub

    <Test> Public Sub NotasDaClasseDigitada()
        NovoAluno("7731", "Gil", "7A")
        NovoAluno("7732", "Hugo", "7A")
        Dim tela = EntrarComoProfessor()
        ' Button4 refuses 7A1 with a message and opens notas only once the class is 7A, where both
        ' students appear.
        tela.TextBox1.Text = "7A1"
        Assert.That(Clicar(tela.Button4), [Is].EqualTo({"Digite a serie correta."}))
        tela.TextBox1.Text = "7A"
        tela.Button4.PerformClick()
        Dim nts As notas = Aberto("notas")
        Assert.That(Linhas(nts.DataGridView1, 1), [Is].EqualTo("Gil Hugo"))
        nts.TextBox1.Text = "Historia"
        ' Only Gil's row gets a grade, so the save must skip Hugo. The grade is typed with a comma
        ' decimal, as a user would.
        nts.DataGridView1.Rows(0).Cells(2).Value = "8,5"
        Assert.That(Clicar(nts.Button1), [Is].EqualTo({"Notas adicionadas."}))
        ' group_concat gathers every saved row whose RG starts with 77, so a single entry shows
        ' that the blank row was skipped.
        Assert.That(Banco("Select group_concat(concat_ws(',', rg_aluno, materia, nota)) from notas where rg_aluno like @p0", "77%"), [Is].EqualTo("7731,Historia,8,5"))
    End Sub

    <Test> Public Sub AlterarNota()
        ' The student has two subjects, so the update must change Historia only.
        Banco("Insert into notas values (@p0, @p1, @p2), (@p3, @p4, @p5)", "7731", "Historia", "5", "7731", "Fisica", "6")
        EntrarComoDiretor().AtualizarNotaToolStripMenuItem.PerformClick()
        Dim alt As alterarnota = Aberto("alterarnota")
        Preencher(alt, "7731", "Historia", "9")
        Assert.That(Clicar(alt.Button1), [Is].EqualTo({"Nota alterada."}))
        ' Ordered by subject, Fisica comes before Historia: 6 is untouched and 9 is the new value.
        Assert.That(Banco("Select group_concat(nota order by materia) from notas where rg_aluno=@p0", "7731"), [Is].EqualTo("6,9"))
    End Sub
End Class

''' <summary>
''' Drives the program as a user does: the forms' default instances, their buttons and menus, and
''' the message boxes they show; and reads MariaDB. Rows of the tests have RGs that start with 77.
''' </summary>
Module Programa
    ''' <summary>
    ''' Same database and account as the forms, so the tests read exactly what the forms wrote.
    ''' </summary>
    Const Conexao = "Database=sistema_dalralio;Data Source=localhost;User Id=root;Password=YOUR_PASSWORD"

    Function Banco(sql As String, ParamArray valores() As Object) As Object
        Using c As New MySqlConnection(Conexao)
            c.Open()
            Dim cmd As New MySqlCommand(sql, c)
            ' Numbering starts at 0, so SQL that names @p0 through @p12 needs exactly thirteen
            ' values.
            For i = 0 To valores.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, valores(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Gives the application's default form instances, the same ones its own code opens by class
    ''' name.
    ''' </summary>
    Function Forms() As WindowsApplication1.My.MyProject.MyForms
        Return WindowsApplication1.My.MyProject.Forms
    End Function

    Sub Limpar()
        Application.DoEvents() ' takes the quit that limitedetentativa's Application.Exit leaves
        ' Setting each default-instance property to Nothing disposes that form, so the next access
        ' builds a fresh one with empty boxes.
        For Each p In GetType(WindowsApplication1.My.MyProject.MyForms).GetProperties()
            p.SetValue(WindowsApplication1.My.MyProject.Forms, Nothing)
        Next
        ' Puts the shared login state back to logged out; tip 0 also makes caddi return to the
        ' login when closed.
        tip = 0 : per = 0 : tentativas = 0 : nome = Nothing
        ' Only rows with 77 RGs and teachers named Teste are removed, so other data in the
        ' database stays.
        Banco("Delete from gerenciadores where rg_gerenciador like @p0", "77%")
        Banco("Delete from professores where rg_professor like @p0", "77%")
        Banco("Delete from aluno where rg_aluno like @p0", "77%")
        Banco("Delete from notas where rg_aluno like @p0", "77%")
        Banco("Delete from atividades where professor like @p0", "Teste%")
    End Sub

    ''' <summary>Runs the action and answers every message box it shows; returns their texts.</summary>
    Function Mensagens(acao As Action, Optional resposta As DialogResult = DialogResult.OK) As List(Of String)
        Dim textos As New List(Of String)
        ' A message box blocks acao in its own modal loop, and that loop still runs this timer.
        ' Every 50 ms the timer looks for an open box.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.GetType().Name = "MessageBoxForm" Then
                                           ' The box keeps its text in a private field, read here
                                           ' by reflection.
                                           textos.Add(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                                           ' Setting DialogResult closes the modal box, so the
                                           ' call that showed it returns resposta and acao goes
                                           ' on.
                                           f.DialogResult = resposta
                                           ' Only one box is answered per tick; a second box is
                                           ' caught on the next tick.
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            acao()
        Finally
            ' The timer is disposed even when acao throws, so it cannot answer boxes in later
            ' tests.
            timer.Dispose()
        End Try
        Return textos
    End Function

    ''' <summary>
    ''' Clicks and returns the texts of the boxes shown, each answered OK; an empty list means none
    ''' appeared.
    ''' </summary>
    Function Clicar(botao As Button) As List(Of String)
        Return Mensagens(AddressOf botao.PerformClick)
    End Function

    ''' <summary>
    ''' Fills the login as a user would. Any cargo other than Professor or Diretor leaves both radio
    ''' buttons off, which tests the missing-role message.
    ''' </summary>
    Function Entrar(cargo As String, rg As String, nomeUsuario As String, senha As String) As List(Of String)
        Dim tela = Forms.login
        tela.Show()
        tela.TextBox3.Text = rg
        tela.TextBox2.Text = nomeUsuario
        tela.TextBox1.Text = senha
        ' Both buttons are set on every call, so a choice from an earlier call cannot linger.
        tela.RadioButton1.Checked = (cargo = "Professor")
        tela.RadioButton2.Checked = (cargo = "Diretor")
        Return Clicar(tela.Button1)
    End Function

    Function EntrarComoDiretor() As telainicial
        ' Each call inserts director 7701 again, so it is meant once per test, after Limpar.
        Banco("Insert into gerenciadores values (@p0, @p1, @p2)", "7701", "Ana Diretora", "segredo")
        Entrar("Diretor", "7701", "Ana Diretora", "segredo")
        Return Aberto("telainicial")
    End Function

    ''' <summary>
    ''' Logs in as professor 7702, named Teste Prof, the name the activity tests look for in the
    ''' author column.
    ''' </summary>
    Function EntrarComoProfessor() As telainicial
        Banco("Insert into professores (rg_professor, nome, senha) values (@p0, @p1, @p2)", "7702", "Teste Prof", "giz")
        Entrar("Professor", "7702", "Teste Prof", "giz")
        Return Aberto("telainicial")
    End Function

    Sub NovoAluno(rg As String, nomeAluno As String, classe As String)
        ' Without a column list the values go in the table's own column order, which differs from
        ' ColunasAluno. The class comes last, and the notas tests find students by it.
        Banco("Insert into aluno values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12)",
              rg, nomeAluno, "RM1", "01/02/2008", "F", "Campinas", "SP", "Rua A", "13000-000", "10", "Centro", "Informatica", classe)
    End Sub

    Function Linhas(grade As DataGridView, coluna As Integer) As String
        ' CStr turns an empty cell into "", so blank cells are dropped; for example, the cells Gil
        ' and Hugo give "Gil Hugo".
        Return String.Join(" ", From r As DataGridViewRow In grade.Rows Where CStr(r.Cells(coluna).Value) <> "" Select r.Cells(coluna).Value)
    End Function

    Sub Preencher(tela As Form, ParamArray valores() As String)
        For i = 1 To valores.Length
            ' values(0) goes to TextBox1, values(1) to TextBox2 and so on, searching nested
            ' containers. A missing box makes the index (0) fail.
            tela.Controls.Find("TextBox" & i, True)(0).Text = valores(i - 1)
        Next
    End Sub

    Function Aberto(nomeForm As String) As Form
        ' Looks up an open form by its Name; the result is Nothing if that form is closed or was
        ' never shown.
        Return Application.OpenForms(nomeForm)
    End Function
End Module

''' <summary>
''' On load, swaps the student save handler's insert and message for an update keyed on rg_aluno, so
''' Button1 edits an existing student.
''' </summary>
Public Class altaluno

    Private Sub altaluno_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        comandoSql = "Update aluno set nome=@nome, endereco=@endereco, numero=@numero, bairro=@bairro, cidade=@cidade, estado=@estado, data_nasc=@data_nasc, sexo=@sexo, cep=@cep, classe=@classe, curso=@curso, rm_aluno=@rm_aluno where rg_aluno=@rg_aluno"
        mensagem = "Aluno alterado."
    End Sub
End Class

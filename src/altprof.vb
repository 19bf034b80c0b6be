''' <summary>
''' On load, replaces the professor save handler's insert with an update of the other fifteen
''' columns where rg_professor equals TextBox1, and replaces its confirmation text.
''' </summary>
Public Class altprof

    Private Sub altprof_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        comandoSql = "Update professores set nome=@nome, senha=@senha, endereco=@endereco, bairro=@bairro, cpf=@cpf, e_mail=@e_mail, data_nasc=@data_nasc, tel_residencial=@tel_residencial, cep=@cep, materia=@materia, estado=@estado, sexo=@sexo, rm_professor=@rm_professor, tel_celular=@tel_celular, cidade=@cidade where rg_professor=@rg_professor"
        mensagem = "Professor alterado."
    End Sub
End Class

''' <summary>
''' Declares public shared variables, visible project-wide, that start as Nothing for strings and
''' zero for integers.
''' </summary>
Module variaveis
    Public sql As String
    Public sql2 As String
    Public nomecadastrado As String
    Public senhacadastrada As String
    Public nome As String
    Public tip As Integer
    Public per As Integer
    Public tentativas As Integer
    Public rgselecionado As String
    Public nomecolu As Integer
End Module

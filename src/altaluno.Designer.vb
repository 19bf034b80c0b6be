<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class altaluno
    Inherits cadaluno

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        '
        'altaluno
        '
        Me.Button1.Text = "Alterar"
        Me.Name = "altaluno"
        Me.Text = "Alterar aluno"

    End Sub
End Class

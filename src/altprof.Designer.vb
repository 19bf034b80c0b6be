<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class altprof
    Inherits cadprof

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        '
        'altprof
        '
        Me.Button1.Text = "Alterar"
        Me.Name = "altprof"
        Me.Text = "Alterar professor"

    End Sub
End Class

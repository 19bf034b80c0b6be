<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class login
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.CadastroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastrarDiretorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastrarProfessorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastrarAlunoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastrarNotaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtualizarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtualizarDiretorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtualizarProfessorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtualizarAlunoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtualizarNotaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuscarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuscarDiretorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuscarProfessorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuscarAlunoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExcluçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExcluirAlunoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExcluirProfessorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExcluirAtividadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(203, 187)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Login"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "RG :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Nome :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Senha :"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(83, 54)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(206, 20)
        Me.TextBox2.TabIndex = 5
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(83, 28)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(206, 20)
        Me.TextBox3.TabIndex = 6
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CadastroToolStripMenuItem, Me.AtualizarToolStripMenuItem, Me.BuscarToolStripMenuItem, Me.ExcluçãoToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(344, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'CadastroToolStripMenuItem
        '
        Me.CadastroToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CadastrarDiretorToolStripMenuItem, Me.CadastrarProfessorToolStripMenuItem, Me.CadastrarAlunoToolStripMenuItem, Me.CadastrarNotaToolStripMenuItem})
        Me.CadastroToolStripMenuItem.Name = "CadastroToolStripMenuItem"
        Me.CadastroToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.CadastroToolStripMenuItem.Text = "Cadastro"
        '
        'CadastrarDiretorToolStripMenuItem
        '
        Me.CadastrarDiretorToolStripMenuItem.Name = "CadastrarDiretorToolStripMenuItem"
        Me.CadastrarDiretorToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.CadastrarDiretorToolStripMenuItem.Text = "Cadastrar diretor"
        '
        'CadastrarProfessorToolStripMenuItem
        '
        Me.CadastrarProfessorToolStripMenuItem.Enabled = False
        Me.CadastrarProfessorToolStripMenuItem.Name = "CadastrarProfessorToolStripMenuItem"
        Me.CadastrarProfessorToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.CadastrarProfessorToolStripMenuItem.Text = "Cadastrar professor"
        '
        'CadastrarAlunoToolStripMenuItem
        '
        Me.CadastrarAlunoToolStripMenuItem.Enabled = False
        Me.CadastrarAlunoToolStripMenuItem.Name = "CadastrarAlunoToolStripMenuItem"
        Me.CadastrarAlunoToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.CadastrarAlunoToolStripMenuItem.Text = "Cadastrar aluno"
        '
        'CadastrarNotaToolStripMenuItem
        '
        Me.CadastrarNotaToolStripMenuItem.Enabled = False
        Me.CadastrarNotaToolStripMenuItem.Name = "CadastrarNotaToolStripMenuItem"
        Me.CadastrarNotaToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.CadastrarNotaToolStripMenuItem.Text = "Cadastrar nota"
        '
        'AtualizarToolStripMenuItem
        '
        Me.AtualizarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AtualizarDiretorToolStripMenuItem, Me.AtualizarProfessorToolStripMenuItem, Me.AtualizarAlunoToolStripMenuItem, Me.AtualizarNotaToolStripMenuItem})
        Me.AtualizarToolStripMenuItem.Name = "AtualizarToolStripMenuItem"
        Me.AtualizarToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.AtualizarToolStripMenuItem.Text = "Alterar"
        '
        'AtualizarDiretorToolStripMenuItem
        '
        Me.AtualizarDiretorToolStripMenuItem.Enabled = False
        Me.AtualizarDiretorToolStripMenuItem.Name = "AtualizarDiretorToolStripMenuItem"
        Me.AtualizarDiretorToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.AtualizarDiretorToolStripMenuItem.Text = "Alterar diretor"
        '
        'AtualizarProfessorToolStripMenuItem
        '
        Me.AtualizarProfessorToolStripMenuItem.Enabled = False
        Me.AtualizarProfessorToolStripMenuItem.Name = "AtualizarProfessorToolStripMenuItem"
        Me.AtualizarProfessorToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.AtualizarProfessorToolStripMenuItem.Text = "Alterar professor"
        '
        'AtualizarAlunoToolStripMenuItem
        '
        Me.AtualizarAlunoToolStripMenuItem.Enabled = False
        Me.AtualizarAlunoToolStripMenuItem.Name = "AtualizarAlunoToolStripMenuItem"
        Me.AtualizarAlunoToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.AtualizarAlunoToolStripMenuItem.Text = "Alterar aluno"
        '
        'AtualizarNotaToolStripMenuItem
        '
        Me.AtualizarNotaToolStripMenuItem.Enabled = False
        Me.AtualizarNotaToolStripMenuItem.Name = "AtualizarNotaToolStripMenuItem"
        Me.AtualizarNotaToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.AtualizarNotaToolStripMenuItem.Text = "Alterar nota"
        '
        'BuscarToolStripMenuItem
        '
        Me.BuscarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BuscarDiretorToolStripMenuItem, Me.BuscarProfessorToolStripMenuItem, Me.BuscarAlunoToolStripMenuItem})
        Me.BuscarToolStripMenuItem.Name = "BuscarToolStripMenuItem"
        Me.BuscarToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.BuscarToolStripMenuItem.Text = "Buscar"
        '
        'BuscarDiretorToolStripMenuItem
        '
        Me.BuscarDiretorToolStripMenuItem.Enabled = False
        Me.BuscarDiretorToolStripMenuItem.Name = "BuscarDiretorToolStripMenuItem"
        Me.BuscarDiretorToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.BuscarDiretorToolStripMenuItem.Text = "Buscar diretor"
        '
        'BuscarProfessorToolStripMenuItem
        '
        Me.BuscarProfessorToolStripMenuItem.Enabled = False
        Me.BuscarProfessorToolStripMenuItem.Name = "BuscarProfessorToolStripMenuItem"
        Me.BuscarProfessorToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.BuscarProfessorToolStripMenuItem.Text = "Buscar professor"
        '
        'BuscarAlunoToolStripMenuItem
        '
        Me.BuscarAlunoToolStripMenuItem.Enabled = False
        Me.BuscarAlunoToolStripMenuItem.Name = "BuscarAlunoToolStripMenuItem"
        Me.BuscarAlunoToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.BuscarAlunoToolStripMenuItem.Text = "Buscar aluno"
        '
        'ExcluçãoToolStripMenuItem
        '
        Me.ExcluçãoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExcluirAlunoToolStripMenuItem, Me.ExcluirProfessorToolStripMenuItem, Me.ExcluirAtividadeToolStripMenuItem})
        Me.ExcluçãoToolStripMenuItem.Name = "ExcluçãoToolStripMenuItem"
        Me.ExcluçãoToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.ExcluçãoToolStripMenuItem.Text = "Exclução"
        '
        'ExcluirAlunoToolStripMenuItem
        '
        Me.ExcluirAlunoToolStripMenuItem.Enabled = False
        Me.ExcluirAlunoToolStripMenuItem.Name = "ExcluirAlunoToolStripMenuItem"
        Me.ExcluirAlunoToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ExcluirAlunoToolStripMenuItem.Text = "Excluir aluno"
        '
        'ExcluirProfessorToolStripMenuItem
        '
        Me.ExcluirProfessorToolStripMenuItem.Enabled = False
        Me.ExcluirProfessorToolStripMenuItem.Name = "ExcluirProfessorToolStripMenuItem"
        Me.ExcluirProfessorToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ExcluirProfessorToolStripMenuItem.Text = "Excluir Professor"
        '
        'ExcluirAtividadeToolStripMenuItem
        '
        Me.ExcluirAtividadeToolStripMenuItem.Enabled = False
        Me.ExcluirAtividadeToolStripMenuItem.Name = "ExcluirAtividadeToolStripMenuItem"
        Me.ExcluirAtividadeToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ExcluirAtividadeToolStripMenuItem.Text = "Excluir Atividade"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(6, 35)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(69, 17)
        Me.RadioButton1.TabIndex = 8
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Professor"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(103, 35)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(56, 17)
        Me.RadioButton2.TabIndex = 9
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Diretor"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(320, 124)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dados"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 177)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(174, 84)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Cargo"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(83, 80)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox1.Size = New System.Drawing.Size(206, 20)
        Me.TextBox1.TabIndex = 7
        '
        'login
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(344, 273)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "login"
        Me.Text = "Acesso ao Sistema"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents CadastroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CadastrarDiretorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CadastrarProfessorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CadastrarAlunoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CadastrarNotaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents AtualizarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtualizarDiretorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtualizarProfessorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtualizarAlunoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtualizarNotaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuscarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuscarDiretorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuscarProfessorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuscarAlunoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcluçãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcluirAlunoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcluirProfessorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcluirAtividadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class telainicial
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.CadastroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastrarDiretorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastrarProfessorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastrarAlunoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtualizarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtualizarProfessorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtualizarAlunoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtualizarNotaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExcluçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExcluirAlunoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExcluirProfessorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExcluirAtividadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtividadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PublicarAtividadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtualizarAtividadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExcluirAtividadeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CadastroToolStripMenuItem, Me.AtualizarToolStripMenuItem, Me.ExcluçãoToolStripMenuItem, Me.AtividadeToolStripMenuItem, Me.SairToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(697, 24)
        Me.MenuStrip1.TabIndex = 8
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'CadastroToolStripMenuItem
        '
        Me.CadastroToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CadastrarDiretorToolStripMenuItem, Me.CadastrarProfessorToolStripMenuItem, Me.CadastrarAlunoToolStripMenuItem})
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
        Me.CadastrarProfessorToolStripMenuItem.Name = "CadastrarProfessorToolStripMenuItem"
        Me.CadastrarProfessorToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.CadastrarProfessorToolStripMenuItem.Text = "Cadastrar professor"
        '
        'CadastrarAlunoToolStripMenuItem
        '
        Me.CadastrarAlunoToolStripMenuItem.Name = "CadastrarAlunoToolStripMenuItem"
        Me.CadastrarAlunoToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.CadastrarAlunoToolStripMenuItem.Text = "Cadastrar aluno"
        '
        'AtualizarToolStripMenuItem
        '
        Me.AtualizarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AtualizarProfessorToolStripMenuItem, Me.AtualizarAlunoToolStripMenuItem, Me.AtualizarNotaToolStripMenuItem})
        Me.AtualizarToolStripMenuItem.Name = "AtualizarToolStripMenuItem"
        Me.AtualizarToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.AtualizarToolStripMenuItem.Text = "Alterar"
        '
        'AtualizarProfessorToolStripMenuItem
        '
        Me.AtualizarProfessorToolStripMenuItem.Name = "AtualizarProfessorToolStripMenuItem"
        Me.AtualizarProfessorToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.AtualizarProfessorToolStripMenuItem.Text = "Alterar professor"
        '
        'AtualizarAlunoToolStripMenuItem
        '
        Me.AtualizarAlunoToolStripMenuItem.Name = "AtualizarAlunoToolStripMenuItem"
        Me.AtualizarAlunoToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.AtualizarAlunoToolStripMenuItem.Text = "Alterar aluno"
        '
        'AtualizarNotaToolStripMenuItem
        '
        Me.AtualizarNotaToolStripMenuItem.Name = "AtualizarNotaToolStripMenuItem"
        Me.AtualizarNotaToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.AtualizarNotaToolStripMenuItem.Text = "Alterar nota"
        '
        'ExcluçãoToolStripMenuItem
        '
        Me.ExcluçãoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExcluirAlunoToolStripMenuItem, Me.ExcluirProfessorToolStripMenuItem, Me.ExcluirAtividadeToolStripMenuItem})
        Me.ExcluçãoToolStripMenuItem.Name = "ExcluçãoToolStripMenuItem"
        Me.ExcluçãoToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.ExcluçãoToolStripMenuItem.Text = "Exclusão"
        '
        'ExcluirAlunoToolStripMenuItem
        '
        Me.ExcluirAlunoToolStripMenuItem.Name = "ExcluirAlunoToolStripMenuItem"
        Me.ExcluirAlunoToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ExcluirAlunoToolStripMenuItem.Text = "Excluir aluno"
        '
        'ExcluirProfessorToolStripMenuItem
        '
        Me.ExcluirProfessorToolStripMenuItem.Name = "ExcluirProfessorToolStripMenuItem"
        Me.ExcluirProfessorToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ExcluirProfessorToolStripMenuItem.Text = "Excluir Professor"
        '
        'ExcluirAtividadeToolStripMenuItem
        '
        Me.ExcluirAtividadeToolStripMenuItem.Name = "ExcluirAtividadeToolStripMenuItem"
        Me.ExcluirAtividadeToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ExcluirAtividadeToolStripMenuItem.Text = "Excluir Atividade"
        '
        'AtividadeToolStripMenuItem
        '
        Me.AtividadeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PublicarAtividadeToolStripMenuItem, Me.AtualizarAtividadeToolStripMenuItem, Me.ExcluirAtividadeToolStripMenuItem1})
        Me.AtividadeToolStripMenuItem.Name = "AtividadeToolStripMenuItem"
        Me.AtividadeToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.AtividadeToolStripMenuItem.Text = "Atividade"
        '
        'PublicarAtividadeToolStripMenuItem
        '
        Me.PublicarAtividadeToolStripMenuItem.Name = "PublicarAtividadeToolStripMenuItem"
        Me.PublicarAtividadeToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.PublicarAtividadeToolStripMenuItem.Text = "Publicar atividade"
        '
        'AtualizarAtividadeToolStripMenuItem
        '
        Me.AtualizarAtividadeToolStripMenuItem.Name = "AtualizarAtividadeToolStripMenuItem"
        Me.AtualizarAtividadeToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.AtualizarAtividadeToolStripMenuItem.Text = "Atualizar atividade"
        '
        'ExcluirAtividadeToolStripMenuItem1
        '
        Me.ExcluirAtividadeToolStripMenuItem1.Name = "ExcluirAtividadeToolStripMenuItem1"
        Me.ExcluirAtividadeToolStripMenuItem1.Size = New System.Drawing.Size(171, 22)
        Me.ExcluirAtividadeToolStripMenuItem1.Text = "Excluir atividade"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 71)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 9
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(118, 71)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 23)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Gravar\Pesquisar classe"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(99, 37)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(52, 17)
        Me.RadioButton1.TabIndex = 12
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Aluno"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(157, 39)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(69, 17)
        Me.RadioButton2.TabIndex = 13
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Professor"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Pesquisar (RG):"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(465, 39)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(202, 23)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "Pubicar Atividade para sala"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10, Me.Column11})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 100)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(655, 150)
        Me.DataGridView1.TabIndex = 16
        '
        'Column1
        '
        Me.Column1.HeaderText = "Tipo"
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.HeaderText = "Classe/Materia"
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.HeaderText = "RG"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.HeaderText = "Nome"
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.HeaderText = "RM"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        Me.Column6.HeaderText = "Data nasc."
        Me.Column6.Name = "Column6"
        '
        'Column7
        '
        Me.Column7.HeaderText = "Sexo"
        Me.Column7.Name = "Column7"
        '
        'Column8
        '
        Me.Column8.HeaderText = "Cidade"
        Me.Column8.Name = "Column8"
        '
        'Column9
        '
        Me.Column9.HeaderText = "Estado"
        Me.Column9.Name = "Column9"
        '
        'Column10
        '
        Me.Column10.HeaderText = "Endereço"
        Me.Column10.Name = "Column10"
        '
        'Column11
        '
        Me.Column11.HeaderText = "CEP"
        Me.Column11.Name = "Column11"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(232, 37)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(56, 17)
        Me.RadioButton3.TabIndex = 17
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Classe"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(284, 71)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 18
        Me.Button3.Text = "Apagar"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(465, 68)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(202, 23)
        Me.Button4.TabIndex = 19
        Me.Button4.Text = "Adicionar notas"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'SairToolStripMenuItem
        '
        Me.SairToolStripMenuItem.Name = "SairToolStripMenuItem"
        Me.SairToolStripMenuItem.Size = New System.Drawing.Size(38, 20)
        Me.SairToolStripMenuItem.Text = "Sair"
        '
        'telainicial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(697, 259)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "telainicial"
        Me.Text = "Sistema para a DALRALIO"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents CadastroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CadastrarDiretorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CadastrarProfessorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CadastrarAlunoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtualizarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtualizarProfessorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtualizarAlunoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtualizarNotaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcluçãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcluirAlunoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcluirProfessorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcluirAtividadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AtividadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PublicarAtividadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtualizarAtividadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcluirAtividadeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents SairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Log_LogIn
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LBL_Usuario = New System.Windows.Forms.Label()
        Me.TXT_Usuario = New System.Windows.Forms.TextBox()
        Me.LBL_Senha = New System.Windows.Forms.Label()
        Me.TXT_Senha = New System.Windows.Forms.TextBox()
        Me.BTN_Entrar = New System.Windows.Forms.Button()
        Me.BTN_LogOut = New System.Windows.Forms.Button()
        Me.LBL_Logado = New System.Windows.Forms.Label()
        Me.BTN_Usuarios = New System.Windows.Forms.Button()
        Me.BTN_Nomes = New System.Windows.Forms.Button()
        Me.BTN_Sincro = New System.Windows.Forms.Button()
        Me.BTN_Teclado = New System.Windows.Forms.Button()
        Me.BTN_Sair = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LBL_Usuario
        '
        Me.LBL_Usuario.AutoSize = True
        Me.LBL_Usuario.Location = New System.Drawing.Point(12, 15)
        Me.LBL_Usuario.Name = "LBL_Usuario"
        Me.LBL_Usuario.Size = New System.Drawing.Size(50, 13)
        Me.LBL_Usuario.TabIndex = 0
        Me.LBL_Usuario.Text = "USUÁRIO"
        '
        'TXT_Usuario
        '
        Me.TXT_Usuario.Location = New System.Drawing.Point(80, 12)
        Me.TXT_Usuario.Name = "TXT_Usuario"
        Me.TXT_Usuario.Size = New System.Drawing.Size(180, 20)
        Me.TXT_Usuario.TabIndex = 1
        '
        'LBL_Senha
        '
        Me.LBL_Senha.AutoSize = True
        Me.LBL_Senha.Location = New System.Drawing.Point(12, 44)
        Me.LBL_Senha.Name = "LBL_Senha"
        Me.LBL_Senha.Size = New System.Drawing.Size(45, 13)
        Me.LBL_Senha.TabIndex = 2
        Me.LBL_Senha.Text = "SENHA"
        '
        'TXT_Senha
        '
        Me.TXT_Senha.Location = New System.Drawing.Point(80, 41)
        Me.TXT_Senha.Name = "TXT_Senha"
        Me.TXT_Senha.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TXT_Senha.Size = New System.Drawing.Size(180, 20)
        Me.TXT_Senha.TabIndex = 3
        '
        'BTN_Entrar
        '
        Me.BTN_Entrar.Location = New System.Drawing.Point(12, 72)
        Me.BTN_Entrar.Name = "BTN_Entrar"
        Me.BTN_Entrar.Size = New System.Drawing.Size(120, 40)
        Me.BTN_Entrar.TabIndex = 4
        Me.BTN_Entrar.Text = "LogIn"
        Me.BTN_Entrar.UseVisualStyleBackColor = True
        '
        'BTN_LogOut
        '
        Me.BTN_LogOut.Location = New System.Drawing.Point(140, 72)
        Me.BTN_LogOut.Name = "BTN_LogOut"
        Me.BTN_LogOut.Size = New System.Drawing.Size(120, 40)
        Me.BTN_LogOut.TabIndex = 5
        Me.BTN_LogOut.Text = "LogOut"
        Me.BTN_LogOut.UseVisualStyleBackColor = True
        '
        'LBL_Logado
        '
        Me.LBL_Logado.Location = New System.Drawing.Point(12, 120)
        Me.LBL_Logado.Name = "LBL_Logado"
        Me.LBL_Logado.Size = New System.Drawing.Size(248, 16)
        Me.LBL_Logado.TabIndex = 6
        Me.LBL_Logado.Text = "Nenhum Usuário Logado"
        Me.LBL_Logado.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_Usuarios
        '
        Me.BTN_Usuarios.Location = New System.Drawing.Point(12, 144)
        Me.BTN_Usuarios.Name = "BTN_Usuarios"
        Me.BTN_Usuarios.Size = New System.Drawing.Size(80, 40)
        Me.BTN_Usuarios.TabIndex = 7
        Me.BTN_Usuarios.Text = "Usuários"
        Me.BTN_Usuarios.UseVisualStyleBackColor = True
        '
        'BTN_Nomes
        '
        Me.BTN_Nomes.Location = New System.Drawing.Point(96, 144)
        Me.BTN_Nomes.Name = "BTN_Nomes"
        Me.BTN_Nomes.Size = New System.Drawing.Size(80, 40)
        Me.BTN_Nomes.TabIndex = 8
        Me.BTN_Nomes.Text = "Acessos"
        Me.BTN_Nomes.UseVisualStyleBackColor = True
        '
        'BTN_Sincro
        '
        Me.BTN_Sincro.Location = New System.Drawing.Point(180, 144)
        Me.BTN_Sincro.Name = "BTN_Sincro"
        Me.BTN_Sincro.Size = New System.Drawing.Size(80, 40)
        Me.BTN_Sincro.TabIndex = 9
        Me.BTN_Sincro.Text = "Sincronismo"
        Me.BTN_Sincro.UseVisualStyleBackColor = True
        '
        'BTN_Teclado
        '
        Me.BTN_Teclado.Location = New System.Drawing.Point(12, 190)
        Me.BTN_Teclado.Name = "BTN_Teclado"
        Me.BTN_Teclado.Size = New System.Drawing.Size(120, 32)
        Me.BTN_Teclado.TabIndex = 10
        Me.BTN_Teclado.Text = "Teclado"
        Me.BTN_Teclado.UseVisualStyleBackColor = True
        '
        'BTN_Sair
        '
        Me.BTN_Sair.Location = New System.Drawing.Point(140, 190)
        Me.BTN_Sair.Name = "BTN_Sair"
        Me.BTN_Sair.Size = New System.Drawing.Size(120, 32)
        Me.BTN_Sair.TabIndex = 11
        Me.BTN_Sair.Text = "Sair"
        Me.BTN_Sair.UseVisualStyleBackColor = True
        '
        'FRM_Log_LogIn
        '
        Me.AcceptButton = Me.BTN_Entrar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(272, 234)
        Me.Controls.Add(Me.BTN_Sair)
        Me.Controls.Add(Me.BTN_Teclado)
        Me.Controls.Add(Me.BTN_Sincro)
        Me.Controls.Add(Me.BTN_Nomes)
        Me.Controls.Add(Me.BTN_Usuarios)
        Me.Controls.Add(Me.LBL_Logado)
        Me.Controls.Add(Me.BTN_LogOut)
        Me.Controls.Add(Me.BTN_Entrar)
        Me.Controls.Add(Me.TXT_Senha)
        Me.Controls.Add(Me.LBL_Senha)
        Me.Controls.Add(Me.TXT_Usuario)
        Me.Controls.Add(Me.LBL_Usuario)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_Log_LogIn"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LogIn"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LBL_Usuario As Label
    Friend WithEvents TXT_Usuario As TextBox
    Friend WithEvents LBL_Senha As Label
    Friend WithEvents TXT_Senha As TextBox
    Friend WithEvents BTN_Entrar As Button
    Friend WithEvents BTN_LogOut As Button
    Friend WithEvents LBL_Logado As Label
    Friend WithEvents BTN_Usuarios As Button
    Friend WithEvents BTN_Nomes As Button
    Friend WithEvents BTN_Sincro As Button
    Friend WithEvents BTN_Teclado As Button
    Friend WithEvents BTN_Sair As Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Log_Usuarios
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
        Me.LST_Usuarios = New System.Windows.Forms.ListBox()
        Me.LBL_Usuario = New System.Windows.Forms.Label()
        Me.TXT_Usuario = New System.Windows.Forms.TextBox()
        Me.LBL_Tipo = New System.Windows.Forms.Label()
        Me.TXT_Tipo = New System.Windows.Forms.TextBox()
        Me.LBL_Senha = New System.Windows.Forms.Label()
        Me.TXT_Senha = New System.Windows.Forms.TextBox()
        Me.LBL_LogOut = New System.Windows.Forms.Label()
        Me.TXT_LogOut = New System.Windows.Forms.TextBox()
        Me.CLB_Acessos = New System.Windows.Forms.CheckedListBox()
        Me.BTN_Novo = New System.Windows.Forms.Button()
        Me.BTN_Salva = New System.Windows.Forms.Button()
        Me.BTN_Exclui = New System.Windows.Forms.Button()
        Me.BTN_Teclado = New System.Windows.Forms.Button()
        Me.BTN_Sair = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LST_Usuarios
        '
        Me.LST_Usuarios.FormattingEnabled = True
        Me.LST_Usuarios.Location = New System.Drawing.Point(12, 12)
        Me.LST_Usuarios.Name = "LST_Usuarios"
        Me.LST_Usuarios.Size = New System.Drawing.Size(160, 368)
        Me.LST_Usuarios.TabIndex = 0
        '
        'LBL_Usuario
        '
        Me.LBL_Usuario.AutoSize = True
        Me.LBL_Usuario.Location = New System.Drawing.Point(184, 15)
        Me.LBL_Usuario.Name = "LBL_Usuario"
        Me.LBL_Usuario.Size = New System.Drawing.Size(50, 13)
        Me.LBL_Usuario.TabIndex = 1
        Me.LBL_Usuario.Text = "USUÁRIO"
        '
        'TXT_Usuario
        '
        Me.TXT_Usuario.Location = New System.Drawing.Point(264, 12)
        Me.TXT_Usuario.Name = "TXT_Usuario"
        Me.TXT_Usuario.Size = New System.Drawing.Size(160, 20)
        Me.TXT_Usuario.TabIndex = 2
        '
        'LBL_Tipo
        '
        Me.LBL_Tipo.AutoSize = True
        Me.LBL_Tipo.Location = New System.Drawing.Point(184, 41)
        Me.LBL_Tipo.Name = "LBL_Tipo"
        Me.LBL_Tipo.Size = New System.Drawing.Size(31, 13)
        Me.LBL_Tipo.TabIndex = 3
        Me.LBL_Tipo.Text = "TIPO"
        '
        'TXT_Tipo
        '
        Me.TXT_Tipo.Location = New System.Drawing.Point(264, 38)
        Me.TXT_Tipo.Name = "TXT_Tipo"
        Me.TXT_Tipo.Size = New System.Drawing.Size(160, 20)
        Me.TXT_Tipo.TabIndex = 4
        '
        'LBL_Senha
        '
        Me.LBL_Senha.AutoSize = True
        Me.LBL_Senha.Location = New System.Drawing.Point(184, 67)
        Me.LBL_Senha.Name = "LBL_Senha"
        Me.LBL_Senha.Size = New System.Drawing.Size(45, 13)
        Me.LBL_Senha.TabIndex = 5
        Me.LBL_Senha.Text = "SENHA"
        '
        'TXT_Senha
        '
        Me.TXT_Senha.Location = New System.Drawing.Point(264, 64)
        Me.TXT_Senha.Name = "TXT_Senha"
        Me.TXT_Senha.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TXT_Senha.Size = New System.Drawing.Size(160, 20)
        Me.TXT_Senha.TabIndex = 6
        '
        'LBL_LogOut
        '
        Me.LBL_LogOut.AutoSize = True
        Me.LBL_LogOut.Location = New System.Drawing.Point(184, 93)
        Me.LBL_LogOut.Name = "LBL_LogOut"
        Me.LBL_LogOut.Size = New System.Drawing.Size(74, 13)
        Me.LBL_LogOut.TabIndex = 7
        Me.LBL_LogOut.Text = "LOGOUT (min)"
        '
        'TXT_LogOut
        '
        Me.TXT_LogOut.Location = New System.Drawing.Point(264, 90)
        Me.TXT_LogOut.Name = "TXT_LogOut"
        Me.TXT_LogOut.Size = New System.Drawing.Size(60, 20)
        Me.TXT_LogOut.TabIndex = 8
        '
        'CLB_Acessos
        '
        Me.CLB_Acessos.CheckOnClick = True
        Me.CLB_Acessos.FormattingEnabled = True
        Me.CLB_Acessos.Location = New System.Drawing.Point(184, 118)
        Me.CLB_Acessos.Name = "CLB_Acessos"
        Me.CLB_Acessos.Size = New System.Drawing.Size(240, 262)
        Me.CLB_Acessos.TabIndex = 9
        '
        'BTN_Novo
        '
        Me.BTN_Novo.Location = New System.Drawing.Point(12, 390)
        Me.BTN_Novo.Name = "BTN_Novo"
        Me.BTN_Novo.Size = New System.Drawing.Size(76, 36)
        Me.BTN_Novo.TabIndex = 10
        Me.BTN_Novo.Text = "Novo"
        Me.BTN_Novo.UseVisualStyleBackColor = True
        '
        'BTN_Salva
        '
        Me.BTN_Salva.Location = New System.Drawing.Point(96, 390)
        Me.BTN_Salva.Name = "BTN_Salva"
        Me.BTN_Salva.Size = New System.Drawing.Size(76, 36)
        Me.BTN_Salva.TabIndex = 11
        Me.BTN_Salva.Text = "Salva"
        Me.BTN_Salva.UseVisualStyleBackColor = True
        '
        'BTN_Exclui
        '
        Me.BTN_Exclui.Location = New System.Drawing.Point(180, 390)
        Me.BTN_Exclui.Name = "BTN_Exclui"
        Me.BTN_Exclui.Size = New System.Drawing.Size(76, 36)
        Me.BTN_Exclui.TabIndex = 12
        Me.BTN_Exclui.Text = "Exclui"
        Me.BTN_Exclui.UseVisualStyleBackColor = True
        '
        'BTN_Teclado
        '
        Me.BTN_Teclado.Location = New System.Drawing.Point(264, 390)
        Me.BTN_Teclado.Name = "BTN_Teclado"
        Me.BTN_Teclado.Size = New System.Drawing.Size(76, 36)
        Me.BTN_Teclado.TabIndex = 13
        Me.BTN_Teclado.Text = "Teclado"
        Me.BTN_Teclado.UseVisualStyleBackColor = True
        '
        'BTN_Sair
        '
        Me.BTN_Sair.Location = New System.Drawing.Point(348, 390)
        Me.BTN_Sair.Name = "BTN_Sair"
        Me.BTN_Sair.Size = New System.Drawing.Size(76, 36)
        Me.BTN_Sair.TabIndex = 14
        Me.BTN_Sair.Text = "Sair"
        Me.BTN_Sair.UseVisualStyleBackColor = True
        '
        'FRM_Log_Usuarios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(436, 438)
        Me.Controls.Add(Me.BTN_Sair)
        Me.Controls.Add(Me.BTN_Teclado)
        Me.Controls.Add(Me.BTN_Exclui)
        Me.Controls.Add(Me.BTN_Salva)
        Me.Controls.Add(Me.BTN_Novo)
        Me.Controls.Add(Me.CLB_Acessos)
        Me.Controls.Add(Me.TXT_LogOut)
        Me.Controls.Add(Me.LBL_LogOut)
        Me.Controls.Add(Me.TXT_Senha)
        Me.Controls.Add(Me.LBL_Senha)
        Me.Controls.Add(Me.TXT_Tipo)
        Me.Controls.Add(Me.LBL_Tipo)
        Me.Controls.Add(Me.TXT_Usuario)
        Me.Controls.Add(Me.LBL_Usuario)
        Me.Controls.Add(Me.LST_Usuarios)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_Log_Usuarios"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Usuários"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LST_Usuarios As ListBox
    Friend WithEvents LBL_Usuario As Label
    Friend WithEvents TXT_Usuario As TextBox
    Friend WithEvents LBL_Tipo As Label
    Friend WithEvents TXT_Tipo As TextBox
    Friend WithEvents LBL_Senha As Label
    Friend WithEvents TXT_Senha As TextBox
    Friend WithEvents LBL_LogOut As Label
    Friend WithEvents TXT_LogOut As TextBox
    Friend WithEvents CLB_Acessos As CheckedListBox
    Friend WithEvents BTN_Novo As Button
    Friend WithEvents BTN_Salva As Button
    Friend WithEvents BTN_Exclui As Button
    Friend WithEvents BTN_Teclado As Button
    Friend WithEvents BTN_Sair As Button
End Class

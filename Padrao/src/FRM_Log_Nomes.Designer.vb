<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Log_Nomes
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
        Me.DTGVW_Acessos = New System.Windows.Forms.DataGridView()
        Me.COL_Acesso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COL_Nome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COL_Funcao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COL_Nome_Funcao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BTN_Salva = New System.Windows.Forms.Button()
        Me.BTN_Teclado = New System.Windows.Forms.Button()
        Me.BTN_Sair = New System.Windows.Forms.Button()
        CType(Me.DTGVW_Acessos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DTGVW_Acessos
        '
        Me.DTGVW_Acessos.AllowUserToAddRows = False
        Me.DTGVW_Acessos.AllowUserToDeleteRows = False
        Me.DTGVW_Acessos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DTGVW_Acessos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.COL_Acesso, Me.COL_Nome, Me.COL_Funcao, Me.COL_Nome_Funcao})
        Me.DTGVW_Acessos.Location = New System.Drawing.Point(12, 12)
        Me.DTGVW_Acessos.Name = "DTGVW_Acessos"
        Me.DTGVW_Acessos.RowHeadersVisible = False
        Me.DTGVW_Acessos.Size = New System.Drawing.Size(520, 400)
        Me.DTGVW_Acessos.TabIndex = 0
        '
        'COL_Acesso
        '
        Me.COL_Acesso.HeaderText = "ACESSO"
        Me.COL_Acesso.Name = "COL_Acesso"
        Me.COL_Acesso.ReadOnly = True
        Me.COL_Acesso.Width = 60
        '
        'COL_Nome
        '
        Me.COL_Nome.HeaderText = "NOME"
        Me.COL_Nome.Name = "COL_Nome"
        Me.COL_Nome.Width = 200
        '
        'COL_Funcao
        '
        Me.COL_Funcao.HeaderText = "FUNÇÃO Nº"
        Me.COL_Funcao.Name = "COL_Funcao"
        Me.COL_Funcao.Width = 70
        '
        'COL_Nome_Funcao
        '
        Me.COL_Nome_Funcao.HeaderText = "FUNÇÃO DO PROGRAMA"
        Me.COL_Nome_Funcao.Name = "COL_Nome_Funcao"
        Me.COL_Nome_Funcao.ReadOnly = True
        Me.COL_Nome_Funcao.Width = 167
        '
        'BTN_Salva
        '
        Me.BTN_Salva.Location = New System.Drawing.Point(12, 420)
        Me.BTN_Salva.Name = "BTN_Salva"
        Me.BTN_Salva.Size = New System.Drawing.Size(120, 36)
        Me.BTN_Salva.TabIndex = 1
        Me.BTN_Salva.Text = "Salva"
        Me.BTN_Salva.UseVisualStyleBackColor = True
        '
        'BTN_Teclado
        '
        Me.BTN_Teclado.Location = New System.Drawing.Point(212, 420)
        Me.BTN_Teclado.Name = "BTN_Teclado"
        Me.BTN_Teclado.Size = New System.Drawing.Size(120, 36)
        Me.BTN_Teclado.TabIndex = 2
        Me.BTN_Teclado.Text = "Teclado"
        Me.BTN_Teclado.UseVisualStyleBackColor = True
        '
        'BTN_Sair
        '
        Me.BTN_Sair.Location = New System.Drawing.Point(412, 420)
        Me.BTN_Sair.Name = "BTN_Sair"
        Me.BTN_Sair.Size = New System.Drawing.Size(120, 36)
        Me.BTN_Sair.TabIndex = 3
        Me.BTN_Sair.Text = "Sair"
        Me.BTN_Sair.UseVisualStyleBackColor = True
        '
        'FRM_Log_Nomes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(544, 468)
        Me.Controls.Add(Me.BTN_Sair)
        Me.Controls.Add(Me.BTN_Teclado)
        Me.Controls.Add(Me.BTN_Salva)
        Me.Controls.Add(Me.DTGVW_Acessos)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_Log_Nomes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nomes dos Acessos"
        CType(Me.DTGVW_Acessos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DTGVW_Acessos As DataGridView
    Friend WithEvents COL_Acesso As DataGridViewTextBoxColumn
    Friend WithEvents COL_Nome As DataGridViewTextBoxColumn
    Friend WithEvents COL_Funcao As DataGridViewTextBoxColumn
    Friend WithEvents COL_Nome_Funcao As DataGridViewTextBoxColumn
    Friend WithEvents BTN_Salva As Button
    Friend WithEvents BTN_Teclado As Button
    Friend WithEvents BTN_Sair As Button
End Class

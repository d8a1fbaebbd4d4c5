<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Config_Operacoes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Config_Operacoes))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TOOL_SAIR = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_Salva = New System.Windows.Forms.ToolStripMenuItem()
        Me.LBL_Salvando = New System.Windows.Forms.Label()
        Me.GRBOX_Operacoes_Dosador1 = New System.Windows.Forms.GroupBox()
        Me.Chbox_Injecao_Dosador1 = New System.Windows.Forms.CheckBox()
        Me.Chbox_Dosagem_Dosador1 = New System.Windows.Forms.CheckBox()
        Me.Chbox_Retorno_Dosador1 = New System.Windows.Forms.CheckBox()
        Me.Chbox_Agua_Fria_Dosador1 = New System.Windows.Forms.CheckBox()
        Me.Chbox_Recirculo_Dosador1 = New System.Windows.Forms.CheckBox()
        Me.GRBOX_Operacoes_Dosador2 = New System.Windows.Forms.GroupBox()
        Me.Chbox_Injecao_Dosador2 = New System.Windows.Forms.CheckBox()
        Me.Chbox_Dosagem_Dosador2 = New System.Windows.Forms.CheckBox()
        Me.Chbox_Retorno_Dosador2 = New System.Windows.Forms.CheckBox()
        Me.Chbox_Agua_Fria_Dosador2 = New System.Windows.Forms.CheckBox()
        Me.Chbox_Recirculo_Dosador2 = New System.Windows.Forms.CheckBox()
        Me.GRBOX_Operacoes_Temperatura = New System.Windows.Forms.GroupBox()
        Me.Chbox_Patamar = New System.Windows.Forms.CheckBox()
        Me.Chbox_Gradiente = New System.Windows.Forms.CheckBox()
        Me.Chbox_GPT_Aquece = New System.Windows.Forms.CheckBox()
        Me.Chbox_Resfria_Direto = New System.Windows.Forms.CheckBox()
        Me.Chbox_GPT_Resfria = New System.Windows.Forms.CheckBox()
        Me.Chbox_Aquece_Direto = New System.Windows.Forms.CheckBox()
        Me.GRBOX_Operacoes_Tq_Aux = New System.Windows.Forms.GroupBox()
        Me.Chbox_Transf_Dosadores_P_Maquina = New System.Windows.Forms.CheckBox()
        Me.Chbox_Prepara_Tq_Auxiliar = New System.Windows.Forms.CheckBox()
        Me.Chbox_Aquece_Tq_Auxiliar = New System.Windows.Forms.CheckBox()
        Me.Chbox_Tq_Auxil_P_Maquina = New System.Windows.Forms.CheckBox()
        Me.GRBOX_Operacoes_Maquina = New System.Windows.Forms.GroupBox()
        Me.Chbox_Fecha_Respiro = New System.Windows.Forms.CheckBox()
        Me.Chbox_Abre_Respiro = New System.Windows.Forms.CheckBox()
        Me.Chbox_Carrega_Partida = New System.Windows.Forms.CheckBox()
        Me.Chbox_Limpeza_Teto = New System.Windows.Forms.CheckBox()
        Me.Chbox_Lava_Cont_Tempo = New System.Windows.Forms.CheckBox()
        Me.Chbox_Lava_Cont_Volume = New System.Windows.Forms.CheckBox()
        Me.Chbox_Vel_Molinelos = New System.Windows.Forms.CheckBox()
        Me.Chbox_Extracao = New System.Windows.Forms.CheckBox()
        Me.Chbox_Busca_Costura = New System.Windows.Forms.CheckBox()
        Me.Chbox_Enche_Maquina = New System.Windows.Forms.CheckBox()
        Me.Chbox_Descarga_Maquina = New System.Windows.Forms.CheckBox()
        Me.Chbox_Vel_Bomba = New System.Windows.Forms.CheckBox()
        Me.Chbox_VAI_PARA_PASSO = New System.Windows.Forms.CheckBox()
        Me.Chbox_DF_FD = New System.Windows.Forms.CheckBox()
        Me.MenuStrip1.SuspendLayout()
        Me.GRBOX_Operacoes_Dosador1.SuspendLayout()
        Me.GRBOX_Operacoes_Dosador2.SuspendLayout()
        Me.GRBOX_Operacoes_Temperatura.SuspendLayout()
        Me.GRBOX_Operacoes_Tq_Aux.SuspendLayout()
        Me.GRBOX_Operacoes_Maquina.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Silver
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TOOL_SAIR, Me.TOOL_Salva})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1025, 24)
        Me.MenuStrip1.TabIndex = 1925
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TOOL_SAIR
        '
        Me.TOOL_SAIR.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TOOL_SAIR.Name = "TOOL_SAIR"
        Me.TOOL_SAIR.Size = New System.Drawing.Size(38, 20)
        Me.TOOL_SAIR.Text = "Sair"
        '
        'TOOL_Salva
        '
        Me.TOOL_Salva.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TOOL_Salva.Name = "TOOL_Salva"
        Me.TOOL_Salva.Size = New System.Drawing.Size(46, 20)
        Me.TOOL_Salva.Text = "Salva"
        '
        'LBL_Salvando
        '
        Me.LBL_Salvando.AutoSize = True
        Me.LBL_Salvando.BackColor = System.Drawing.Color.Yellow
        Me.LBL_Salvando.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Salvando.ForeColor = System.Drawing.Color.Black
        Me.LBL_Salvando.Location = New System.Drawing.Point(43, 40)
        Me.LBL_Salvando.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBL_Salvando.Name = "LBL_Salvando"
        Me.LBL_Salvando.Size = New System.Drawing.Size(78, 16)
        Me.LBL_Salvando.TabIndex = 1926
        Me.LBL_Salvando.Text = "SALVANDO"
        Me.LBL_Salvando.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GRBOX_Operacoes_Dosador1
        '
        Me.GRBOX_Operacoes_Dosador1.BackColor = System.Drawing.Color.Silver
        Me.GRBOX_Operacoes_Dosador1.Controls.Add(Me.Chbox_Injecao_Dosador1)
        Me.GRBOX_Operacoes_Dosador1.Controls.Add(Me.Chbox_Dosagem_Dosador1)
        Me.GRBOX_Operacoes_Dosador1.Controls.Add(Me.Chbox_Retorno_Dosador1)
        Me.GRBOX_Operacoes_Dosador1.Controls.Add(Me.Chbox_Agua_Fria_Dosador1)
        Me.GRBOX_Operacoes_Dosador1.Controls.Add(Me.Chbox_Recirculo_Dosador1)
        Me.GRBOX_Operacoes_Dosador1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GRBOX_Operacoes_Dosador1.ForeColor = System.Drawing.Color.Black
        Me.GRBOX_Operacoes_Dosador1.Location = New System.Drawing.Point(605, 123)
        Me.GRBOX_Operacoes_Dosador1.Name = "GRBOX_Operacoes_Dosador1"
        Me.GRBOX_Operacoes_Dosador1.Size = New System.Drawing.Size(196, 155)
        Me.GRBOX_Operacoes_Dosador1.TabIndex = 1931
        Me.GRBOX_Operacoes_Dosador1.TabStop = False
        Me.GRBOX_Operacoes_Dosador1.Text = "DOSADOR 1"
        '
        'Chbox_Injecao_Dosador1
        '
        Me.Chbox_Injecao_Dosador1.AutoSize = True
        Me.Chbox_Injecao_Dosador1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Injecao_Dosador1.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Injecao_Dosador1.Location = New System.Drawing.Point(6, 21)
        Me.Chbox_Injecao_Dosador1.Name = "Chbox_Injecao_Dosador1"
        Me.Chbox_Injecao_Dosador1.Size = New System.Drawing.Size(133, 18)
        Me.Chbox_Injecao_Dosador1.TabIndex = 10
        Me.Chbox_Injecao_Dosador1.Text = "INJEÇÃO DOSADOR 1"
        Me.Chbox_Injecao_Dosador1.UseVisualStyleBackColor = True
        '
        'Chbox_Dosagem_Dosador1
        '
        Me.Chbox_Dosagem_Dosador1.AutoSize = True
        Me.Chbox_Dosagem_Dosador1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Dosagem_Dosador1.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Dosagem_Dosador1.Location = New System.Drawing.Point(6, 48)
        Me.Chbox_Dosagem_Dosador1.Name = "Chbox_Dosagem_Dosador1"
        Me.Chbox_Dosagem_Dosador1.Size = New System.Drawing.Size(142, 18)
        Me.Chbox_Dosagem_Dosador1.TabIndex = 9
        Me.Chbox_Dosagem_Dosador1.Text = "DOSAGEM DOSADOR 1"
        Me.Chbox_Dosagem_Dosador1.UseVisualStyleBackColor = True
        '
        'Chbox_Retorno_Dosador1
        '
        Me.Chbox_Retorno_Dosador1.AutoSize = True
        Me.Chbox_Retorno_Dosador1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Retorno_Dosador1.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Retorno_Dosador1.Location = New System.Drawing.Point(6, 75)
        Me.Chbox_Retorno_Dosador1.Name = "Chbox_Retorno_Dosador1"
        Me.Chbox_Retorno_Dosador1.Size = New System.Drawing.Size(175, 18)
        Me.Chbox_Retorno_Dosador1.TabIndex = 8
        Me.Chbox_Retorno_Dosador1.Text = "ENCHE DOSADOR 1 RETORNO"
        Me.Chbox_Retorno_Dosador1.UseVisualStyleBackColor = True
        '
        'Chbox_Agua_Fria_Dosador1
        '
        Me.Chbox_Agua_Fria_Dosador1.AutoSize = True
        Me.Chbox_Agua_Fria_Dosador1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Agua_Fria_Dosador1.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Agua_Fria_Dosador1.Location = New System.Drawing.Point(6, 102)
        Me.Chbox_Agua_Fria_Dosador1.Name = "Chbox_Agua_Fria_Dosador1"
        Me.Chbox_Agua_Fria_Dosador1.Size = New System.Drawing.Size(181, 18)
        Me.Chbox_Agua_Fria_Dosador1.TabIndex = 7
        Me.Chbox_Agua_Fria_Dosador1.Text = "ENCHE DOSADOR 1 AGUA FRIA"
        Me.Chbox_Agua_Fria_Dosador1.UseVisualStyleBackColor = True
        '
        'Chbox_Recirculo_Dosador1
        '
        Me.Chbox_Recirculo_Dosador1.AutoSize = True
        Me.Chbox_Recirculo_Dosador1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Recirculo_Dosador1.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Recirculo_Dosador1.Location = New System.Drawing.Point(6, 129)
        Me.Chbox_Recirculo_Dosador1.Name = "Chbox_Recirculo_Dosador1"
        Me.Chbox_Recirculo_Dosador1.Size = New System.Drawing.Size(147, 18)
        Me.Chbox_Recirculo_Dosador1.TabIndex = 6
        Me.Chbox_Recirculo_Dosador1.Text = "RECIRCULO DOSADOR 1"
        Me.Chbox_Recirculo_Dosador1.UseVisualStyleBackColor = True
        '
        'GRBOX_Operacoes_Dosador2
        '
        Me.GRBOX_Operacoes_Dosador2.BackColor = System.Drawing.Color.Silver
        Me.GRBOX_Operacoes_Dosador2.Controls.Add(Me.Chbox_Injecao_Dosador2)
        Me.GRBOX_Operacoes_Dosador2.Controls.Add(Me.Chbox_Dosagem_Dosador2)
        Me.GRBOX_Operacoes_Dosador2.Controls.Add(Me.Chbox_Retorno_Dosador2)
        Me.GRBOX_Operacoes_Dosador2.Controls.Add(Me.Chbox_Agua_Fria_Dosador2)
        Me.GRBOX_Operacoes_Dosador2.Controls.Add(Me.Chbox_Recirculo_Dosador2)
        Me.GRBOX_Operacoes_Dosador2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GRBOX_Operacoes_Dosador2.ForeColor = System.Drawing.Color.Black
        Me.GRBOX_Operacoes_Dosador2.Location = New System.Drawing.Point(812, 123)
        Me.GRBOX_Operacoes_Dosador2.Name = "GRBOX_Operacoes_Dosador2"
        Me.GRBOX_Operacoes_Dosador2.Size = New System.Drawing.Size(196, 155)
        Me.GRBOX_Operacoes_Dosador2.TabIndex = 1930
        Me.GRBOX_Operacoes_Dosador2.TabStop = False
        Me.GRBOX_Operacoes_Dosador2.Text = "DOSADOR 2"
        '
        'Chbox_Injecao_Dosador2
        '
        Me.Chbox_Injecao_Dosador2.AutoSize = True
        Me.Chbox_Injecao_Dosador2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Injecao_Dosador2.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Injecao_Dosador2.Location = New System.Drawing.Point(6, 21)
        Me.Chbox_Injecao_Dosador2.Name = "Chbox_Injecao_Dosador2"
        Me.Chbox_Injecao_Dosador2.Size = New System.Drawing.Size(133, 18)
        Me.Chbox_Injecao_Dosador2.TabIndex = 10
        Me.Chbox_Injecao_Dosador2.Text = "INJEÇÃO DOSADOR 2"
        Me.Chbox_Injecao_Dosador2.UseVisualStyleBackColor = True
        '
        'Chbox_Dosagem_Dosador2
        '
        Me.Chbox_Dosagem_Dosador2.AutoSize = True
        Me.Chbox_Dosagem_Dosador2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Dosagem_Dosador2.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Dosagem_Dosador2.Location = New System.Drawing.Point(6, 48)
        Me.Chbox_Dosagem_Dosador2.Name = "Chbox_Dosagem_Dosador2"
        Me.Chbox_Dosagem_Dosador2.Size = New System.Drawing.Size(142, 18)
        Me.Chbox_Dosagem_Dosador2.TabIndex = 9
        Me.Chbox_Dosagem_Dosador2.Text = "DOSAGEM DOSADOR 2"
        Me.Chbox_Dosagem_Dosador2.UseVisualStyleBackColor = True
        '
        'Chbox_Retorno_Dosador2
        '
        Me.Chbox_Retorno_Dosador2.AutoSize = True
        Me.Chbox_Retorno_Dosador2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Retorno_Dosador2.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Retorno_Dosador2.Location = New System.Drawing.Point(6, 75)
        Me.Chbox_Retorno_Dosador2.Name = "Chbox_Retorno_Dosador2"
        Me.Chbox_Retorno_Dosador2.Size = New System.Drawing.Size(175, 18)
        Me.Chbox_Retorno_Dosador2.TabIndex = 8
        Me.Chbox_Retorno_Dosador2.Text = "ENCHE DOSADOR 2 RETORNO"
        Me.Chbox_Retorno_Dosador2.UseVisualStyleBackColor = True
        '
        'Chbox_Agua_Fria_Dosador2
        '
        Me.Chbox_Agua_Fria_Dosador2.AutoSize = True
        Me.Chbox_Agua_Fria_Dosador2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Agua_Fria_Dosador2.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Agua_Fria_Dosador2.Location = New System.Drawing.Point(6, 102)
        Me.Chbox_Agua_Fria_Dosador2.Name = "Chbox_Agua_Fria_Dosador2"
        Me.Chbox_Agua_Fria_Dosador2.Size = New System.Drawing.Size(181, 18)
        Me.Chbox_Agua_Fria_Dosador2.TabIndex = 7
        Me.Chbox_Agua_Fria_Dosador2.Text = "ENCHE DOSADOR 2 AGUA FRIA"
        Me.Chbox_Agua_Fria_Dosador2.UseVisualStyleBackColor = True
        '
        'Chbox_Recirculo_Dosador2
        '
        Me.Chbox_Recirculo_Dosador2.AutoSize = True
        Me.Chbox_Recirculo_Dosador2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Recirculo_Dosador2.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Recirculo_Dosador2.Location = New System.Drawing.Point(6, 129)
        Me.Chbox_Recirculo_Dosador2.Name = "Chbox_Recirculo_Dosador2"
        Me.Chbox_Recirculo_Dosador2.Size = New System.Drawing.Size(147, 18)
        Me.Chbox_Recirculo_Dosador2.TabIndex = 6
        Me.Chbox_Recirculo_Dosador2.Text = "RECIRCULO DOSADOR 2"
        Me.Chbox_Recirculo_Dosador2.UseVisualStyleBackColor = True
        '
        'GRBOX_Operacoes_Temperatura
        '
        Me.GRBOX_Operacoes_Temperatura.BackColor = System.Drawing.Color.Silver
        Me.GRBOX_Operacoes_Temperatura.Controls.Add(Me.Chbox_Patamar)
        Me.GRBOX_Operacoes_Temperatura.Controls.Add(Me.Chbox_Gradiente)
        Me.GRBOX_Operacoes_Temperatura.Controls.Add(Me.Chbox_GPT_Aquece)
        Me.GRBOX_Operacoes_Temperatura.Controls.Add(Me.Chbox_Resfria_Direto)
        Me.GRBOX_Operacoes_Temperatura.Controls.Add(Me.Chbox_GPT_Resfria)
        Me.GRBOX_Operacoes_Temperatura.Controls.Add(Me.Chbox_Aquece_Direto)
        Me.GRBOX_Operacoes_Temperatura.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GRBOX_Operacoes_Temperatura.ForeColor = System.Drawing.Color.Black
        Me.GRBOX_Operacoes_Temperatura.Location = New System.Drawing.Point(293, 123)
        Me.GRBOX_Operacoes_Temperatura.Name = "GRBOX_Operacoes_Temperatura"
        Me.GRBOX_Operacoes_Temperatura.Size = New System.Drawing.Size(196, 189)
        Me.GRBOX_Operacoes_Temperatura.TabIndex = 1929
        Me.GRBOX_Operacoes_Temperatura.TabStop = False
        Me.GRBOX_Operacoes_Temperatura.Text = "TEMPERATURA"
        '
        'Chbox_Patamar
        '
        Me.Chbox_Patamar.AutoSize = True
        Me.Chbox_Patamar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Patamar.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Patamar.Location = New System.Drawing.Point(6, 52)
        Me.Chbox_Patamar.Name = "Chbox_Patamar"
        Me.Chbox_Patamar.Size = New System.Drawing.Size(74, 18)
        Me.Chbox_Patamar.TabIndex = 10
        Me.Chbox_Patamar.Text = "PATAMAR"
        Me.Chbox_Patamar.UseVisualStyleBackColor = True
        '
        'Chbox_Gradiente
        '
        Me.Chbox_Gradiente.AutoSize = True
        Me.Chbox_Gradiente.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Gradiente.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Gradiente.Location = New System.Drawing.Point(6, 79)
        Me.Chbox_Gradiente.Name = "Chbox_Gradiente"
        Me.Chbox_Gradiente.Size = New System.Drawing.Size(83, 18)
        Me.Chbox_Gradiente.TabIndex = 9
        Me.Chbox_Gradiente.Text = "GRADIENTE"
        Me.Chbox_Gradiente.UseVisualStyleBackColor = True
        '
        'Chbox_GPT_Aquece
        '
        Me.Chbox_GPT_Aquece.AutoSize = True
        Me.Chbox_GPT_Aquece.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_GPT_Aquece.ForeColor = System.Drawing.Color.Black
        Me.Chbox_GPT_Aquece.Location = New System.Drawing.Point(6, 106)
        Me.Chbox_GPT_Aquece.Name = "Chbox_GPT_Aquece"
        Me.Chbox_GPT_Aquece.Size = New System.Drawing.Size(168, 18)
        Me.Chbox_GPT_Aquece.TabIndex = 8
        Me.Chbox_GPT_Aquece.Text = "GRAUS POR TEMPO AQUECE"
        Me.Chbox_GPT_Aquece.UseVisualStyleBackColor = True
        '
        'Chbox_Resfria_Direto
        '
        Me.Chbox_Resfria_Direto.AutoSize = True
        Me.Chbox_Resfria_Direto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Resfria_Direto.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Resfria_Direto.Location = New System.Drawing.Point(6, 133)
        Me.Chbox_Resfria_Direto.Name = "Chbox_Resfria_Direto"
        Me.Chbox_Resfria_Direto.Size = New System.Drawing.Size(143, 18)
        Me.Chbox_Resfria_Direto.TabIndex = 7
        Me.Chbox_Resfria_Direto.Text = "RESFRIAMENTO DIRETO"
        Me.Chbox_Resfria_Direto.UseVisualStyleBackColor = True
        '
        'Chbox_GPT_Resfria
        '
        Me.Chbox_GPT_Resfria.AutoSize = True
        Me.Chbox_GPT_Resfria.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_GPT_Resfria.ForeColor = System.Drawing.Color.Black
        Me.Chbox_GPT_Resfria.Location = New System.Drawing.Point(6, 160)
        Me.Chbox_GPT_Resfria.Name = "Chbox_GPT_Resfria"
        Me.Chbox_GPT_Resfria.Size = New System.Drawing.Size(170, 18)
        Me.Chbox_GPT_Resfria.TabIndex = 6
        Me.Chbox_GPT_Resfria.Text = "GRAUS POR TEMPO RESFRIA"
        Me.Chbox_GPT_Resfria.UseVisualStyleBackColor = True
        '
        'Chbox_Aquece_Direto
        '
        Me.Chbox_Aquece_Direto.AutoSize = True
        Me.Chbox_Aquece_Direto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Aquece_Direto.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Aquece_Direto.Location = New System.Drawing.Point(6, 25)
        Me.Chbox_Aquece_Direto.Name = "Chbox_Aquece_Direto"
        Me.Chbox_Aquece_Direto.Size = New System.Drawing.Size(138, 18)
        Me.Chbox_Aquece_Direto.TabIndex = 0
        Me.Chbox_Aquece_Direto.Text = "AQUECIMENTO DIRETO"
        Me.Chbox_Aquece_Direto.UseVisualStyleBackColor = True
        '
        'GRBOX_Operacoes_Tq_Aux
        '
        Me.GRBOX_Operacoes_Tq_Aux.BackColor = System.Drawing.Color.Silver
        Me.GRBOX_Operacoes_Tq_Aux.Controls.Add(Me.Chbox_Transf_Dosadores_P_Maquina)
        Me.GRBOX_Operacoes_Tq_Aux.Controls.Add(Me.Chbox_Prepara_Tq_Auxiliar)
        Me.GRBOX_Operacoes_Tq_Aux.Controls.Add(Me.Chbox_Aquece_Tq_Auxiliar)
        Me.GRBOX_Operacoes_Tq_Aux.Controls.Add(Me.Chbox_Tq_Auxil_P_Maquina)
        Me.GRBOX_Operacoes_Tq_Aux.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GRBOX_Operacoes_Tq_Aux.ForeColor = System.Drawing.Color.Black
        Me.GRBOX_Operacoes_Tq_Aux.Location = New System.Drawing.Point(669, 315)
        Me.GRBOX_Operacoes_Tq_Aux.Name = "GRBOX_Operacoes_Tq_Aux"
        Me.GRBOX_Operacoes_Tq_Aux.Size = New System.Drawing.Size(339, 132)
        Me.GRBOX_Operacoes_Tq_Aux.TabIndex = 1928
        Me.GRBOX_Operacoes_Tq_Aux.TabStop = False
        Me.GRBOX_Operacoes_Tq_Aux.Text = "TANQUE AUXILIAR"
        '
        'Chbox_Transf_Dosadores_P_Maquina
        '
        Me.Chbox_Transf_Dosadores_P_Maquina.AutoSize = True
        Me.Chbox_Transf_Dosadores_P_Maquina.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Transf_Dosadores_P_Maquina.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Transf_Dosadores_P_Maquina.Location = New System.Drawing.Point(6, 50)
        Me.Chbox_Transf_Dosadores_P_Maquina.Name = "Chbox_Transf_Dosadores_P_Maquina"
        Me.Chbox_Transf_Dosadores_P_Maquina.Size = New System.Drawing.Size(323, 18)
        Me.Chbox_Transf_Dosadores_P_Maquina.TabIndex = 10
        Me.Chbox_Transf_Dosadores_P_Maquina.Text = "TRANSFERENCIA DOSADOR 1 OU 2 PARA TANQUE AUXILIAR"
        Me.Chbox_Transf_Dosadores_P_Maquina.UseVisualStyleBackColor = True
        '
        'Chbox_Prepara_Tq_Auxiliar
        '
        Me.Chbox_Prepara_Tq_Auxiliar.AutoSize = True
        Me.Chbox_Prepara_Tq_Auxiliar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Prepara_Tq_Auxiliar.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Prepara_Tq_Auxiliar.Location = New System.Drawing.Point(6, 75)
        Me.Chbox_Prepara_Tq_Auxiliar.Name = "Chbox_Prepara_Tq_Auxiliar"
        Me.Chbox_Prepara_Tq_Auxiliar.Size = New System.Drawing.Size(152, 18)
        Me.Chbox_Prepara_Tq_Auxiliar.TabIndex = 8
        Me.Chbox_Prepara_Tq_Auxiliar.Text = "ENCHE TANQUE AUXILIAR"
        Me.Chbox_Prepara_Tq_Auxiliar.UseVisualStyleBackColor = True
        '
        'Chbox_Aquece_Tq_Auxiliar
        '
        Me.Chbox_Aquece_Tq_Auxiliar.AutoSize = True
        Me.Chbox_Aquece_Tq_Auxiliar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Aquece_Tq_Auxiliar.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Aquece_Tq_Auxiliar.Location = New System.Drawing.Point(6, 100)
        Me.Chbox_Aquece_Tq_Auxiliar.Name = "Chbox_Aquece_Tq_Auxiliar"
        Me.Chbox_Aquece_Tq_Auxiliar.Size = New System.Drawing.Size(161, 18)
        Me.Chbox_Aquece_Tq_Auxiliar.TabIndex = 6
        Me.Chbox_Aquece_Tq_Auxiliar.Text = "AQUECE TANQUE AUXILIAR"
        Me.Chbox_Aquece_Tq_Auxiliar.UseVisualStyleBackColor = True
        '
        'Chbox_Tq_Auxil_P_Maquina
        '
        Me.Chbox_Tq_Auxil_P_Maquina.AutoSize = True
        Me.Chbox_Tq_Auxil_P_Maquina.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Tq_Auxil_P_Maquina.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Tq_Auxil_P_Maquina.Location = New System.Drawing.Point(6, 25)
        Me.Chbox_Tq_Auxil_P_Maquina.Name = "Chbox_Tq_Auxil_P_Maquina"
        Me.Chbox_Tq_Auxil_P_Maquina.Size = New System.Drawing.Size(206, 18)
        Me.Chbox_Tq_Auxil_P_Maquina.TabIndex = 0
        Me.Chbox_Tq_Auxil_P_Maquina.Text = "TANQUE AUXILIAR PARA A MAQUINA"
        Me.Chbox_Tq_Auxil_P_Maquina.UseVisualStyleBackColor = True
        '
        'GRBOX_Operacoes_Maquina
        '
        Me.GRBOX_Operacoes_Maquina.BackColor = System.Drawing.Color.Silver
        Me.GRBOX_Operacoes_Maquina.Controls.Add(Me.Chbox_Fecha_Respiro)
        Me.GRBOX_Operacoes_Maquina.Controls.Add(Me.Chbox_Abre_Respiro)
        Me.GRBOX_Operacoes_Maquina.Controls.Add(Me.Chbox_Carrega_Partida)
        Me.GRBOX_Operacoes_Maquina.Controls.Add(Me.Chbox_Limpeza_Teto)
        Me.GRBOX_Operacoes_Maquina.Controls.Add(Me.Chbox_Lava_Cont_Tempo)
        Me.GRBOX_Operacoes_Maquina.Controls.Add(Me.Chbox_Lava_Cont_Volume)
        Me.GRBOX_Operacoes_Maquina.Controls.Add(Me.Chbox_Vel_Molinelos)
        Me.GRBOX_Operacoes_Maquina.Controls.Add(Me.Chbox_Extracao)
        Me.GRBOX_Operacoes_Maquina.Controls.Add(Me.Chbox_Busca_Costura)
        Me.GRBOX_Operacoes_Maquina.Controls.Add(Me.Chbox_Enche_Maquina)
        Me.GRBOX_Operacoes_Maquina.Controls.Add(Me.Chbox_Descarga_Maquina)
        Me.GRBOX_Operacoes_Maquina.Controls.Add(Me.Chbox_Vel_Bomba)
        Me.GRBOX_Operacoes_Maquina.Controls.Add(Me.Chbox_VAI_PARA_PASSO)
        Me.GRBOX_Operacoes_Maquina.Controls.Add(Me.Chbox_DF_FD)
        Me.GRBOX_Operacoes_Maquina.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GRBOX_Operacoes_Maquina.ForeColor = System.Drawing.Color.Black
        Me.GRBOX_Operacoes_Maquina.Location = New System.Drawing.Point(16, 123)
        Me.GRBOX_Operacoes_Maquina.Name = "GRBOX_Operacoes_Maquina"
        Me.GRBOX_Operacoes_Maquina.Size = New System.Drawing.Size(228, 388)
        Me.GRBOX_Operacoes_Maquina.TabIndex = 1927
        Me.GRBOX_Operacoes_Maquina.TabStop = False
        Me.GRBOX_Operacoes_Maquina.Text = "MÁQUINA"
        '
        'Chbox_Fecha_Respiro
        '
        Me.Chbox_Fecha_Respiro.AutoSize = True
        Me.Chbox_Fecha_Respiro.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Fecha_Respiro.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Fecha_Respiro.Location = New System.Drawing.Point(6, 363)
        Me.Chbox_Fecha_Respiro.Name = "Chbox_Fecha_Respiro"
        Me.Chbox_Fecha_Respiro.Size = New System.Drawing.Size(105, 18)
        Me.Chbox_Fecha_Respiro.TabIndex = 13
        Me.Chbox_Fecha_Respiro.Text = "FECHA RESPIRO"
        Me.Chbox_Fecha_Respiro.UseVisualStyleBackColor = True
        '
        'Chbox_Abre_Respiro
        '
        Me.Chbox_Abre_Respiro.AutoSize = True
        Me.Chbox_Abre_Respiro.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Abre_Respiro.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Abre_Respiro.Location = New System.Drawing.Point(6, 337)
        Me.Chbox_Abre_Respiro.Name = "Chbox_Abre_Respiro"
        Me.Chbox_Abre_Respiro.Size = New System.Drawing.Size(100, 18)
        Me.Chbox_Abre_Respiro.TabIndex = 12
        Me.Chbox_Abre_Respiro.Text = "ABRE RESPIRO"
        Me.Chbox_Abre_Respiro.UseVisualStyleBackColor = True
        '
        'Chbox_Carrega_Partida
        '
        Me.Chbox_Carrega_Partida.AutoSize = True
        Me.Chbox_Carrega_Partida.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Carrega_Partida.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Carrega_Partida.Location = New System.Drawing.Point(6, 311)
        Me.Chbox_Carrega_Partida.Name = "Chbox_Carrega_Partida"
        Me.Chbox_Carrega_Partida.Size = New System.Drawing.Size(122, 18)
        Me.Chbox_Carrega_Partida.TabIndex = 11
        Me.Chbox_Carrega_Partida.Text = "CARREGA PARTIDA"
        Me.Chbox_Carrega_Partida.UseVisualStyleBackColor = True
        '
        'Chbox_Limpeza_Teto
        '
        Me.Chbox_Limpeza_Teto.AutoSize = True
        Me.Chbox_Limpeza_Teto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Limpeza_Teto.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Limpeza_Teto.Location = New System.Drawing.Point(6, 51)
        Me.Chbox_Limpeza_Teto.Name = "Chbox_Limpeza_Teto"
        Me.Chbox_Limpeza_Teto.Size = New System.Drawing.Size(82, 18)
        Me.Chbox_Limpeza_Teto.TabIndex = 10
        Me.Chbox_Limpeza_Teto.Text = "LAVA TETO"
        Me.Chbox_Limpeza_Teto.UseVisualStyleBackColor = True
        '
        'Chbox_Lava_Cont_Tempo
        '
        Me.Chbox_Lava_Cont_Tempo.AutoSize = True
        Me.Chbox_Lava_Cont_Tempo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Lava_Cont_Tempo.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Lava_Cont_Tempo.Location = New System.Drawing.Point(6, 77)
        Me.Chbox_Lava_Cont_Tempo.Name = "Chbox_Lava_Cont_Tempo"
        Me.Chbox_Lava_Cont_Tempo.Size = New System.Drawing.Size(167, 18)
        Me.Chbox_Lava_Cont_Tempo.TabIndex = 9
        Me.Chbox_Lava_Cont_Tempo.Text = "LAVAGEM CONTINUA TEMPO"
        Me.Chbox_Lava_Cont_Tempo.UseVisualStyleBackColor = True
        '
        'Chbox_Lava_Cont_Volume
        '
        Me.Chbox_Lava_Cont_Volume.AutoSize = True
        Me.Chbox_Lava_Cont_Volume.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Lava_Cont_Volume.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Lava_Cont_Volume.Location = New System.Drawing.Point(6, 103)
        Me.Chbox_Lava_Cont_Volume.Name = "Chbox_Lava_Cont_Volume"
        Me.Chbox_Lava_Cont_Volume.Size = New System.Drawing.Size(176, 18)
        Me.Chbox_Lava_Cont_Volume.TabIndex = 8
        Me.Chbox_Lava_Cont_Volume.Text = "LAVAGEM CONTINUA VOLUME"
        Me.Chbox_Lava_Cont_Volume.UseVisualStyleBackColor = True
        '
        'Chbox_Vel_Molinelos
        '
        Me.Chbox_Vel_Molinelos.AutoSize = True
        Me.Chbox_Vel_Molinelos.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Vel_Molinelos.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Vel_Molinelos.Location = New System.Drawing.Point(6, 129)
        Me.Chbox_Vel_Molinelos.Name = "Chbox_Vel_Molinelos"
        Me.Chbox_Vel_Molinelos.Size = New System.Drawing.Size(172, 18)
        Me.Chbox_Vel_Molinelos.TabIndex = 7
        Me.Chbox_Vel_Molinelos.Text = "VELOCIDADE MOLINELOS INT."
        Me.Chbox_Vel_Molinelos.UseVisualStyleBackColor = True
        '
        'Chbox_Extracao
        '
        Me.Chbox_Extracao.AutoSize = True
        Me.Chbox_Extracao.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Extracao.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Extracao.Location = New System.Drawing.Point(6, 155)
        Me.Chbox_Extracao.Name = "Chbox_Extracao"
        Me.Chbox_Extracao.Size = New System.Drawing.Size(83, 18)
        Me.Chbox_Extracao.TabIndex = 6
        Me.Chbox_Extracao.Text = "EXTRACAO"
        Me.Chbox_Extracao.UseVisualStyleBackColor = True
        '
        'Chbox_Busca_Costura
        '
        Me.Chbox_Busca_Costura.AutoSize = True
        Me.Chbox_Busca_Costura.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Busca_Costura.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Busca_Costura.Location = New System.Drawing.Point(6, 181)
        Me.Chbox_Busca_Costura.Name = "Chbox_Busca_Costura"
        Me.Chbox_Busca_Costura.Size = New System.Drawing.Size(114, 18)
        Me.Chbox_Busca_Costura.TabIndex = 5
        Me.Chbox_Busca_Costura.Text = "BUSCA COSTURA"
        Me.Chbox_Busca_Costura.UseVisualStyleBackColor = True
        '
        'Chbox_Enche_Maquina
        '
        Me.Chbox_Enche_Maquina.AutoSize = True
        Me.Chbox_Enche_Maquina.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Enche_Maquina.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Enche_Maquina.Location = New System.Drawing.Point(6, 207)
        Me.Chbox_Enche_Maquina.Name = "Chbox_Enche_Maquina"
        Me.Chbox_Enche_Maquina.Size = New System.Drawing.Size(110, 18)
        Me.Chbox_Enche_Maquina.TabIndex = 4
        Me.Chbox_Enche_Maquina.Text = "ENCHE MAQUINA"
        Me.Chbox_Enche_Maquina.UseVisualStyleBackColor = True
        '
        'Chbox_Descarga_Maquina
        '
        Me.Chbox_Descarga_Maquina.AutoSize = True
        Me.Chbox_Descarga_Maquina.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Descarga_Maquina.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Descarga_Maquina.Location = New System.Drawing.Point(6, 233)
        Me.Chbox_Descarga_Maquina.Name = "Chbox_Descarga_Maquina"
        Me.Chbox_Descarga_Maquina.Size = New System.Drawing.Size(134, 18)
        Me.Chbox_Descarga_Maquina.TabIndex = 3
        Me.Chbox_Descarga_Maquina.Text = "DESCARGA MAQUINA"
        Me.Chbox_Descarga_Maquina.UseVisualStyleBackColor = True
        '
        'Chbox_Vel_Bomba
        '
        Me.Chbox_Vel_Bomba.AutoSize = True
        Me.Chbox_Vel_Bomba.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_Vel_Bomba.ForeColor = System.Drawing.Color.Black
        Me.Chbox_Vel_Bomba.Location = New System.Drawing.Point(6, 259)
        Me.Chbox_Vel_Bomba.Name = "Chbox_Vel_Bomba"
        Me.Chbox_Vel_Bomba.Size = New System.Drawing.Size(201, 18)
        Me.Chbox_Vel_Bomba.TabIndex = 2
        Me.Chbox_Vel_Bomba.Text = "VELOCIDADE BOMBA CIRCULACAO"
        Me.Chbox_Vel_Bomba.UseVisualStyleBackColor = True
        '
        'Chbox_VAI_PARA_PASSO
        '
        Me.Chbox_VAI_PARA_PASSO.AutoSize = True
        Me.Chbox_VAI_PARA_PASSO.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_VAI_PARA_PASSO.ForeColor = System.Drawing.Color.Black
        Me.Chbox_VAI_PARA_PASSO.Location = New System.Drawing.Point(6, 285)
        Me.Chbox_VAI_PARA_PASSO.Name = "Chbox_VAI_PARA_PASSO"
        Me.Chbox_VAI_PARA_PASSO.Size = New System.Drawing.Size(95, 18)
        Me.Chbox_VAI_PARA_PASSO.TabIndex = 1
        Me.Chbox_VAI_PARA_PASSO.Text = "VAI_PARA_PASSO"
        Me.Chbox_VAI_PARA_PASSO.UseVisualStyleBackColor = True
        '
        'Chbox_DF_FD
        '
        Me.Chbox_DF_FD.AutoSize = True
        Me.Chbox_DF_FD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chbox_DF_FD.ForeColor = System.Drawing.Color.Black
        Me.Chbox_DF_FD.Location = New System.Drawing.Point(6, 25)
        Me.Chbox_DF_FD.Name = "Chbox_DF_FD"
        Me.Chbox_DF_FD.Size = New System.Drawing.Size(177, 18)
        Me.Chbox_DF_FD.TabIndex = 0
        Me.Chbox_DF_FD.Text = "DENTRO-FORA/FORA-DENTRO"
        Me.Chbox_DF_FD.UseVisualStyleBackColor = True
        '
        'FRM_Config_Operacoes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1025, 741)
        Me.Controls.Add(Me.GRBOX_Operacoes_Dosador1)
        Me.Controls.Add(Me.GRBOX_Operacoes_Dosador2)
        Me.Controls.Add(Me.GRBOX_Operacoes_Temperatura)
        Me.Controls.Add(Me.GRBOX_Operacoes_Tq_Aux)
        Me.Controls.Add(Me.GRBOX_Operacoes_Maquina)
        Me.Controls.Add(Me.LBL_Salvando)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FRM_Config_Operacoes"
        Me.Text = "Configura Operações"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GRBOX_Operacoes_Dosador1.ResumeLayout(False)
        Me.GRBOX_Operacoes_Dosador1.PerformLayout()
        Me.GRBOX_Operacoes_Dosador2.ResumeLayout(False)
        Me.GRBOX_Operacoes_Dosador2.PerformLayout()
        Me.GRBOX_Operacoes_Temperatura.ResumeLayout(False)
        Me.GRBOX_Operacoes_Temperatura.PerformLayout()
        Me.GRBOX_Operacoes_Tq_Aux.ResumeLayout(False)
        Me.GRBOX_Operacoes_Tq_Aux.PerformLayout()
        Me.GRBOX_Operacoes_Maquina.ResumeLayout(False)
        Me.GRBOX_Operacoes_Maquina.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents TOOL_SAIR As ToolStripMenuItem
    Friend WithEvents TOOL_Salva As ToolStripMenuItem
    Friend WithEvents LBL_Salvando As Label
    Friend WithEvents GRBOX_Operacoes_Dosador1 As GroupBox
    Friend WithEvents Chbox_Injecao_Dosador1 As CheckBox
    Friend WithEvents Chbox_Dosagem_Dosador1 As CheckBox
    Friend WithEvents Chbox_Retorno_Dosador1 As CheckBox
    Friend WithEvents Chbox_Agua_Fria_Dosador1 As CheckBox
    Friend WithEvents Chbox_Recirculo_Dosador1 As CheckBox
    Friend WithEvents GRBOX_Operacoes_Dosador2 As GroupBox
    Friend WithEvents Chbox_Injecao_Dosador2 As CheckBox
    Friend WithEvents Chbox_Dosagem_Dosador2 As CheckBox
    Friend WithEvents Chbox_Retorno_Dosador2 As CheckBox
    Friend WithEvents Chbox_Agua_Fria_Dosador2 As CheckBox
    Friend WithEvents Chbox_Recirculo_Dosador2 As CheckBox
    Friend WithEvents GRBOX_Operacoes_Temperatura As GroupBox
    Friend WithEvents Chbox_Patamar As CheckBox
    Friend WithEvents Chbox_Gradiente As CheckBox
    Friend WithEvents Chbox_GPT_Aquece As CheckBox
    Friend WithEvents Chbox_Resfria_Direto As CheckBox
    Friend WithEvents Chbox_GPT_Resfria As CheckBox
    Friend WithEvents Chbox_Aquece_Direto As CheckBox
    Friend WithEvents GRBOX_Operacoes_Tq_Aux As GroupBox
    Friend WithEvents Chbox_Transf_Dosadores_P_Maquina As CheckBox
    Friend WithEvents Chbox_Prepara_Tq_Auxiliar As CheckBox
    Friend WithEvents Chbox_Aquece_Tq_Auxiliar As CheckBox
    Friend WithEvents Chbox_Tq_Auxil_P_Maquina As CheckBox
    Friend WithEvents GRBOX_Operacoes_Maquina As GroupBox
    Friend WithEvents Chbox_Fecha_Respiro As CheckBox
    Friend WithEvents Chbox_Abre_Respiro As CheckBox
    Friend WithEvents Chbox_Carrega_Partida As CheckBox
    Friend WithEvents Chbox_Limpeza_Teto As CheckBox
    Friend WithEvents Chbox_Lava_Cont_Tempo As CheckBox
    Friend WithEvents Chbox_Lava_Cont_Volume As CheckBox
    Friend WithEvents Chbox_Vel_Molinelos As CheckBox
    Friend WithEvents Chbox_Extracao As CheckBox
    Friend WithEvents Chbox_Busca_Costura As CheckBox
    Friend WithEvents Chbox_Enche_Maquina As CheckBox
    Friend WithEvents Chbox_Descarga_Maquina As CheckBox
    Friend WithEvents Chbox_Vel_Bomba As CheckBox
    Friend WithEvents Chbox_VAI_PARA_PASSO As CheckBox
    Friend WithEvents Chbox_DF_FD As CheckBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Historico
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
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Historico))
        Me.grafico = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.LBL_Partida = New System.Windows.Forms.Label()
        Me.CHBOX_Pressao_Maquina = New System.Windows.Forms.CheckBox()
        Me.CHBOX_Dosador = New System.Windows.Forms.CheckBox()
        Me.CHBOX_Graus_Real = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PNEL_Seleciona = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BTN_Panel_Seleciona_Sair = New System.Windows.Forms.Button()
        Me.LTV_Seleciona = New System.Windows.Forms.ListView()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TOOL_Sair = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_Seleciona_Partida = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_Excluir = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_Pausas = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_Esperas = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_Intervencoes = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_Pula_Passos = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_Aguarda_Graus = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_Alarmes = New System.Windows.Forms.ToolStripMenuItem()
        Me.LTV_Historico = New System.Windows.Forms.ListView()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        CType(Me.grafico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNEL_Seleciona.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grafico
        '
        Me.grafico.CausesValidation = False
        ChartArea1.AxisX.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea1.AxisX.Interval = 1.0R
        ChartArea1.AxisX.IsLabelAutoFit = False
        ChartArea1.AxisX.LabelStyle.Angle = 90
        ChartArea1.AxisX.ScrollBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ChartArea1.AxisX.ScrollBar.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartArea1.AxisX.ScrollBar.LineColor = System.Drawing.Color.Silver
        ChartArea1.AxisX.ScrollBar.Size = 20.0R
        ChartArea1.AxisX.TitleForeColor = System.Drawing.Color.Blue
        ChartArea1.AxisY.IsLabelAutoFit = False
        ChartArea1.AxisY.LabelStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisY.TitleForeColor = System.Drawing.Color.Blue
        ChartArea1.BackColor = System.Drawing.Color.White
        ChartArea1.CursorX.IntervalOffset = 1.0R
        ChartArea1.CursorX.IsUserEnabled = True
        ChartArea1.CursorX.IsUserSelectionEnabled = True
        ChartArea1.CursorX.LineColor = System.Drawing.Color.Transparent
        ChartArea1.CursorX.LineWidth = 2
        ChartArea1.CursorX.Position = 1.0R
        ChartArea1.CursorY.LineColor = System.Drawing.Color.Transparent
        ChartArea1.Name = "ChartArea1"
        Me.grafico.ChartAreas.Add(ChartArea1)
        Me.grafico.Cursor = System.Windows.Forms.Cursors.Hand
        Me.grafico.Location = New System.Drawing.Point(12, 70)
        Me.grafico.Name = "grafico"
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Color = System.Drawing.Color.LimeGreen
        Series1.Name = "Set Point"
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Color = System.Drawing.Color.Red
        Series2.Name = "Real"
        Series2.ShadowColor = System.Drawing.Color.Gray
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series3.Color = System.Drawing.Color.Magenta
        Series3.Name = "SPDosador1"
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series4.Color = System.Drawing.Color.Blue
        Series4.Name = "RealDosador1"
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series5.Color = System.Drawing.Color.Orange
        Series5.Name = "SP_Pr_Maquina"
        Series6.ChartArea = "ChartArea1"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series6.Color = System.Drawing.Color.Purple
        Series6.Name = "Pressao_Maquina"
        Me.grafico.Series.Add(Series1)
        Me.grafico.Series.Add(Series2)
        Me.grafico.Series.Add(Series3)
        Me.grafico.Series.Add(Series4)
        Me.grafico.Series.Add(Series5)
        Me.grafico.Series.Add(Series6)
        Me.grafico.Size = New System.Drawing.Size(1004, 307)
        Me.grafico.TabIndex = 1134
        Me.grafico.Text = "Chart1"
        Me.grafico.TextAntiAliasingQuality = System.Windows.Forms.DataVisualization.Charting.TextAntiAliasingQuality.SystemDefault
        '
        'LBL_Partida
        '
        Me.LBL_Partida.AutoSize = True
        Me.LBL_Partida.BackColor = System.Drawing.Color.Turquoise
        Me.LBL_Partida.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Partida.ForeColor = System.Drawing.Color.Black
        Me.LBL_Partida.Location = New System.Drawing.Point(9, 28)
        Me.LBL_Partida.Name = "LBL_Partida"
        Me.LBL_Partida.Size = New System.Drawing.Size(46, 15)
        Me.LBL_Partida.TabIndex = 1163
        Me.LBL_Partida.Text = "Partida"
        '
        'CHBOX_Pressao_Maquina
        '
        Me.CHBOX_Pressao_Maquina.AutoSize = True
        Me.CHBOX_Pressao_Maquina.BackColor = System.Drawing.Color.Purple
        Me.CHBOX_Pressao_Maquina.ForeColor = System.Drawing.Color.White
        Me.CHBOX_Pressao_Maquina.Location = New System.Drawing.Point(773, 49)
        Me.CHBOX_Pressao_Maquina.Name = "CHBOX_Pressao_Maquina"
        Me.CHBOX_Pressao_Maquina.Size = New System.Drawing.Size(108, 17)
        Me.CHBOX_Pressao_Maquina.TabIndex = 1171
        Me.CHBOX_Pressao_Maquina.Text = "Pressão Máquina"
        Me.CHBOX_Pressao_Maquina.UseVisualStyleBackColor = False
        '
        'CHBOX_Dosador
        '
        Me.CHBOX_Dosador.BackColor = System.Drawing.Color.Blue
        Me.CHBOX_Dosador.ForeColor = System.Drawing.Color.White
        Me.CHBOX_Dosador.Location = New System.Drawing.Point(363, 49)
        Me.CHBOX_Dosador.Name = "CHBOX_Dosador"
        Me.CHBOX_Dosador.Size = New System.Drawing.Size(138, 17)
        Me.CHBOX_Dosador.TabIndex = 1170
        Me.CHBOX_Dosador.Text = "Dosador 1 Litros Atual"
        Me.CHBOX_Dosador.UseVisualStyleBackColor = False
        '
        'CHBOX_Graus_Real
        '
        Me.CHBOX_Graus_Real.BackColor = System.Drawing.Color.Red
        Me.CHBOX_Graus_Real.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHBOX_Graus_Real.ForeColor = System.Drawing.Color.White
        Me.CHBOX_Graus_Real.Location = New System.Drawing.Point(12, 49)
        Me.CHBOX_Graus_Real.Name = "CHBOX_Graus_Real"
        Me.CHBOX_Graus_Real.Size = New System.Drawing.Size(96, 17)
        Me.CHBOX_Graus_Real.TabIndex = 1169
        Me.CHBOX_Graus_Real.Text = "°C Atual"
        Me.CHBOX_Graus_Real.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LimeGreen
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(114, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 17)
        Me.Label1.TabIndex = 1172
        Me.Label1.Text = "C° SP"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Magenta
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(507, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(132, 17)
        Me.Label2.TabIndex = 1173
        Me.Label2.Text = "Dosador 1 Litros SP"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Orange
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(887, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(129, 17)
        Me.Label3.TabIndex = 1174
        Me.Label3.Text = "Pressão Máquina SP"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PNEL_Seleciona
        '
        Me.PNEL_Seleciona.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PNEL_Seleciona.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNEL_Seleciona.Controls.Add(Me.Label4)
        Me.PNEL_Seleciona.Controls.Add(Me.BTN_Panel_Seleciona_Sair)
        Me.PNEL_Seleciona.Controls.Add(Me.LTV_Seleciona)
        Me.PNEL_Seleciona.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PNEL_Seleciona.Location = New System.Drawing.Point(220, 92)
        Me.PNEL_Seleciona.Name = "PNEL_Seleciona"
        Me.PNEL_Seleciona.Size = New System.Drawing.Size(589, 657)
        Me.PNEL_Seleciona.TabIndex = 1176
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Navy
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(97, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(475, 30)
        Me.Label4.TabIndex = 1180
        Me.Label4.Text = "SELECIONE UMA PARTIDA DANDO UM DUPLO CLIQUE"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_Panel_Seleciona_Sair
        '
        Me.BTN_Panel_Seleciona_Sair.BackColor = System.Drawing.Color.Silver
        Me.BTN_Panel_Seleciona_Sair.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Panel_Seleciona_Sair.Location = New System.Drawing.Point(16, 22)
        Me.BTN_Panel_Seleciona_Sair.Name = "BTN_Panel_Seleciona_Sair"
        Me.BTN_Panel_Seleciona_Sair.Size = New System.Drawing.Size(75, 30)
        Me.BTN_Panel_Seleciona_Sair.TabIndex = 1179
        Me.BTN_Panel_Seleciona_Sair.Text = "Sair"
        Me.BTN_Panel_Seleciona_Sair.UseVisualStyleBackColor = False
        '
        'LTV_Seleciona
        '
        Me.LTV_Seleciona.BackColor = System.Drawing.Color.Silver
        Me.LTV_Seleciona.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LTV_Seleciona.FullRowSelect = True
        Me.LTV_Seleciona.HideSelection = False
        Me.LTV_Seleciona.Location = New System.Drawing.Point(16, 58)
        Me.LTV_Seleciona.Name = "LTV_Seleciona"
        Me.LTV_Seleciona.Size = New System.Drawing.Size(556, 579)
        Me.LTV_Seleciona.TabIndex = 1178
        Me.LTV_Seleciona.UseCompatibleStateImageBehavior = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Black
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TOOL_Sair, Me.TOOL_Seleciona_Partida, Me.TOOL_Excluir, Me.TOOL_Pausas, Me.TOOL_Esperas, Me.TOOL_Intervencoes, Me.TOOL_Pula_Passos, Me.TOOL_Aguarda_Graus, Me.TOOL_Alarmes})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1028, 24)
        Me.MenuStrip1.TabIndex = 1177
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TOOL_Sair
        '
        Me.TOOL_Sair.ForeColor = System.Drawing.Color.White
        Me.TOOL_Sair.Name = "TOOL_Sair"
        Me.TOOL_Sair.Size = New System.Drawing.Size(41, 20)
        Me.TOOL_Sair.Text = "Sair"
        '
        'TOOL_Seleciona_Partida
        '
        Me.TOOL_Seleciona_Partida.ForeColor = System.Drawing.Color.White
        Me.TOOL_Seleciona_Partida.Name = "TOOL_Seleciona_Partida"
        Me.TOOL_Seleciona_Partida.Size = New System.Drawing.Size(116, 20)
        Me.TOOL_Seleciona_Partida.Text = "Seleciona Partida"
        '
        'TOOL_Excluir
        '
        Me.TOOL_Excluir.ForeColor = System.Drawing.Color.White
        Me.TOOL_Excluir.Name = "TOOL_Excluir"
        Me.TOOL_Excluir.Size = New System.Drawing.Size(55, 20)
        Me.TOOL_Excluir.Text = "Excluir"
        '
        'TOOL_Pausas
        '
        Me.TOOL_Pausas.ForeColor = System.Drawing.Color.White
        Me.TOOL_Pausas.Name = "TOOL_Pausas"
        Me.TOOL_Pausas.Size = New System.Drawing.Size(62, 20)
        Me.TOOL_Pausas.Text = "Pausas"
        '
        'TOOL_Esperas
        '
        Me.TOOL_Esperas.ForeColor = System.Drawing.Color.White
        Me.TOOL_Esperas.Name = "TOOL_Esperas"
        Me.TOOL_Esperas.Size = New System.Drawing.Size(66, 20)
        Me.TOOL_Esperas.Text = "Esperas"
        '
        'TOOL_Intervencoes
        '
        Me.TOOL_Intervencoes.ForeColor = System.Drawing.Color.White
        Me.TOOL_Intervencoes.Name = "TOOL_Intervencoes"
        Me.TOOL_Intervencoes.Size = New System.Drawing.Size(89, 20)
        Me.TOOL_Intervencoes.Text = "Intervenções"
        '
        'TOOL_Pula_Passos
        '
        Me.TOOL_Pula_Passos.ForeColor = System.Drawing.Color.White
        Me.TOOL_Pula_Passos.Name = "TOOL_Pula_Passos"
        Me.TOOL_Pula_Passos.Size = New System.Drawing.Size(90, 20)
        Me.TOOL_Pula_Passos.Text = "Pula Passos"
        '
        'TOOL_Aguarda_Graus
        '
        Me.TOOL_Aguarda_Graus.ForeColor = System.Drawing.Color.White
        Me.TOOL_Aguarda_Graus.Name = "TOOL_Aguarda_Graus"
        Me.TOOL_Aguarda_Graus.Size = New System.Drawing.Size(159, 20)
        Me.TOOL_Aguarda_Graus.Text = "Aguardando Temperatura"
        '
        'TOOL_Alarmes
        '
        Me.TOOL_Alarmes.ForeColor = System.Drawing.Color.White
        Me.TOOL_Alarmes.Name = "TOOL_Alarmes"
        Me.TOOL_Alarmes.Size = New System.Drawing.Size(65, 20)
        Me.TOOL_Alarmes.Text = "Alarmes"
        '
        'LTV_Historico
        '
        Me.LTV_Historico.BackColor = System.Drawing.Color.Silver
        Me.LTV_Historico.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTV_Historico.ForeColor = System.Drawing.Color.Black
        Me.LTV_Historico.FullRowSelect = True
        Me.LTV_Historico.GridLines = True
        Me.LTV_Historico.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.LTV_Historico.HideSelection = False
        Me.LTV_Historico.Location = New System.Drawing.Point(12, 407)
        Me.LTV_Historico.Name = "LTV_Historico"
        Me.LTV_Historico.Size = New System.Drawing.Size(1004, 364)
        Me.LTV_Historico.TabIndex = 1178
        Me.LTV_Historico.UseCompatibleStateImageBehavior = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Khaki
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(12, 387)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(167, 17)
        Me.Label5.TabIndex = 1179
        Me.Label5.Text = "PAUSA"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.PaleGreen
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(849, 387)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(167, 17)
        Me.Label6.TabIndex = 1180
        Me.Label6.Text = "AGUARDA TEMPERATURA"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(291, 387)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(167, 17)
        Me.Label7.TabIndex = 1181
        Me.Label7.Text = "ESPERA"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Salmon
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(570, 387)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(167, 17)
        Me.Label8.TabIndex = 1182
        Me.Label8.Text = "INTERVENÇÃO"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FRM_Historico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Turquoise
        Me.ClientSize = New System.Drawing.Size(1028, 783)
        Me.Controls.Add(Me.PNEL_Seleciona)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LTV_Historico)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CHBOX_Pressao_Maquina)
        Me.Controls.Add(Me.CHBOX_Dosador)
        Me.Controls.Add(Me.CHBOX_Graus_Real)
        Me.Controls.Add(Me.LBL_Partida)
        Me.Controls.Add(Me.grafico)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FRM_Historico"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Historico"
        CType(Me.grafico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNEL_Seleciona.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grafico As Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents LBL_Partida As Windows.Forms.Label
    Friend WithEvents CHBOX_Pressao_Maquina As Windows.Forms.CheckBox
    Friend WithEvents CHBOX_Dosador As Windows.Forms.CheckBox
    Friend WithEvents CHBOX_Graus_Real As Windows.Forms.CheckBox
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents PNEL_Seleciona As Windows.Forms.Panel
    Friend WithEvents LTV_Seleciona As Windows.Forms.ListView
    Friend WithEvents MenuStrip1 As Windows.Forms.MenuStrip
    Friend WithEvents TOOL_Sair As Windows.Forms.ToolStripMenuItem
    Friend WithEvents TOOL_Seleciona_Partida As Windows.Forms.ToolStripMenuItem
    Friend WithEvents TOOL_Excluir As Windows.Forms.ToolStripMenuItem
    Friend WithEvents TOOL_Pausas As Windows.Forms.ToolStripMenuItem
    Friend WithEvents TOOL_Esperas As Windows.Forms.ToolStripMenuItem
    Friend WithEvents TOOL_Intervencoes As Windows.Forms.ToolStripMenuItem
    Friend WithEvents TOOL_Pula_Passos As Windows.Forms.ToolStripMenuItem
    Friend WithEvents TOOL_Aguarda_Graus As Windows.Forms.ToolStripMenuItem
    Friend WithEvents TOOL_Alarmes As Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Panel_Seleciona_Sair As Windows.Forms.Button
    Friend WithEvents Label4 As Windows.Forms.Label
    Friend WithEvents LTV_Historico As Windows.Forms.ListView
    Friend WithEvents Label5 As Windows.Forms.Label
    Friend WithEvents Label6 As Windows.Forms.Label
    Friend WithEvents Label7 As Windows.Forms.Label
    Friend WithEvents Label8 As Windows.Forms.Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Curvas_Dosagem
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
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series11 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Curvas_Dosagem))
        Me.TXT_Litros = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXT_Minutos = New System.Windows.Forms.TextBox()
        Me.LTVW_Curvas = New System.Windows.Forms.ListView()
        Me.BTN_Calcular = New System.Windows.Forms.Button()
        Me.GRAF_Dosados = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.CHKBOX_1 = New System.Windows.Forms.CheckBox()
        Me.CHKBOX_2 = New System.Windows.Forms.CheckBox()
        Me.CHKBOX_4 = New System.Windows.Forms.CheckBox()
        Me.CHKBOX_3 = New System.Windows.Forms.CheckBox()
        Me.CHKBOX_6 = New System.Windows.Forms.CheckBox()
        Me.CHKBOX_5 = New System.Windows.Forms.CheckBox()
        Me.CHKBOX_8 = New System.Windows.Forms.CheckBox()
        Me.CHKBOX_7 = New System.Windows.Forms.CheckBox()
        Me.CHKBOX_10 = New System.Windows.Forms.CheckBox()
        Me.CHKBOX_9 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CMBBOX_Indice = New System.Windows.Forms.ComboBox()
        CType(Me.GRAF_Dosados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TXT_Litros
        '
        Me.TXT_Litros.Location = New System.Drawing.Point(44, 9)
        Me.TXT_Litros.Name = "TXT_Litros"
        Me.TXT_Litros.Size = New System.Drawing.Size(100, 20)
        Me.TXT_Litros.TabIndex = 1012
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(4, 12)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(37, 15)
        Me.Label19.TabIndex = 1013
        Me.Label19.Text = "Litros"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(155, 12)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 15)
        Me.Label1.TabIndex = 1015
        Me.Label1.Text = "Minutos"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_Minutos
        '
        Me.TXT_Minutos.Location = New System.Drawing.Point(209, 9)
        Me.TXT_Minutos.Name = "TXT_Minutos"
        Me.TXT_Minutos.Size = New System.Drawing.Size(100, 20)
        Me.TXT_Minutos.TabIndex = 1014
        '
        'LTVW_Curvas
        '
        Me.LTVW_Curvas.BackColor = System.Drawing.Color.Silver
        Me.LTVW_Curvas.HideSelection = False
        Me.LTVW_Curvas.Location = New System.Drawing.Point(7, 41)
        Me.LTVW_Curvas.Name = "LTVW_Curvas"
        Me.LTVW_Curvas.Size = New System.Drawing.Size(1005, 262)
        Me.LTVW_Curvas.TabIndex = 1016
        Me.LTVW_Curvas.UseCompatibleStateImageBehavior = False
        '
        'BTN_Calcular
        '
        Me.BTN_Calcular.BackColor = System.Drawing.Color.Silver
        Me.BTN_Calcular.FlatAppearance.BorderSize = 2
        Me.BTN_Calcular.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Calcular.Location = New System.Drawing.Point(324, 4)
        Me.BTN_Calcular.Name = "BTN_Calcular"
        Me.BTN_Calcular.Size = New System.Drawing.Size(100, 31)
        Me.BTN_Calcular.TabIndex = 1187
        Me.BTN_Calcular.Text = "Calcular"
        Me.BTN_Calcular.UseVisualStyleBackColor = False
        '
        'GRAF_Dosados
        '
        Me.GRAF_Dosados.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        ChartArea1.AxisX.Interval = 2.0R
        ChartArea1.AxisX.Minimum = 0.0R
        ChartArea1.AxisX.Title = "Minutos"
        ChartArea1.AxisX.TitleForeColor = System.Drawing.Color.Blue
        ChartArea1.AxisY.Interval = 10.0R
        ChartArea1.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY.IntervalOffsetType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea1.AxisY.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea1.AxisY.Title = "Litros Dosados"
        ChartArea1.AxisY.TitleForeColor = System.Drawing.Color.Blue
        ChartArea1.AxisY2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea1.AxisY2.Interval = 10.0R
        ChartArea1.AxisY2.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY2.IntervalOffsetType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea1.AxisY2.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        ChartArea1.Name = "ChartArea1"
        Me.GRAF_Dosados.ChartAreas.Add(ChartArea1)
        Me.GRAF_Dosados.Location = New System.Drawing.Point(7, 309)
        Me.GRAF_Dosados.Name = "GRAF_Dosados"
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Color = System.Drawing.Color.Blue
        Series1.Name = "C0"
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Color = System.Drawing.Color.Red
        Series2.Name = "C-1"
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series3.Color = System.Drawing.Color.Maroon
        Series3.Name = "C-2"
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series4.Color = System.Drawing.Color.Green
        Series4.Name = "C-3"
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series5.Color = System.Drawing.Color.Purple
        Series5.Name = "C-4"
        Series6.ChartArea = "ChartArea1"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series6.Color = System.Drawing.Color.Black
        Series6.Name = "C-5"
        Series7.ChartArea = "ChartArea1"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series7.Color = System.Drawing.Color.Fuchsia
        Series7.Name = "C-6"
        Series8.ChartArea = "ChartArea1"
        Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series8.Color = System.Drawing.Color.SlateBlue
        Series8.Name = "C-7"
        Series9.ChartArea = "ChartArea1"
        Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series9.Color = System.Drawing.Color.Navy
        Series9.Name = "C-8"
        Series10.ChartArea = "ChartArea1"
        Series10.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series10.Color = System.Drawing.Color.DarkGreen
        Series10.Name = "C-9"
        Series11.ChartArea = "ChartArea1"
        Series11.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series11.Color = System.Drawing.Color.BlueViolet
        Series11.Name = "C-10"
        Me.GRAF_Dosados.Series.Add(Series1)
        Me.GRAF_Dosados.Series.Add(Series2)
        Me.GRAF_Dosados.Series.Add(Series3)
        Me.GRAF_Dosados.Series.Add(Series4)
        Me.GRAF_Dosados.Series.Add(Series5)
        Me.GRAF_Dosados.Series.Add(Series6)
        Me.GRAF_Dosados.Series.Add(Series7)
        Me.GRAF_Dosados.Series.Add(Series8)
        Me.GRAF_Dosados.Series.Add(Series9)
        Me.GRAF_Dosados.Series.Add(Series10)
        Me.GRAF_Dosados.Series.Add(Series11)
        Me.GRAF_Dosados.Size = New System.Drawing.Size(1005, 419)
        Me.GRAF_Dosados.TabIndex = 1188
        Me.GRAF_Dosados.Text = "Chart1"
        '
        'CHKBOX_1
        '
        Me.CHKBOX_1.AutoSize = True
        Me.CHKBOX_1.BackColor = System.Drawing.Color.Red
        Me.CHKBOX_1.ForeColor = System.Drawing.Color.White
        Me.CHKBOX_1.Location = New System.Drawing.Point(111, 312)
        Me.CHKBOX_1.Name = "CHKBOX_1"
        Me.CHKBOX_1.Size = New System.Drawing.Size(35, 17)
        Me.CHKBOX_1.TabIndex = 1189
        Me.CHKBOX_1.Text = "-1"
        Me.CHKBOX_1.UseVisualStyleBackColor = False
        '
        'CHKBOX_2
        '
        Me.CHKBOX_2.AutoSize = True
        Me.CHKBOX_2.BackColor = System.Drawing.Color.Maroon
        Me.CHKBOX_2.ForeColor = System.Drawing.Color.White
        Me.CHKBOX_2.Location = New System.Drawing.Point(166, 312)
        Me.CHKBOX_2.Name = "CHKBOX_2"
        Me.CHKBOX_2.Size = New System.Drawing.Size(35, 17)
        Me.CHKBOX_2.TabIndex = 1190
        Me.CHKBOX_2.Text = "-2"
        Me.CHKBOX_2.UseVisualStyleBackColor = False
        '
        'CHKBOX_4
        '
        Me.CHKBOX_4.AutoSize = True
        Me.CHKBOX_4.BackColor = System.Drawing.Color.Purple
        Me.CHKBOX_4.ForeColor = System.Drawing.Color.White
        Me.CHKBOX_4.Location = New System.Drawing.Point(276, 312)
        Me.CHKBOX_4.Name = "CHKBOX_4"
        Me.CHKBOX_4.Size = New System.Drawing.Size(35, 17)
        Me.CHKBOX_4.TabIndex = 1192
        Me.CHKBOX_4.Text = "-4"
        Me.CHKBOX_4.UseVisualStyleBackColor = False
        '
        'CHKBOX_3
        '
        Me.CHKBOX_3.AutoSize = True
        Me.CHKBOX_3.BackColor = System.Drawing.Color.Green
        Me.CHKBOX_3.ForeColor = System.Drawing.Color.White
        Me.CHKBOX_3.Location = New System.Drawing.Point(221, 312)
        Me.CHKBOX_3.Name = "CHKBOX_3"
        Me.CHKBOX_3.Size = New System.Drawing.Size(35, 17)
        Me.CHKBOX_3.TabIndex = 1191
        Me.CHKBOX_3.Text = "-3"
        Me.CHKBOX_3.UseVisualStyleBackColor = False
        '
        'CHKBOX_6
        '
        Me.CHKBOX_6.AutoSize = True
        Me.CHKBOX_6.BackColor = System.Drawing.Color.Fuchsia
        Me.CHKBOX_6.ForeColor = System.Drawing.Color.White
        Me.CHKBOX_6.Location = New System.Drawing.Point(386, 312)
        Me.CHKBOX_6.Name = "CHKBOX_6"
        Me.CHKBOX_6.Size = New System.Drawing.Size(35, 17)
        Me.CHKBOX_6.TabIndex = 1194
        Me.CHKBOX_6.Text = "-6"
        Me.CHKBOX_6.UseVisualStyleBackColor = False
        '
        'CHKBOX_5
        '
        Me.CHKBOX_5.AutoSize = True
        Me.CHKBOX_5.BackColor = System.Drawing.Color.Black
        Me.CHKBOX_5.ForeColor = System.Drawing.Color.White
        Me.CHKBOX_5.Location = New System.Drawing.Point(331, 312)
        Me.CHKBOX_5.Name = "CHKBOX_5"
        Me.CHKBOX_5.Size = New System.Drawing.Size(35, 17)
        Me.CHKBOX_5.TabIndex = 1193
        Me.CHKBOX_5.Text = "-5"
        Me.CHKBOX_5.UseVisualStyleBackColor = False
        '
        'CHKBOX_8
        '
        Me.CHKBOX_8.AutoSize = True
        Me.CHKBOX_8.BackColor = System.Drawing.Color.Navy
        Me.CHKBOX_8.ForeColor = System.Drawing.Color.White
        Me.CHKBOX_8.Location = New System.Drawing.Point(496, 312)
        Me.CHKBOX_8.Name = "CHKBOX_8"
        Me.CHKBOX_8.Size = New System.Drawing.Size(35, 17)
        Me.CHKBOX_8.TabIndex = 1196
        Me.CHKBOX_8.Text = "-8"
        Me.CHKBOX_8.UseVisualStyleBackColor = False
        '
        'CHKBOX_7
        '
        Me.CHKBOX_7.AutoSize = True
        Me.CHKBOX_7.BackColor = System.Drawing.Color.SlateBlue
        Me.CHKBOX_7.ForeColor = System.Drawing.Color.White
        Me.CHKBOX_7.Location = New System.Drawing.Point(441, 312)
        Me.CHKBOX_7.Name = "CHKBOX_7"
        Me.CHKBOX_7.Size = New System.Drawing.Size(35, 17)
        Me.CHKBOX_7.TabIndex = 1195
        Me.CHKBOX_7.Text = "-7"
        Me.CHKBOX_7.UseVisualStyleBackColor = False
        '
        'CHKBOX_10
        '
        Me.CHKBOX_10.AutoSize = True
        Me.CHKBOX_10.BackColor = System.Drawing.Color.BlueViolet
        Me.CHKBOX_10.ForeColor = System.Drawing.Color.White
        Me.CHKBOX_10.Location = New System.Drawing.Point(606, 312)
        Me.CHKBOX_10.Name = "CHKBOX_10"
        Me.CHKBOX_10.Size = New System.Drawing.Size(41, 17)
        Me.CHKBOX_10.TabIndex = 1198
        Me.CHKBOX_10.Text = "-10"
        Me.CHKBOX_10.UseVisualStyleBackColor = False
        '
        'CHKBOX_9
        '
        Me.CHKBOX_9.AutoSize = True
        Me.CHKBOX_9.BackColor = System.Drawing.Color.DarkGreen
        Me.CHKBOX_9.ForeColor = System.Drawing.Color.White
        Me.CHKBOX_9.Location = New System.Drawing.Point(551, 312)
        Me.CHKBOX_9.Name = "CHKBOX_9"
        Me.CHKBOX_9.Size = New System.Drawing.Size(35, 17)
        Me.CHKBOX_9.TabIndex = 1197
        Me.CHKBOX_9.Text = "-9"
        Me.CHKBOX_9.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(460, 12)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 15)
        Me.Label2.TabIndex = 1200
        Me.Label2.Text = "Índice de Curvas"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CMBBOX_Indice
        '
        Me.CMBBOX_Indice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBBOX_Indice.FormattingEnabled = True
        Me.CMBBOX_Indice.Location = New System.Drawing.Point(559, 9)
        Me.CMBBOX_Indice.Name = "CMBBOX_Indice"
        Me.CMBBOX_Indice.Size = New System.Drawing.Size(84, 21)
        Me.CMBBOX_Indice.TabIndex = 1201
        '
        'FRM_Curvas_Dosagem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1018, 740)
        Me.Controls.Add(Me.CMBBOX_Indice)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CHKBOX_10)
        Me.Controls.Add(Me.CHKBOX_9)
        Me.Controls.Add(Me.CHKBOX_8)
        Me.Controls.Add(Me.CHKBOX_7)
        Me.Controls.Add(Me.CHKBOX_6)
        Me.Controls.Add(Me.CHKBOX_5)
        Me.Controls.Add(Me.CHKBOX_4)
        Me.Controls.Add(Me.CHKBOX_3)
        Me.Controls.Add(Me.CHKBOX_2)
        Me.Controls.Add(Me.CHKBOX_1)
        Me.Controls.Add(Me.GRAF_Dosados)
        Me.Controls.Add(Me.BTN_Calcular)
        Me.Controls.Add(Me.LTVW_Curvas)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TXT_Minutos)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TXT_Litros)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FRM_Curvas_Dosagem"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Curvas de dosagem"
        CType(Me.GRAF_Dosados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TXT_Litros As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents TXT_Minutos As TextBox
    Friend WithEvents LTVW_Curvas As ListView
    Friend WithEvents BTN_Calcular As Button
    Friend WithEvents GRAF_Dosados As DataVisualization.Charting.Chart
    Friend WithEvents CHKBOX_1 As CheckBox
    Friend WithEvents CHKBOX_2 As CheckBox
    Friend WithEvents CHKBOX_4 As CheckBox
    Friend WithEvents CHKBOX_3 As CheckBox
    Friend WithEvents CHKBOX_6 As CheckBox
    Friend WithEvents CHKBOX_5 As CheckBox
    Friend WithEvents CHKBOX_8 As CheckBox
    Friend WithEvents CHKBOX_7 As CheckBox
    Friend WithEvents CHKBOX_10 As CheckBox
    Friend WithEvents CHKBOX_9 As CheckBox
    Friend WithEvents Label2 As Label
    Friend WithEvents CMBBOX_Indice As ComboBox
End Class

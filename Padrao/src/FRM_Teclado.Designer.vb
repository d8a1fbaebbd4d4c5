<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Teclado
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Teclado))
        Me.Txt_Teclado = New System.Windows.Forms.TextBox()
        Me.Btn_Ponto = New System.Windows.Forms.Button()
        Me.Btn_Virgula = New System.Windows.Forms.Button()
        Me.Btn_0 = New System.Windows.Forms.Button()
        Me.Btn_Alfa = New System.Windows.Forms.Button()
        Me.Btn_8 = New System.Windows.Forms.Button()
        Me.Btn_Del_Numero = New System.Windows.Forms.Button()
        Me.Btn_7 = New System.Windows.Forms.Button()
        Me.Btn_9 = New System.Windows.Forms.Button()
        Me.Btn_5 = New System.Windows.Forms.Button()
        Me.Btn_Negativo = New System.Windows.Forms.Button()
        Me.Btn_4 = New System.Windows.Forms.Button()
        Me.Btn_6 = New System.Windows.Forms.Button()
        Me.Btn_2 = New System.Windows.Forms.Button()
        Me.Btn_Back_Numero = New System.Windows.Forms.Button()
        Me.Btn_1 = New System.Windows.Forms.Button()
        Me.Btn_3 = New System.Windows.Forms.Button()
        Me.Btn_Virgula_Alfa = New System.Windows.Forms.Button()
        Me.Btn_Back_Alfa = New System.Windows.Forms.Button()
        Me.Btn_Del_Alfa = New System.Windows.Forms.Button()
        Me.Btn_SPC = New System.Windows.Forms.Button()
        Me.Btn_Aa = New System.Windows.Forms.Button()
        Me.Btn_N = New System.Windows.Forms.Button()
        Me.Btn_B = New System.Windows.Forms.Button()
        Me.Btn_M = New System.Windows.Forms.Button()
        Me.Btn_X = New System.Windows.Forms.Button()
        Me.Btn_V = New System.Windows.Forms.Button()
        Me.Btn_Z = New System.Windows.Forms.Button()
        Me.Btn_C = New System.Windows.Forms.Button()
        Me.Btn_Ç = New System.Windows.Forms.Button()
        Me.Btn_L = New System.Windows.Forms.Button()
        Me.Btn_H = New System.Windows.Forms.Button()
        Me.Btn_K = New System.Windows.Forms.Button()
        Me.Btn_G = New System.Windows.Forms.Button()
        Me.Btn_J = New System.Windows.Forms.Button()
        Me.Btn_S = New System.Windows.Forms.Button()
        Me.Btn_F = New System.Windows.Forms.Button()
        Me.Btn_A = New System.Windows.Forms.Button()
        Me.Btn_D = New System.Windows.Forms.Button()
        Me.Btn_P = New System.Windows.Forms.Button()
        Me.Btn_O = New System.Windows.Forms.Button()
        Me.Btn_Sair_Alfa = New System.Windows.Forms.Button()
        Me.Btn_Y = New System.Windows.Forms.Button()
        Me.Btn_I = New System.Windows.Forms.Button()
        Me.Btn_T = New System.Windows.Forms.Button()
        Me.Btn_U = New System.Windows.Forms.Button()
        Me.Btn_W = New System.Windows.Forms.Button()
        Me.Btn_R = New System.Windows.Forms.Button()
        Me.Btn_Q = New System.Windows.Forms.Button()
        Me.Btn_E = New System.Windows.Forms.Button()
        Me.Timer_Txt_Selecionado = New System.Windows.Forms.Timer(Me.components)
        Me.Btn_Negativo_Positivo = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Txt_Teclado
        '
        Me.Txt_Teclado.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Txt_Teclado.Location = New System.Drawing.Point(262, 4)
        Me.Txt_Teclado.Name = "Txt_Teclado"
        Me.Txt_Teclado.Size = New System.Drawing.Size(12, 20)
        Me.Txt_Teclado.TabIndex = 1239
        Me.Txt_Teclado.Visible = False
        '
        'Btn_Ponto
        '
        Me.Btn_Ponto.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Ponto.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Ponto.Location = New System.Drawing.Point(134, 126)
        Me.Btn_Ponto.Name = "Btn_Ponto"
        Me.Btn_Ponto.Size = New System.Drawing.Size(65, 40)
        Me.Btn_Ponto.TabIndex = 1238
        Me.Btn_Ponto.Text = "."
        Me.Btn_Ponto.UseVisualStyleBackColor = True
        '
        'Btn_Virgula
        '
        Me.Btn_Virgula.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Virgula.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Virgula.Location = New System.Drawing.Point(68, 126)
        Me.Btn_Virgula.Name = "Btn_Virgula"
        Me.Btn_Virgula.Size = New System.Drawing.Size(65, 40)
        Me.Btn_Virgula.TabIndex = 1236
        Me.Btn_Virgula.Text = ","
        Me.Btn_Virgula.UseVisualStyleBackColor = True
        '
        'Btn_0
        '
        Me.Btn_0.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_0.Location = New System.Drawing.Point(2, 126)
        Me.Btn_0.Name = "Btn_0"
        Me.Btn_0.Size = New System.Drawing.Size(65, 40)
        Me.Btn_0.TabIndex = 1235
        Me.Btn_0.Text = "0"
        Me.Btn_0.UseVisualStyleBackColor = True
        '
        'Btn_Alfa
        '
        Me.Btn_Alfa.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Alfa.ForeColor = System.Drawing.Color.Black
        Me.Btn_Alfa.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Alfa.Location = New System.Drawing.Point(200, 126)
        Me.Btn_Alfa.Name = "Btn_Alfa"
        Me.Btn_Alfa.Size = New System.Drawing.Size(65, 40)
        Me.Btn_Alfa.TabIndex = 1237
        Me.Btn_Alfa.Text = "abc" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "123"
        Me.Btn_Alfa.UseVisualStyleBackColor = True
        '
        'Btn_8
        '
        Me.Btn_8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_8.Location = New System.Drawing.Point(68, 85)
        Me.Btn_8.Name = "Btn_8"
        Me.Btn_8.Size = New System.Drawing.Size(65, 40)
        Me.Btn_8.TabIndex = 1232
        Me.Btn_8.Text = "8"
        Me.Btn_8.UseVisualStyleBackColor = True
        '
        'Btn_Del_Numero
        '
        Me.Btn_Del_Numero.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Del_Numero.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Del_Numero.Location = New System.Drawing.Point(200, 85)
        Me.Btn_Del_Numero.Name = "Btn_Del_Numero"
        Me.Btn_Del_Numero.Size = New System.Drawing.Size(65, 40)
        Me.Btn_Del_Numero.TabIndex = 1234
        Me.Btn_Del_Numero.Text = "Del"
        Me.Btn_Del_Numero.UseVisualStyleBackColor = True
        '
        'Btn_7
        '
        Me.Btn_7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_7.Location = New System.Drawing.Point(2, 85)
        Me.Btn_7.Name = "Btn_7"
        Me.Btn_7.Size = New System.Drawing.Size(65, 40)
        Me.Btn_7.TabIndex = 1231
        Me.Btn_7.Text = "7"
        Me.Btn_7.UseVisualStyleBackColor = True
        '
        'Btn_9
        '
        Me.Btn_9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_9.Location = New System.Drawing.Point(134, 85)
        Me.Btn_9.Name = "Btn_9"
        Me.Btn_9.Size = New System.Drawing.Size(65, 40)
        Me.Btn_9.TabIndex = 1233
        Me.Btn_9.Text = "9"
        Me.Btn_9.UseVisualStyleBackColor = True
        '
        'Btn_5
        '
        Me.Btn_5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_5.Location = New System.Drawing.Point(68, 44)
        Me.Btn_5.Name = "Btn_5"
        Me.Btn_5.Size = New System.Drawing.Size(65, 40)
        Me.Btn_5.TabIndex = 1228
        Me.Btn_5.Text = "5"
        Me.Btn_5.UseVisualStyleBackColor = True
        '
        'Btn_Negativo
        '
        Me.Btn_Negativo.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Negativo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Negativo.Location = New System.Drawing.Point(794, 126)
        Me.Btn_Negativo.Name = "Btn_Negativo"
        Me.Btn_Negativo.Size = New System.Drawing.Size(65, 40)
        Me.Btn_Negativo.TabIndex = 1230
        Me.Btn_Negativo.Text = "-"
        Me.Btn_Negativo.UseVisualStyleBackColor = True
        '
        'Btn_4
        '
        Me.Btn_4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_4.Location = New System.Drawing.Point(2, 44)
        Me.Btn_4.Name = "Btn_4"
        Me.Btn_4.Size = New System.Drawing.Size(65, 40)
        Me.Btn_4.TabIndex = 1227
        Me.Btn_4.Text = "4"
        Me.Btn_4.UseVisualStyleBackColor = True
        '
        'Btn_6
        '
        Me.Btn_6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_6.Location = New System.Drawing.Point(134, 44)
        Me.Btn_6.Name = "Btn_6"
        Me.Btn_6.Size = New System.Drawing.Size(65, 40)
        Me.Btn_6.TabIndex = 1229
        Me.Btn_6.Text = "6"
        Me.Btn_6.UseVisualStyleBackColor = True
        '
        'Btn_2
        '
        Me.Btn_2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_2.Location = New System.Drawing.Point(68, 3)
        Me.Btn_2.Name = "Btn_2"
        Me.Btn_2.Size = New System.Drawing.Size(65, 40)
        Me.Btn_2.TabIndex = 1224
        Me.Btn_2.Text = "2"
        Me.Btn_2.UseVisualStyleBackColor = True
        '
        'Btn_Back_Numero
        '
        Me.Btn_Back_Numero.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Back_Numero.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Back_Numero.Location = New System.Drawing.Point(200, 3)
        Me.Btn_Back_Numero.Name = "Btn_Back_Numero"
        Me.Btn_Back_Numero.Size = New System.Drawing.Size(65, 40)
        Me.Btn_Back_Numero.TabIndex = 1226
        Me.Btn_Back_Numero.Text = "<<"
        Me.Btn_Back_Numero.UseVisualStyleBackColor = True
        '
        'Btn_1
        '
        Me.Btn_1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_1.Location = New System.Drawing.Point(2, 3)
        Me.Btn_1.Name = "Btn_1"
        Me.Btn_1.Size = New System.Drawing.Size(65, 40)
        Me.Btn_1.TabIndex = 1223
        Me.Btn_1.Text = "1"
        Me.Btn_1.UseVisualStyleBackColor = True
        '
        'Btn_3
        '
        Me.Btn_3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_3.Location = New System.Drawing.Point(134, 3)
        Me.Btn_3.Name = "Btn_3"
        Me.Btn_3.Size = New System.Drawing.Size(65, 40)
        Me.Btn_3.TabIndex = 1225
        Me.Btn_3.Text = "3"
        Me.Btn_3.UseVisualStyleBackColor = True
        '
        'Btn_Virgula_Alfa
        '
        Me.Btn_Virgula_Alfa.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Virgula_Alfa.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Virgula_Alfa.Location = New System.Drawing.Point(728, 85)
        Me.Btn_Virgula_Alfa.Name = "Btn_Virgula_Alfa"
        Me.Btn_Virgula_Alfa.Size = New System.Drawing.Size(65, 40)
        Me.Btn_Virgula_Alfa.TabIndex = 1272
        Me.Btn_Virgula_Alfa.Text = ","
        Me.Btn_Virgula_Alfa.UseVisualStyleBackColor = True
        '
        'Btn_Back_Alfa
        '
        Me.Btn_Back_Alfa.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Back_Alfa.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Back_Alfa.Location = New System.Drawing.Point(794, 85)
        Me.Btn_Back_Alfa.Name = "Btn_Back_Alfa"
        Me.Btn_Back_Alfa.Size = New System.Drawing.Size(65, 40)
        Me.Btn_Back_Alfa.TabIndex = 1271
        Me.Btn_Back_Alfa.Text = "<<"
        Me.Btn_Back_Alfa.UseVisualStyleBackColor = True
        '
        'Btn_Del_Alfa
        '
        Me.Btn_Del_Alfa.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Del_Alfa.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Del_Alfa.Location = New System.Drawing.Point(860, 85)
        Me.Btn_Del_Alfa.Name = "Btn_Del_Alfa"
        Me.Btn_Del_Alfa.Size = New System.Drawing.Size(65, 40)
        Me.Btn_Del_Alfa.TabIndex = 1270
        Me.Btn_Del_Alfa.Text = "Del"
        Me.Btn_Del_Alfa.UseVisualStyleBackColor = True
        '
        'Btn_SPC
        '
        Me.Btn_SPC.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_SPC.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_SPC.Location = New System.Drawing.Point(332, 126)
        Me.Btn_SPC.Name = "Btn_SPC"
        Me.Btn_SPC.Size = New System.Drawing.Size(461, 40)
        Me.Btn_SPC.TabIndex = 1269
        Me.Btn_SPC.Text = "SPC"
        Me.Btn_SPC.UseVisualStyleBackColor = True
        '
        'Btn_Aa
        '
        Me.Btn_Aa.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Aa.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Aa.Location = New System.Drawing.Point(266, 126)
        Me.Btn_Aa.Name = "Btn_Aa"
        Me.Btn_Aa.Size = New System.Drawing.Size(65, 40)
        Me.Btn_Aa.TabIndex = 1268
        Me.Btn_Aa.Text = "Aa"
        Me.Btn_Aa.UseVisualStyleBackColor = True
        '
        'Btn_N
        '
        Me.Btn_N.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_N.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_N.Location = New System.Drawing.Point(596, 85)
        Me.Btn_N.Name = "Btn_N"
        Me.Btn_N.Size = New System.Drawing.Size(65, 40)
        Me.Btn_N.TabIndex = 1266
        Me.Btn_N.Text = "N"
        Me.Btn_N.UseVisualStyleBackColor = True
        '
        'Btn_B
        '
        Me.Btn_B.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_B.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_B.Location = New System.Drawing.Point(530, 85)
        Me.Btn_B.Name = "Btn_B"
        Me.Btn_B.Size = New System.Drawing.Size(65, 40)
        Me.Btn_B.TabIndex = 1265
        Me.Btn_B.Text = "B"
        Me.Btn_B.UseVisualStyleBackColor = True
        '
        'Btn_M
        '
        Me.Btn_M.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_M.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_M.Location = New System.Drawing.Point(662, 85)
        Me.Btn_M.Name = "Btn_M"
        Me.Btn_M.Size = New System.Drawing.Size(65, 40)
        Me.Btn_M.TabIndex = 1267
        Me.Btn_M.Text = "M"
        Me.Btn_M.UseVisualStyleBackColor = True
        '
        'Btn_X
        '
        Me.Btn_X.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_X.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_X.Location = New System.Drawing.Point(332, 85)
        Me.Btn_X.Name = "Btn_X"
        Me.Btn_X.Size = New System.Drawing.Size(65, 40)
        Me.Btn_X.TabIndex = 1262
        Me.Btn_X.Text = "X"
        Me.Btn_X.UseVisualStyleBackColor = True
        '
        'Btn_V
        '
        Me.Btn_V.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_V.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_V.Location = New System.Drawing.Point(464, 85)
        Me.Btn_V.Name = "Btn_V"
        Me.Btn_V.Size = New System.Drawing.Size(65, 40)
        Me.Btn_V.TabIndex = 1264
        Me.Btn_V.Text = "V"
        Me.Btn_V.UseVisualStyleBackColor = True
        '
        'Btn_Z
        '
        Me.Btn_Z.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Z.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Z.Location = New System.Drawing.Point(266, 85)
        Me.Btn_Z.Name = "Btn_Z"
        Me.Btn_Z.Size = New System.Drawing.Size(65, 40)
        Me.Btn_Z.TabIndex = 1261
        Me.Btn_Z.Text = "Z"
        Me.Btn_Z.UseVisualStyleBackColor = True
        '
        'Btn_C
        '
        Me.Btn_C.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_C.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_C.Location = New System.Drawing.Point(398, 85)
        Me.Btn_C.Name = "Btn_C"
        Me.Btn_C.Size = New System.Drawing.Size(65, 40)
        Me.Btn_C.TabIndex = 1263
        Me.Btn_C.Text = "C"
        Me.Btn_C.UseVisualStyleBackColor = True
        '
        'Btn_Ç
        '
        Me.Btn_Ç.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Ç.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Ç.Location = New System.Drawing.Point(860, 44)
        Me.Btn_Ç.Name = "Btn_Ç"
        Me.Btn_Ç.Size = New System.Drawing.Size(65, 40)
        Me.Btn_Ç.TabIndex = 1260
        Me.Btn_Ç.Text = "Ç"
        Me.Btn_Ç.UseVisualStyleBackColor = True
        '
        'Btn_L
        '
        Me.Btn_L.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_L.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_L.Location = New System.Drawing.Point(794, 44)
        Me.Btn_L.Name = "Btn_L"
        Me.Btn_L.Size = New System.Drawing.Size(65, 40)
        Me.Btn_L.TabIndex = 1259
        Me.Btn_L.Text = "L"
        Me.Btn_L.UseVisualStyleBackColor = True
        '
        'Btn_H
        '
        Me.Btn_H.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_H.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_H.Location = New System.Drawing.Point(596, 44)
        Me.Btn_H.Name = "Btn_H"
        Me.Btn_H.Size = New System.Drawing.Size(65, 40)
        Me.Btn_H.TabIndex = 1256
        Me.Btn_H.Text = "H"
        Me.Btn_H.UseVisualStyleBackColor = True
        '
        'Btn_K
        '
        Me.Btn_K.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_K.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_K.Location = New System.Drawing.Point(728, 44)
        Me.Btn_K.Name = "Btn_K"
        Me.Btn_K.Size = New System.Drawing.Size(65, 40)
        Me.Btn_K.TabIndex = 1258
        Me.Btn_K.Text = "K"
        Me.Btn_K.UseVisualStyleBackColor = True
        '
        'Btn_G
        '
        Me.Btn_G.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_G.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_G.Location = New System.Drawing.Point(530, 44)
        Me.Btn_G.Name = "Btn_G"
        Me.Btn_G.Size = New System.Drawing.Size(65, 40)
        Me.Btn_G.TabIndex = 1255
        Me.Btn_G.Text = "G"
        Me.Btn_G.UseVisualStyleBackColor = True
        '
        'Btn_J
        '
        Me.Btn_J.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_J.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_J.Location = New System.Drawing.Point(662, 44)
        Me.Btn_J.Name = "Btn_J"
        Me.Btn_J.Size = New System.Drawing.Size(65, 40)
        Me.Btn_J.TabIndex = 1257
        Me.Btn_J.Text = "J"
        Me.Btn_J.UseVisualStyleBackColor = True
        '
        'Btn_S
        '
        Me.Btn_S.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_S.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_S.Location = New System.Drawing.Point(332, 44)
        Me.Btn_S.Name = "Btn_S"
        Me.Btn_S.Size = New System.Drawing.Size(65, 40)
        Me.Btn_S.TabIndex = 1252
        Me.Btn_S.Text = "S"
        Me.Btn_S.UseVisualStyleBackColor = True
        '
        'Btn_F
        '
        Me.Btn_F.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_F.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_F.Location = New System.Drawing.Point(464, 44)
        Me.Btn_F.Name = "Btn_F"
        Me.Btn_F.Size = New System.Drawing.Size(65, 40)
        Me.Btn_F.TabIndex = 1254
        Me.Btn_F.Text = "F"
        Me.Btn_F.UseVisualStyleBackColor = True
        '
        'Btn_A
        '
        Me.Btn_A.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_A.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_A.Location = New System.Drawing.Point(266, 44)
        Me.Btn_A.Name = "Btn_A"
        Me.Btn_A.Size = New System.Drawing.Size(65, 40)
        Me.Btn_A.TabIndex = 1251
        Me.Btn_A.Text = "A"
        Me.Btn_A.UseVisualStyleBackColor = True
        '
        'Btn_D
        '
        Me.Btn_D.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_D.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_D.Location = New System.Drawing.Point(398, 44)
        Me.Btn_D.Name = "Btn_D"
        Me.Btn_D.Size = New System.Drawing.Size(65, 40)
        Me.Btn_D.TabIndex = 1253
        Me.Btn_D.Text = "D"
        Me.Btn_D.UseVisualStyleBackColor = True
        '
        'Btn_P
        '
        Me.Btn_P.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_P.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_P.Location = New System.Drawing.Point(860, 3)
        Me.Btn_P.Name = "Btn_P"
        Me.Btn_P.Size = New System.Drawing.Size(65, 40)
        Me.Btn_P.TabIndex = 1250
        Me.Btn_P.Text = "P"
        Me.Btn_P.UseVisualStyleBackColor = True
        '
        'Btn_O
        '
        Me.Btn_O.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_O.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_O.Location = New System.Drawing.Point(794, 3)
        Me.Btn_O.Name = "Btn_O"
        Me.Btn_O.Size = New System.Drawing.Size(65, 40)
        Me.Btn_O.TabIndex = 1249
        Me.Btn_O.Text = "O"
        Me.Btn_O.UseVisualStyleBackColor = True
        '
        'Btn_Sair_Alfa
        '
        Me.Btn_Sair_Alfa.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Sair_Alfa.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Sair_Alfa.Location = New System.Drawing.Point(860, 126)
        Me.Btn_Sair_Alfa.Name = "Btn_Sair_Alfa"
        Me.Btn_Sair_Alfa.Size = New System.Drawing.Size(65, 40)
        Me.Btn_Sair_Alfa.TabIndex = 1248
        Me.Btn_Sair_Alfa.Text = "123"
        Me.Btn_Sair_Alfa.UseVisualStyleBackColor = True
        '
        'Btn_Y
        '
        Me.Btn_Y.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Y.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Y.Location = New System.Drawing.Point(596, 3)
        Me.Btn_Y.Name = "Btn_Y"
        Me.Btn_Y.Size = New System.Drawing.Size(65, 40)
        Me.Btn_Y.TabIndex = 1245
        Me.Btn_Y.Text = "Y"
        Me.Btn_Y.UseVisualStyleBackColor = True
        '
        'Btn_I
        '
        Me.Btn_I.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_I.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_I.Location = New System.Drawing.Point(728, 3)
        Me.Btn_I.Name = "Btn_I"
        Me.Btn_I.Size = New System.Drawing.Size(65, 40)
        Me.Btn_I.TabIndex = 1247
        Me.Btn_I.Text = "I"
        Me.Btn_I.UseVisualStyleBackColor = True
        '
        'Btn_T
        '
        Me.Btn_T.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_T.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_T.Location = New System.Drawing.Point(530, 3)
        Me.Btn_T.Name = "Btn_T"
        Me.Btn_T.Size = New System.Drawing.Size(65, 40)
        Me.Btn_T.TabIndex = 1244
        Me.Btn_T.Text = "T"
        Me.Btn_T.UseVisualStyleBackColor = True
        '
        'Btn_U
        '
        Me.Btn_U.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_U.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_U.Location = New System.Drawing.Point(662, 3)
        Me.Btn_U.Name = "Btn_U"
        Me.Btn_U.Size = New System.Drawing.Size(65, 40)
        Me.Btn_U.TabIndex = 1246
        Me.Btn_U.Text = "U"
        Me.Btn_U.UseVisualStyleBackColor = True
        '
        'Btn_W
        '
        Me.Btn_W.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_W.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_W.Location = New System.Drawing.Point(332, 3)
        Me.Btn_W.Name = "Btn_W"
        Me.Btn_W.Size = New System.Drawing.Size(65, 40)
        Me.Btn_W.TabIndex = 1241
        Me.Btn_W.Text = "W"
        Me.Btn_W.UseVisualStyleBackColor = True
        '
        'Btn_R
        '
        Me.Btn_R.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_R.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_R.Location = New System.Drawing.Point(464, 3)
        Me.Btn_R.Name = "Btn_R"
        Me.Btn_R.Size = New System.Drawing.Size(65, 40)
        Me.Btn_R.TabIndex = 1243
        Me.Btn_R.Text = "R"
        Me.Btn_R.UseVisualStyleBackColor = True
        '
        'Btn_Q
        '
        Me.Btn_Q.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Q.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Q.Location = New System.Drawing.Point(266, 3)
        Me.Btn_Q.Name = "Btn_Q"
        Me.Btn_Q.Size = New System.Drawing.Size(65, 40)
        Me.Btn_Q.TabIndex = 1240
        Me.Btn_Q.Text = "Q"
        Me.Btn_Q.UseVisualStyleBackColor = True
        '
        'Btn_E
        '
        Me.Btn_E.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_E.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_E.Location = New System.Drawing.Point(398, 3)
        Me.Btn_E.Name = "Btn_E"
        Me.Btn_E.Size = New System.Drawing.Size(65, 40)
        Me.Btn_E.TabIndex = 1242
        Me.Btn_E.Text = "E"
        Me.Btn_E.UseVisualStyleBackColor = True
        '
        'Timer_Txt_Selecionado
        '
        Me.Timer_Txt_Selecionado.Enabled = True
        '
        'Btn_Negativo_Positivo
        '
        Me.Btn_Negativo_Positivo.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Negativo_Positivo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Negativo_Positivo.Location = New System.Drawing.Point(200, 44)
        Me.Btn_Negativo_Positivo.Name = "Btn_Negativo_Positivo"
        Me.Btn_Negativo_Positivo.Size = New System.Drawing.Size(65, 40)
        Me.Btn_Negativo_Positivo.TabIndex = 1273
        Me.Btn_Negativo_Positivo.Text = "+/-"
        Me.Btn_Negativo_Positivo.UseVisualStyleBackColor = True
        '
        'FRM_Teclado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(925, 169)
        Me.Controls.Add(Me.Btn_Negativo_Positivo)
        Me.Controls.Add(Me.Btn_Virgula_Alfa)
        Me.Controls.Add(Me.Btn_Back_Alfa)
        Me.Controls.Add(Me.Btn_Del_Alfa)
        Me.Controls.Add(Me.Btn_SPC)
        Me.Controls.Add(Me.Btn_Aa)
        Me.Controls.Add(Me.Btn_N)
        Me.Controls.Add(Me.Btn_B)
        Me.Controls.Add(Me.Btn_M)
        Me.Controls.Add(Me.Btn_X)
        Me.Controls.Add(Me.Btn_V)
        Me.Controls.Add(Me.Btn_Z)
        Me.Controls.Add(Me.Btn_C)
        Me.Controls.Add(Me.Btn_Ç)
        Me.Controls.Add(Me.Btn_L)
        Me.Controls.Add(Me.Btn_H)
        Me.Controls.Add(Me.Btn_K)
        Me.Controls.Add(Me.Btn_G)
        Me.Controls.Add(Me.Btn_J)
        Me.Controls.Add(Me.Btn_S)
        Me.Controls.Add(Me.Btn_F)
        Me.Controls.Add(Me.Btn_A)
        Me.Controls.Add(Me.Btn_D)
        Me.Controls.Add(Me.Btn_P)
        Me.Controls.Add(Me.Btn_O)
        Me.Controls.Add(Me.Btn_Sair_Alfa)
        Me.Controls.Add(Me.Btn_Y)
        Me.Controls.Add(Me.Btn_I)
        Me.Controls.Add(Me.Btn_T)
        Me.Controls.Add(Me.Btn_U)
        Me.Controls.Add(Me.Btn_W)
        Me.Controls.Add(Me.Btn_R)
        Me.Controls.Add(Me.Btn_Q)
        Me.Controls.Add(Me.Btn_E)
        Me.Controls.Add(Me.Txt_Teclado)
        Me.Controls.Add(Me.Btn_Ponto)
        Me.Controls.Add(Me.Btn_Virgula)
        Me.Controls.Add(Me.Btn_0)
        Me.Controls.Add(Me.Btn_Alfa)
        Me.Controls.Add(Me.Btn_8)
        Me.Controls.Add(Me.Btn_Del_Numero)
        Me.Controls.Add(Me.Btn_7)
        Me.Controls.Add(Me.Btn_9)
        Me.Controls.Add(Me.Btn_5)
        Me.Controls.Add(Me.Btn_Negativo)
        Me.Controls.Add(Me.Btn_4)
        Me.Controls.Add(Me.Btn_6)
        Me.Controls.Add(Me.Btn_2)
        Me.Controls.Add(Me.Btn_Back_Numero)
        Me.Controls.Add(Me.Btn_1)
        Me.Controls.Add(Me.Btn_3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_Teclado"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LORROZA - Automação"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Txt_Teclado As TextBox
    Friend WithEvents Btn_Ponto As Button
    Friend WithEvents Btn_Virgula As Button
    Friend WithEvents Btn_0 As Button
    Friend WithEvents Btn_Alfa As Button
    Friend WithEvents Btn_8 As Button
    Friend WithEvents Btn_Del_Numero As Button
    Friend WithEvents Btn_7 As Button
    Friend WithEvents Btn_9 As Button
    Friend WithEvents Btn_5 As Button
    Friend WithEvents Btn_Negativo As Button
    Friend WithEvents Btn_4 As Button
    Friend WithEvents Btn_6 As Button
    Friend WithEvents Btn_2 As Button
    Friend WithEvents Btn_Back_Numero As Button
    Friend WithEvents Btn_1 As Button
    Friend WithEvents Btn_3 As Button
    Friend WithEvents Btn_Virgula_Alfa As Button
    Friend WithEvents Btn_Back_Alfa As Button
    Friend WithEvents Btn_Del_Alfa As Button
    Friend WithEvents Btn_SPC As Button
    Friend WithEvents Btn_Aa As Button
    Friend WithEvents Btn_N As Button
    Friend WithEvents Btn_B As Button
    Friend WithEvents Btn_M As Button
    Friend WithEvents Btn_X As Button
    Friend WithEvents Btn_V As Button
    Friend WithEvents Btn_Z As Button
    Friend WithEvents Btn_C As Button
    Friend WithEvents Btn_Ç As Button
    Friend WithEvents Btn_L As Button
    Friend WithEvents Btn_H As Button
    Friend WithEvents Btn_K As Button
    Friend WithEvents Btn_G As Button
    Friend WithEvents Btn_J As Button
    Friend WithEvents Btn_S As Button
    Friend WithEvents Btn_F As Button
    Friend WithEvents Btn_A As Button
    Friend WithEvents Btn_D As Button
    Friend WithEvents Btn_P As Button
    Friend WithEvents Btn_O As Button
    Friend WithEvents Btn_Sair_Alfa As Button
    Friend WithEvents Btn_Y As Button
    Friend WithEvents Btn_I As Button
    Friend WithEvents Btn_T As Button
    Friend WithEvents Btn_U As Button
    Friend WithEvents Btn_W As Button
    Friend WithEvents Btn_R As Button
    Friend WithEvents Btn_Q As Button
    Friend WithEvents Btn_E As Button
    Friend WithEvents Timer_Txt_Selecionado As Timer
    Friend WithEvents Btn_Negativo_Positivo As Button
End Class

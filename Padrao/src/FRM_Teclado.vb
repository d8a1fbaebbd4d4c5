' Implements an on-screen keyboard form that types into whichever text control was last focused on
' another form of the application. A timer polls the active form and stores its focused TextBox,
' MaskedTextBox or ComboBox in Txt_Selecionado. Every key handler then edits that shared target's
' Text. Clicking a key activates this form, and the timer skips itself, so the target stays the
' control that had focus before the click. Width switches between 282 and 943 for a narrow and a
' wide layout, and Minusculas sets the letter case that the letter handlers type.
Imports System.Windows.Forms
Imports System.Drawing

Public Class FRM_Teclado
#Region "Variaveis"
    ''' <summary>
    ''' Target of every key press. It is public, so other code can point the keyboard at a control
    ''' directly; the timer overwrites it on its next qualifying tick.
    ''' </summary>
    Public Txt_Selecionado As Control
    Dim currentForm As Form
    Dim Sql As String = String.Empty
    ''' <summary>
    ''' Holds only the message of the last exception caught in the timer tick. It is never shown or
    ''' rethrown.
    ''' </summary>
    Dim Erro_Teclado As String = String.Empty
    ''' <summary>
    ''' False by default, so letters are typed in upper case until Btn_Aa is pressed.
    ''' </summary>
    Dim Minusculas As Boolean
#End Region

#Region "id's"
    Private Sub Frm_Teclado_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Until the timer sees another form's text control, keys type into this form's own
        ' Txt_Teclado, so Txt_Selecionado is never Nothing when a key is clicked.
        Txt_Selecionado = Txt_Teclado
        ' 282 is the narrow width that Btn_Alfa and Btn_Sair_Alfa also return to.
        Me.Width = 282
        Me.Height = 205
        Me.Location = New Point(10, 500)
    End Sub

    ''' <summary>
    ''' Polls rather than handling focus events, so a control focused on another form becomes the
    ''' target within one timer interval.
    ''' </summary>
    Private Sub Timer_Txt_Selecionado_Tick(sender As Object, e As EventArgs) Handles Timer_Txt_Selecionado.Tick
        Try
            currentForm = Form.ActiveForm

            ' Form.ActiveForm is Nothing when no form of this application has focus, and the
            ' target is then left unchanged.
            If currentForm Is Nothing Then
                Exit Sub
            End If

            ' Skipping the keyboard itself is what keeps the previous target, because clicking a
            ' key makes this form the active one.
            If (currentForm.Name) = "FRM_Teclado" Then
                Exit Sub
            End If

            ' GetType.Name is the runtime class name, so a class derived from TextBox has its own
            ' name and is not picked. A focused control of any other type leaves the target as it
            ' was. If ActiveControl is Nothing, this line throws and the Catch below absorbs it.
            If (currentForm.ActiveControl.GetType.Name = "TextBox") Or (currentForm.ActiveControl.GetType.Name = "MaskedTextBox") Or (currentForm.ActiveControl.GetType.Name = "ComboBox") Then
                Txt_Selecionado = currentForm.ActiveControl
            End If
        Catch ex As Exception
            ' Errors are swallowed so that one bad tick does not stop the following ones.
            Erro_Teclado = ex.Message
        End Try
    End Sub

#Region "Arame Do Teclado"
    ''' <summary>
    ''' Each key appends its character to the end of Text, whatever the caret position or selection
    ''' in the target control.
    ''' </summary>
    Private Sub Btn_1_Click(sender As Object, e As EventArgs) Handles Btn_1.Click
        Txt_Selecionado.Text += "1"
    End Sub

    Private Sub Btn_2_Click(sender As Object, e As EventArgs) Handles Btn_2.Click
        Txt_Selecionado.Text += "2"
    End Sub

    Private Sub Btn_3_Click(sender As Object, e As EventArgs) Handles Btn_3.Click
        Txt_Selecionado.Text += "3"
    End Sub

    Private Sub Btn_4_Click(sender As Object, e As EventArgs) Handles Btn_4.Click
        Txt_Selecionado.Text += "4"
    End Sub

    Private Sub Btn_5_Click(sender As Object, e As EventArgs) Handles Btn_5.Click
        Txt_Selecionado.Text += "5"
    End Sub

    Private Sub Btn_6_Click(sender As Object, e As EventArgs) Handles Btn_6.Click
        Txt_Selecionado.Text += "6"
    End Sub

    Private Sub Btn_7_Click(sender As Object, e As EventArgs) Handles Btn_7.Click
        Txt_Selecionado.Text += "7"
    End Sub

    Private Sub Btn_8_Click(sender As Object, e As EventArgs) Handles Btn_8.Click
        Txt_Selecionado.Text += "8"
    End Sub

    Private Sub Btn_9_Click(sender As Object, e As EventArgs) Handles Btn_9.Click
        Txt_Selecionado.Text += "9"
    End Sub

    Private Sub Btn_0_Click(sender As Object, e As EventArgs) Handles Btn_0.Click
        Txt_Selecionado.Text += "0"
    End Sub

    Private Sub Btn_Virgula_Click(sender As Object, e As EventArgs) Handles Btn_Virgula.Click
        Txt_Selecionado.Text += ","
    End Sub

    Private Sub Btn_Ponto_Click(sender As Object, e As EventArgs) Handles Btn_Ponto.Click
        Txt_Selecionado.Text += "."
    End Sub

    Private Sub Btn_Negativo_Click(sender As Object, e As EventArgs) Handles Btn_Negativo.Click
        Txt_Selecionado.Text += "-"
    End Sub

    ''' <summary>
    ''' Clears the whole field, not one character.
    ''' </summary>
    Private Sub Btn_Del_Numero_Click(sender As Object, e As EventArgs) Handles Btn_Del_Numero.Click
        Txt_Selecionado.Text = ""
    End Sub

    ''' <summary>
    ''' Backspace always removes the last character, e.g. "123" has length 3, so Substring(0, 2)
    ''' gives "12".
    ''' </summary>
    Private Sub Btn_Back_Numero_Click(sender As Object, e As EventArgs) Handles Btn_Back_Numero.Click
        ' The empty check prevents Substring(0, -1), which would throw on an empty field.
        If Not Txt_Selecionado.Text = "" Then
            Dim Contador = Txt_Selecionado.Text.Length
            Contador -= 1
            Txt_Selecionado.Text = Txt_Selecionado.Text.Substring(0, Contador)
        End If
    End Sub


    ''' <summary>
    ''' Toggles between the two widths. Any other width, such as one left by a manual resize, goes
    ''' to 943.
    ''' </summary>
    Private Sub Btn_Alfa_Click(sender As Object, e As EventArgs) Handles Btn_Alfa.Click
        If Me.Width = 943 Then
            Me.Width = 282
        Else
            Me.Width = 943
        End If
    End Sub

    Private Sub Btn_Negativo_Positivo_Click(sender As Object, e As EventArgs) Handles Btn_Negativo_Positivo.Click
        ' Val reads only a dot as the decimal separator, so commas are turned into dots first. Dots
        ' before the last comma are group separators and are dropped. For example, "12,5" and "12.5"
        ' give 12.5, and "1.234,5" gives 1234.5.
        Dim Texto As String = Txt_Selecionado.Text
        ' Val stops at the first character it cannot read, so trailing text after the number is
        ' ignored in Valor.
        If Texto.LastIndexOf(",") > Texto.LastIndexOf(".") Then Texto = Texto.Replace(".", "")
        Dim Valor = Val(Texto.Replace(",", "."))
        ' The check runs on the original text, not the converted one. Text that is not numeric is
        ' left unchanged, even when Val has read a number from its start.
        If IsNumeric(Txt_Selecionado.Text) Then
            ' The Double is turned back into a string with the current culture, e.g. "12,5"
            ' becomes -12.5 and "-3" becomes 3, so the separator shown may differ from what was
            ' typed.
            Txt_Selecionado.Text = (Valor * -1)
        End If
    End Sub
#End Region

#Region "Letras"
    ''' <summary>
    ''' Each letter handler types the lower-case form when Minusculas is True and the upper-case
    ''' form otherwise. Btn_Aa keeps the button captions in step with this flag.
    ''' </summary>
    Private Sub Btn_Q_Click(sender As Object, e As EventArgs) Handles Btn_Q.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "q"
        Else
            Txt_Selecionado.Text += "Q"
        End If
    End Sub

    Private Sub Btn_W_Click(sender As Object, e As EventArgs) Handles Btn_W.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "w"
        Else
            Txt_Selecionado.Text += "W"
        End If
    End Sub

    Private Sub Btn_E_Click(sender As Object, e As EventArgs) Handles Btn_E.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "e"
        Else
            Txt_Selecionado.Text += "E"
        End If
    End Sub

    Private Sub Btn_R_Click(sender As Object, e As EventArgs) Handles Btn_R.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "r"
        Else
            Txt_Selecionado.Text += "R"
        End If
    End Sub

    Private Sub Btn_T_Click(sender As Object, e As EventArgs) Handles Btn_T.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "t"
        Else
            Txt_Selecionado.Text += "T"
        End If
    End Sub

    Private Sub Btn_Y_Click(sender As Object, e As EventArgs) Handles Btn_Y.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "y"
        Else
            Txt_Selecionado.Text += "Y"
        End If
    End Sub

    Private Sub Btn_U_Click(sender As Object, e As EventArgs) Handles Btn_U.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "u"
        Else
            Txt_Selecionado.Text += "U"
        End If
    End Sub

    Private Sub Btn_I_Click(sender As Object, e As EventArgs) Handles Btn_I.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "i"
        Else
            Txt_Selecionado.Text += "I"
        End If
    End Sub

    Private Sub Btn_O_Click(sender As Object, e As EventArgs) Handles Btn_O.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "o"
        Else
            Txt_Selecionado.Text += "O"
        End If
    End Sub

    Private Sub Btn_P_Click(sender As Object, e As EventArgs) Handles Btn_P.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "p"
        Else
            Txt_Selecionado.Text += "P"
        End If
    End Sub

    Private Sub Btn_A_Click(sender As Object, e As EventArgs) Handles Btn_A.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "a"
        Else
            Txt_Selecionado.Text += "A"
        End If
    End Sub

    Private Sub Btn_S_Click(sender As Object, e As EventArgs) Handles Btn_S.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "s"
        Else
            Txt_Selecionado.Text += "S"
        End If
    End Sub

    Private Sub Btn_D_Click(sender As Object, e As EventArgs) Handles Btn_D.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "d"
        Else
            Txt_Selecionado.Text += "D"
        End If
    End Sub

    Private Sub Btn_F_Click(sender As Object, e As EventArgs) Handles Btn_F.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "f"
        Else
            Txt_Selecionado.Text += "F"
        End If
    End Sub

    Private Sub Btn_G_Click(sender As Object, e As EventArgs) Handles Btn_G.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "g"
        Else
            Txt_Selecionado.Text += "G"
        End If
    End Sub

    Private Sub Btn_H_Click(sender As Object, e As EventArgs) Handles Btn_H.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "h"
        Else
            Txt_Selecionado.Text += "H"
        End If
    End Sub

    Private Sub Btn_J_Click(sender As Object, e As EventArgs) Handles Btn_J.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "j"
        Else
            Txt_Selecionado.Text += "J"
        End If
    End Sub

    Private Sub Btn_K_Click(sender As Object, e As EventArgs) Handles Btn_K.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "k"
        Else
            Txt_Selecionado.Text += "K"
        End If
    End Sub

    Private Sub Btn_L_Click(sender As Object, e As EventArgs) Handles Btn_L.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "l"
        Else
            Txt_Selecionado.Text += "L"
        End If
    End Sub

    Private Sub Btn_Ç_Click(sender As Object, e As EventArgs) Handles Btn_Ç.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "ç"
        Else
            Txt_Selecionado.Text += "Ç"
        End If
    End Sub

    Private Sub Btn_Z_Click(sender As Object, e As EventArgs) Handles Btn_Z.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "z"
        Else
            Txt_Selecionado.Text += "Z"
        End If
    End Sub

    Private Sub Btn_X_Click(sender As Object, e As EventArgs) Handles Btn_X.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "x"
        Else
            Txt_Selecionado.Text += "X"
        End If
    End Sub

    Private Sub Btn_C_Click(sender As Object, e As EventArgs) Handles Btn_C.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "c"
        Else
            Txt_Selecionado.Text += "C"
        End If
    End Sub

    Private Sub Btn_V_Click(sender As Object, e As EventArgs) Handles Btn_V.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "v"
        Else
            Txt_Selecionado.Text += "V"
        End If
    End Sub

    Private Sub Btn_B_Click(sender As Object, e As EventArgs) Handles Btn_B.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "b"
        Else
            Txt_Selecionado.Text += "B"
        End If
    End Sub

    Private Sub Btn_N_Click(sender As Object, e As EventArgs) Handles Btn_N.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "n"
        Else
            Txt_Selecionado.Text += "N"
        End If
    End Sub

    Private Sub Btn_M_Click(sender As Object, e As EventArgs) Handles Btn_M.Click
        If Minusculas = True Then
            Txt_Selecionado.Text += "m"
        Else
            Txt_Selecionado.Text += "M"
        End If
    End Sub

    ''' <summary>
    ''' Appends a comma like Btn_Virgula, for use in the wide layout.
    ''' </summary>
    Private Sub Btn_Virgula_Alfa_Click(sender As Object, e As EventArgs) Handles Btn_Virgula_Alfa.Click
        Txt_Selecionado.Text += ","
    End Sub

    Private Sub Btn_Del_Alfa_Click(sender As Object, e As EventArgs) Handles Btn_Del_Alfa.Click
        Txt_Selecionado.Text = ""
    End Sub

    ''' <summary>
    ''' Appends one space character.
    ''' </summary>
    Private Sub Btn_SPC_Click(sender As Object, e As EventArgs) Handles Btn_SPC.Click
        Txt_Selecionado.Text += " "
    End Sub

    ''' <summary>
    ''' Same last-character removal as Btn_Back_Numero, with the same empty-field guard.
    ''' </summary>
    Private Sub Btn_Back_Alfa_Click(sender As Object, e As EventArgs) Handles Btn_Back_Alfa.Click
        If Not Txt_Selecionado.Text = "" Then
            Dim Contador = Txt_Selecionado.Text.Length
            Contador -= 1
            Txt_Selecionado.Text = Txt_Selecionado.Text.Substring(0, Contador)
        End If
    End Sub

    ''' <summary>
    ''' Only narrows the form back to 282 and does not close or hide it.
    ''' </summary>
    Private Sub Btn_Sair_Alfa_Click(sender As Object, e As EventArgs) Handles Btn_Sair_Alfa.Click
        Me.Width = 282
    End Sub

    ''' <summary>
    ''' Flips Minusculas and relabels each of the 27 letter buttons, Ç included, so every caption
    ''' shows the case its handler will type next. The flag and the captions change together and
    ''' must be kept in step when a key is added.
    ''' </summary>
    Private Sub Btn_Aa_Click(sender As Object, e As EventArgs) Handles Btn_Aa.Click
        If Minusculas = True Then
            Minusculas = False
            Btn_Q.Text = "Q"
            Btn_W.Text = "W"
            Btn_E.Text = "E"
            Btn_R.Text = "R"
            Btn_T.Text = "T"
            Btn_Y.Text = "Y"
            Btn_U.Text = "U"
            Btn_I.Text = "I"
            Btn_O.Text = "O"
            Btn_P.Text = "P"
            Btn_A.Text = "A"
            Btn_S.Text = "S"
            Btn_D.Text = "D"
            Btn_F.Text = "F"
            Btn_G.Text = "G"
            Btn_H.Text = "H"
            Btn_J.Text = "J"
            Btn_K.Text = "K"
            Btn_L.Text = "L"
            Btn_Ç.Text = "Ç"
            Btn_Z.Text = "Z"
            Btn_X.Text = "X"
            Btn_C.Text = "C"
            Btn_V.Text = "V"
            Btn_B.Text = "B"
            Btn_N.Text = "N"
            Btn_M.Text = "M"
        Else
            Minusculas = True
            Btn_Q.Text = "q"
            Btn_W.Text = "w"
            Btn_E.Text = "e"
            Btn_R.Text = "r"
            Btn_T.Text = "t"
            Btn_Y.Text = "y"
            Btn_U.Text = "u"
            Btn_I.Text = "i"
            Btn_O.Text = "o"
            Btn_P.Text = "p"
            Btn_A.Text = "a"
            Btn_S.Text = "s"
            Btn_D.Text = "d"
            Btn_F.Text = "f"
            Btn_G.Text = "g"
            Btn_H.Text = "h"
            Btn_J.Text = "j"
            Btn_K.Text = "k"
            Btn_L.Text = "l"
            Btn_Ç.Text = "ç"
            Btn_Z.Text = "z"
            Btn_X.Text = "x"
            Btn_C.Text = "c"
            Btn_V.Text = "v"
            Btn_B.Text = "b"
            Btn_N.Text = "n"
            Btn_M.Text = "m"
        End If

    End Sub

#End Region
#End Region
End Class

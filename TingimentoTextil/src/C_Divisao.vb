''' <summary>
''' Steps a division selector through states 0 up to the count in Config_Varchar(11), shows the
''' current state on button 10 and sets outputs 63 and 111–114 to match. Each time Triger_Divisao is
''' set, the state advances by one and wraps back to 0. A trigger is thrown away while the cycle is
''' on or the delayed pump minimum-level flag is set. A count of 0 hides the button.
''' </summary>
Public Class C_Divisao
    Public Quant_Divisoes As Integer
    Public N_Divisao As Integer
    Public Triger_Divisao As Boolean

    Dim Sql As String
    Dim Erro As String

    Sub SDivisao()


        ' The trigger is cleared here, before it is read, so a press made while running is lost
        ' rather than held for later.
        If PUBLICA.CICLO_STATUS_LIGADO = True Or PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado = True Then
            Triger_Divisao = False
        End If

        ' The trigger is one-shot: the pass that sees it also clears it, so each set moves the
        ' state by exactly one.
        If Triger_Divisao = True Then
            Triger_Divisao = False
            N_Divisao += 1

        End If

        ' With a count of 3 the sequence is 0,1,2,3,0. With a count of 0, any increment drops
        ' straight back to 0.
        If N_Divisao > Val(Config_Varchar(11)) Then
            N_Divisao = 0
        End If

        ' When the button is hidden, N_Divisao stays 0, so Case 0 keeps all five outputs at 1.
        If Val(Config_Varchar(11)) = 0 Then
            BTN_Geral(10).Visible = False
        Else
            BTN_Geral(10).Visible = True
        End If

        ' A value above 5 matches no case, so the button and outputs keep whatever an earlier pass
        ' set.
        Select Case N_Divisao

            ' State 0 turns all five outputs on.
            Case 0
                With BTN_Geral(10)
                    .BackColor = Color.Green
                    .ForeColor = Color.White
                    .Text = Config_Varchar(12)
                End With

                SD_PROJETO(63) = 1
                SD_PROJETO(111) = 1
                SD_PROJETO(112) = 1
                SD_PROJETO(113) = 1
                SD_PROJETO(114) = 1

            Case 1
                With BTN_Geral(10)
                    .BackColor = Color.Navy
                    .ForeColor = Color.White
                    .Text = Config_Varchar(13)
                End With

                SD_PROJETO(63) = 0
                SD_PROJETO(111) = 0
                SD_PROJETO(112) = 0
                SD_PROJETO(113) = 0
                SD_PROJETO(114) = 0

            ' From state 2 onward, output 63 is on and each step adds one more output: 111 in
            ' state 3, 112 in state 4, 113 in state 5. Output 114 is on only in state 0.
            Case 2
                With BTN_Geral(10)
                    .BackColor = Color.Red
                    .ForeColor = Color.White
                    .Text = Config_Varchar(14)
                End With

                SD_PROJETO(63) = 1
                SD_PROJETO(111) = 0
                SD_PROJETO(112) = 0
                SD_PROJETO(113) = 0
                SD_PROJETO(114) = 0

            Case 3
                With BTN_Geral(10)
                    .BackColor = Color.Brown
                    .ForeColor = Color.White
                    .Text = Config_Varchar(15)
                End With

                SD_PROJETO(63) = 1
                SD_PROJETO(111) = 1
                SD_PROJETO(112) = 0
                SD_PROJETO(113) = 0
                SD_PROJETO(114) = 0

            Case 4
                With BTN_Geral(10)
                    .BackColor = Color.Orange
                    .ForeColor = Color.Black
                    .Text = Config_Varchar(16)
                End With

                SD_PROJETO(63) = 1
                SD_PROJETO(111) = 1
                SD_PROJETO(112) = 1
                SD_PROJETO(113) = 0
                SD_PROJETO(114) = 0

            Case 5
                With BTN_Geral(10)
                    .BackColor = Color.Yellow
                    .ForeColor = Color.Black
                    .Text = Config_Varchar(17)
                End With

                SD_PROJETO(63) = 1
                SD_PROJETO(111) = 1
                SD_PROJETO(112) = 1
                SD_PROJETO(113) = 1
                SD_PROJETO(114) = 0

        End Select

    End Sub


End Class

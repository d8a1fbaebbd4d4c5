''' <summary>
''' Heats straight to a target. The step ends once the temperature stays within the Config_Int(Graus_Tolerancia_Pula_Passo)
''' margin of the target for Config_Int(Retardo_Pula_Passo) seconds.
''' </summary>
Public Class C_Aquece_Direto

    ''' <summary>
    ''' Counts how long the temperature has stayed inside the margin; Zerar and Parar restart that
    ''' wait whenever heating is off or the temperature drops below the margin.
    ''' </summary>
    Dim lcont_Pula_Passo As New Padrao.FB_Contador(False)

    Dim Sql As String
    Dim Erro As String

    Public Sub SAquece_Direto()
        If PUBLICA.OPERACAO_Aquecer = False Then
            lcont_Pula_Passo.Zerar()
            lcont_Pula_Passo.Parar()
            Exit Sub
        End If

        ' Only the lower side is checked: with a target of 90 and a margin of 2, the wait starts
        ' from 88 up, and any reading above the target counts too.
        If PUBLICA.Maquina_Graus_Atual >= PUBLICA.Operacao_Aquece_Direto_Graus - Config_Int(Graus_Tolerancia_Pula_Passo) Then
            lcont_Pula_Passo.Iniciar()
            If lcont_Pula_Passo.Segundos >= Config_Int(Retardo_Pula_Passo) Then
                Try
                    Sql = "UPDATE tbplc_programa SET Boole_7=1 Where Int_4 = ? AND Varchar_17 = 'AQUECIMENTO DIRETO'"
                    Dim Cmd As New ADODB.Command
                    Cmd.ActiveConnection = BD_Tint.oConn
                    Cmd.CommandText = Sql
                    Cmd.Parameters.Append(Cmd.CreateParameter("Int_4", ADODB.DataTypeEnum.adInteger, ADODB.ParameterDirectionEnum.adParamInput, 0, PUBLICA.Passo_Atual))
                    Cmd.Execute()

                    ' These flags change only after the update succeeds; on failure heating stays
                    ' on, so the next call retries the update.
                    PUBLICA.OPERACAO_Aquecer = False
                    PUBLICA.Maquina_Graus_Set_Point = PUBLICA.Operacao_Aquece_Direto_Graus
                    PUBLICA.Operacao_Aquece_Direto_Graus = 0

                    IHM.Preenche_Trw_Carregado = True

                Catch ex As Exception

                    Erro = ex.Message
                End Try

            End If
        Else
            lcont_Pula_Passo.Zerar()
            lcont_Pula_Passo.Parar()
            Exit Sub

        End If
    End Sub

End Class

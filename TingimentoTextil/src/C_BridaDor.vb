' Mirrors the machine's cycle state into the table tbconvidados over the ADODB connection
' BD_Bridador.oConn, and reads remote confirmation flags back from it. SBridaDor is the entry
' point. With the cycle off it writes a reset row. With the cycle on it opens the connection,
' handles confirmations, writes the status string, runs both doser routines and then writes the
' step and cycle flags. The doser routines use the Memoria_ fields as edge detectors, so each
' write happens once per transition rather than on every call, and every UPDATE has no WHERE
' clause, so it applies to all rows.
Imports System.Windows.Forms.DataVisualization
Imports ADODB
Imports Padrao

Public Class C_BridaDor
    ''' <summary>
    ''' Times how long doser 1's panel stays hidden while a doser 1 operation is active;
    ''' SConfirma_Remota uses it to raise Apaga_Confirma.
    ''' </summary>
    Private lcont_Confirma As FB_Contador
    Private Sql As String
    ''' <summary>
    ''' Holds the message of the last caught exception; each Catch in the class overwrites it, and
    ''' nothing else is done with the error.
    ''' </summary>
    Private Erro As String

    ''' <summary>
    ''' Three elements, indexes 0 to 2, filled from Boole_1 and Boole_2 by SConfirma_Remota and set
    ''' to False if that read throws.
    ''' </summary>
    Public Confirma_Envio(2) As Boolean
    ''' <summary>
    ''' Three Bytes filled from Int_1 and Int_2 by SConfirma_Remota and cleared to 0 if that read
    ''' throws.
    ''' </summary>
    Public Modo_Confirma(2) As Byte
    ''' <summary>
    ''' Set from outside this class; when True, the next SConfirma_Remota clears the four
    ''' confirmation columns and sets it back to False.
    ''' </summary>
    Public Dosador_Confirmado As Boolean

    ''' <summary>
    ''' The Grupo flags let a product group be written once per rising edge; the Espelho flags let
    ''' the confirmation text be written once per falling edge.
    ''' </summary>
    Dim Memoria_Grupo_Dosador_1 As Boolean
    Dim Memoria_Espelho_Enche_Dosador_1 As Boolean
    Dim Memoria_Espelho_Recirculo_Dosador_1 As Boolean
    Dim Memoria_Espelho_Enche_Dosador_2 As Boolean
    Dim Memoria_Espelho_Recirculo_Dosador_2 As Boolean
    Dim Memoria_Grupo_Dosador_2 As Boolean

    Dim Memoria_Recirculo_Grupo_Dosador_1 As Boolean
    Dim Memoria_Recirculo_Grupo_Dosador_2 As Boolean

    ''' <summary>
    ''' True only on the call in which the hidden-panel counter passed 4.
    ''' </summary>
    Dim Apaga_Confirma As Boolean

    Public Sub New()
        lcont_Confirma = New FB_Contador(False)
    End Sub

    ''' <summary>
    ''' Binds the ? placeholders in order to Valores, so their count and order must match. Each
    ''' value is a varchar input sized to its length with a minimum of 1, so "12" gets size 2, and
    ''' an empty or Nothing value, sent as "", gets size 1 rather than 0.
    ''' </summary>
    Private Sub SExecuta_Sql(ByVal Comando As String, ByVal ParamArray Valores() As String)
        Dim Cmd As New ADODB.Command
        Cmd.ActiveConnection = BD_Bridador.oConn
        Cmd.CommandText = Comando
        For Each Valor As String In Valores
            Cmd.Parameters.Append(Cmd.CreateParameter(, DataTypeEnum.adVarChar, ParameterDirectionEnum.adParamInput, Math.Max(1, Len(Valor)), If(Valor, "")))
        Next
        Cmd.Execute()
    End Sub

    Public Sub SBridaDor()
        Try
            ' With the cycle off, this branch clears the product groups and the Grupo memories, so
            ' the next cycle writes its groups again on the first visible panel. It writes a reset
            ' row that keeps only the current alarms and a new timestamp.
            If PUBLICA.CICLO_STATUS_LIGADO = False Then
                Memoria_Grupo_Dosador_1 = False
                Memoria_Grupo_Dosador_2 = False
                Memoria_Recirculo_Grupo_Dosador_1 = False
                Memoria_Recirculo_Grupo_Dosador_2 = False
                PUBLICA.Operacoes_Ativas = "0"
                PUBLICA.Dosador_1_Grupo_De_Produtos = "0"
                PUBLICA.Dosador_2_Grupo_De_Produtos = "0"
                PUBLICA.Dosador_1_Recirculo_Grupo_De_Produtos = "0"
                PUBLICA.Dosador_2_Recirculo_Grupo_De_Produtos = "0"
                Memoria_Grupo_Dosador_1 = False
                Memoria_Grupo_Dosador_2 = False
                Memoria_Recirculo_Grupo_Dosador_1 = False
                Memoria_Recirculo_Grupo_Dosador_2 = False

                Sql = "UPDATE tbconvidados SET"
                Sql &= " Varchar_3 = '0'"
                Sql &= ", Varchar_4 = ?"
                Sql &= ", Varchar_6 = '0'"
                ' Now is concatenated as text in the current culture's date format, not bound as a
                ' parameter.
                Sql &= ", Varchar_7 = '" & Now & "'"
                Sql &= ", Varchar_11 = '0'"
                Sql &= ", Varchar_12 = '0'"
                Sql &= ", Varchar_13 = '0'"
                Sql &= ", Varchar_14 = '0'"
                Sql &= ", Int_1 = 0"
                Sql &= ", Int_2 = 0"
                Sql &= ", Int_3 = 0"
                Sql &= ", Boole_3 = 0"
                Sql &= ", Boole_4 = 0"
                Sql &= ", Boole_5 = 0"
                Sql &= ";"
                SExecuta_Sql(Sql, PUBLICA.Alarmes)
            Else
                ' Opens the connection before any database work in this branch; the cycle-off
                ' branch uses BD_Bridador.oConn as it is.
                Modulo_Banco.SConexao_BD_Bridador_Abre()

                Call SConfirma_Remota()
                Call SStatus()

                Call SDosador_1()
                Call SDosador_2()

                ' Written last, after the doser routines, with the values concatenated straight
                ' into the SQL text.
                Sql = "UPDATE tbconvidados SET"
                Sql &= " Int_3 = " & PUBLICA.Passo_Atual
                Sql &= ", Boole_3 = " & PUBLICA.CICLO_STATUS_LIGADO
                Sql &= ", Boole_4 = " & PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA
                Sql &= ", Boole_5 = " & PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA
                Sql &= ";"
                BD_Bridador.oConn.Execute(Sql)
            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try

        ' Cleared after the Try, so it is reset on every call, even when a step above threw.
        PUBLICA.Atualizando_Gerenciador = False

    End Sub

    Private Sub SDosador_1()
        Try
            ' On the rising edge of the panel, the first visible call writes doser 1's product
            ' group into Varchar_11 and Varchar_13. Later visible calls write nothing until the
            ' panel hides and clears Memoria_Grupo_Dosador_1.
            If IHM.Pn_Dosador1_Visivel Then
                Memoria_Espelho_Enche_Dosador_1 = True
                If Memoria_Grupo_Dosador_1 = False Then
                    Memoria_Grupo_Dosador_1 = True
                    Sql = "UPDATE tbconvidados SET"
                    Sql &= " Varchar_11 = ?"
                    Sql &= ", Varchar_13 = ?"
                    Sql &= ";"
                    SExecuta_Sql(Sql, PUBLICA.Dosador_1_Grupo_De_Produtos, PUBLICA.Dosador_1_Grupo_De_Produtos)
                End If
            Else
                Memoria_Grupo_Dosador_1 = False
            End If

            ' On the falling edge, calls that see visible, visible, hidden behave as follows: the
            ' first writes the group, the second writes nothing, and the third replaces Varchar_13
            ' with the confirmation text. Clearing the mirror flag means a fourth hidden call
            ' writes nothing.
            If IHM.Pn_Dosador1_Visivel = False And Memoria_Espelho_Enche_Dosador_1 Then
                Memoria_Espelho_Enche_Dosador_1 = False
                BD_Bridador.oConn.Execute("UPDATE tbconvidados SET Varchar_13 = 'Dosador 1 confirmado';")
            End If

            ' Recirculation follows the same edge pattern with Varchar_15. Varchar_11 is shared
            ' with the fill group, so whichever of the two writes ran later holds.
            If PUBLICA.OPERACAO_Dosador_1_Recirculo Then
                Memoria_Espelho_Recirculo_Dosador_1 = True
                If Memoria_Recirculo_Grupo_Dosador_1 = False Then
                    Memoria_Recirculo_Grupo_Dosador_1 = True
                    Sql = "UPDATE tbconvidados SET"
                    Sql &= " Varchar_11 = ?"
                    Sql &= ", Varchar_15 = ?"
                    Sql &= ";"
                    SExecuta_Sql(Sql, PUBLICA.Dosador_1_Recirculo_Grupo_De_Produtos, PUBLICA.Dosador_1_Recirculo_Grupo_De_Produtos)
                End If
            Else
                Memoria_Recirculo_Grupo_Dosador_1 = False
            End If

            If PUBLICA.OPERACAO_Dosador_1_Recirculo = False And Memoria_Espelho_Recirculo_Dosador_1 Then
                Memoria_Espelho_Recirculo_Dosador_1 = False
                BD_Bridador.oConn.Execute("UPDATE tbconvidados SET Varchar_15 = 'Dosador 1 confirmado';")
            End If

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    Private Sub SDosador_2()
        Try
            ' Mirrors SDosador_1 for doser 2, using Varchar_12 with Varchar_14 for the fill and
            ' Varchar_16 for recirculation.
            If IHM.Pn_Dosador2_Visivel Then
                Memoria_Espelho_Enche_Dosador_2 = True
                If Memoria_Grupo_Dosador_2 = False Then
                    Memoria_Grupo_Dosador_2 = True
                    Sql = "UPDATE tbconvidados SET"
                    Sql &= " Varchar_12 = ?"
                    Sql &= ", Varchar_14 = ?"
                    Sql &= ";"
                    SExecuta_Sql(Sql, PUBLICA.Dosador_2_Grupo_De_Produtos, PUBLICA.Dosador_2_Grupo_De_Produtos)
                End If
            Else
                Memoria_Grupo_Dosador_2 = False
            End If

            If IHM.Pn_Dosador2_Visivel = False And Memoria_Espelho_Enche_Dosador_2 Then
                Memoria_Espelho_Enche_Dosador_2 = False
                BD_Bridador.oConn.Execute("UPDATE tbconvidados SET Varchar_14 = 'Dosador 2 confirmado';")
            End If

            If PUBLICA.OPERACAO_Dosador_2_Recirculo Then
                Memoria_Espelho_Recirculo_Dosador_2 = True
                If Memoria_Recirculo_Grupo_Dosador_2 = False Then
                    Memoria_Recirculo_Grupo_Dosador_2 = True
                    Sql = "UPDATE tbconvidados SET"
                    Sql &= " Varchar_12 = ?"
                    Sql &= ", Varchar_16 = ?"
                    Sql &= ";"
                    SExecuta_Sql(Sql, PUBLICA.Dosador_2_Recirculo_Grupo_De_Produtos, PUBLICA.Dosador_2_Recirculo_Grupo_De_Produtos)
                End If
            Else
                Memoria_Recirculo_Grupo_Dosador_2 = False
            End If

            If PUBLICA.OPERACAO_Dosador_2_Recirculo = False And Memoria_Espelho_Recirculo_Dosador_2 Then
                Memoria_Espelho_Recirculo_Dosador_2 = False
                BD_Bridador.oConn.Execute("UPDATE tbconvidados SET Varchar_16 = 'Dosador 2 confirmado';")
            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    Private Sub SStatus()
        Try
            Dim SQLString As String
            Dim Par As String
            ' Packs 17 readings into one string separated by "£" and stored in Varchar_5. A reader
            ' splits it by position, so adding or reordering a value shifts every field after it.
            Par = PUBLICA.Maquina_Graus_Set_Point
            Par &= "£" & PUBLICA.Maquina_Graus_Atual
            Par &= "£" & Bomba_RPM_Saida
            Par &= "£" & Molinelo_MPM_Saida(1)
            Par &= "£" & Molinelo_MPM_Saida(2)
            Par &= "£" & PUBLICA.Maquina_Volume_Atual_Litros
            Par &= "£" & PUBLICA.Maquina_Volume_Total_Litros

            Par &= "£" & PUBLICA.Dosador_1_Litros_Atual
            Par &= "£" & PUBLICA.Litros_Atual_Dosador2

            Par &= "£" & PUBLICA.Pressao_Diferencial_Absoluta
            Par &= "£" & PUBLICA.Sentido_Fluxo_DF_FD

            Par &= "£" & RETENTIVOS.Dosador1_SP_Litros
            Par &= "£" & RETENTIVOS.Dosador2_SP_Litros

            Par &= "£" & PUBLICA.Molinelo_1_Mpm_Corda
            Par &= "£" & PUBLICA.Molinelo_2_Mpm_Corda

            Par &= "£" & PUBLICA.Centimetros_Atual_Maquina
            Par &= "£" & PUBLICA.Nivel_Atual_Maquina
            SQLString = "UPDATE tbconvidados SET"
            SQLString &= " Varchar_3 = ?"
            SQLString &= ", Varchar_4 = ?"
            SQLString &= ", Varchar_5 = ?"
            SQLString &= ", Varchar_6 = ?"
            SQLString &= ", Varchar_7 = '" & Now & "'"
            SQLString &= ";"
            ' The parameter order maps Operacoes_Ativas, Alarmes, Par and Partida to Varchar_3
            ' through Varchar_6.
            SExecuta_Sql(SQLString, PUBLICA.Operacoes_Ativas, PUBLICA.Alarmes, Par, PUBLICA.Partida)
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    Private Sub SConfirma_Remota()
        Dim Rs As Recordset = New Recordset

        Dim Consulta As String
        Try
            ' The counter runs while doser 1's panel is hidden and any of its three operations is
            ' active. Each time it passes 4, it is zeroed and Apaga_Confirma is True for that one
            ' call, so the clear below recurs while the condition holds.
            If IHM.Pn_Dosador1_Visivel = False And _
           (PUBLICA.OPERACAO_Dosador_1_Dosagem Or _
            PUBLICA.OPERACAO_Dosador_1_Injecao Or _
            PUBLICA.OPERACAO_Dosador_1_Recirculo) Then
                lcont_Confirma.Iniciar()
                If lcont_Confirma.Segundos > 4 Then
                    lcont_Confirma.Zerar()
                    Apaga_Confirma = True
                Else
                    Apaga_Confirma = False
                End If
            Else
                ' Any other state stops and zeroes the counter, so the count must pass 4 in one
                ' unbroken stretch.
                lcont_Confirma.Parar()
                lcont_Confirma.Zerar()
                Apaga_Confirma = False
            End If

            ' Clears the confirmation columns when a doser was marked confirmed or the
            ' hidden-panel counter fired. Dosador_Confirmado is then reset so it acts only once.
            If Dosador_Confirmado Or
            Apaga_Confirma Then

                Consulta = "UPDATE tbconvidados SET Boole_1 = 0, Boole_2 = 0, Int_1 = 0, Int_2 = 0;"
                BD_Bridador.oConn.Execute(Consulta)
                Dosador_Confirmado = False
            End If

            If PUBLICA.CICLO_STATUS_LIGADO Then

                ' Fields are read from the current record of the result, which is the first row
                ' returned.
                Consulta = "SELECT Boole_1, Boole_2, Int_1, Int_2 FROM tbconvidados;"
                Rs.Open(Consulta, BD_Bridador.oConn)

                ' Indexes 0 and 1 both come from Boole_1/Int_1, and index 2 from Boole_2/Int_2. An
                ' empty table, a Null, or an Int value outside 0-255 for Byte throws here. The
                ' exception is caught, and both arrays are cleared.
                Confirma_Envio(0) = Rs.Fields("Boole_1").Value
                Confirma_Envio(1) = Rs.Fields("Boole_1").Value
                Confirma_Envio(2) = Rs.Fields("Boole_2").Value

                Modo_Confirma(0) = Rs.Fields("Int_1").Value
                Modo_Confirma(1) = Rs.Fields("Int_1").Value
                Modo_Confirma(2) = Rs.Fields("Int_2").Value

            End If

        Catch ex As Exception
            Erro = ex.Message
            Array.Clear(Confirma_Envio, 0, Confirma_Envio.Length)
            Array.Clear(Modo_Confirma, 0, Modo_Confirma.Length)
        Finally
            ' State is a bit mask, so the open bit is tested with And; the recordset is closed
            ' whether the read succeeded, threw or was skipped.
            If (Rs.State And ObjectStateEnum.adStateOpen) <> 0 Then Rs.Close()
        End Try
    End Sub

End Class

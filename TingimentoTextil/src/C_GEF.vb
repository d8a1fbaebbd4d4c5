''' <summary>
''' Bridges this machine's state and the tbgef table of a local MySQL database. SLe reads four block
''' flags from Varchar_0, SEscreve writes setpoint, temperature, execution state, step, final
''' degrees, a semicolon-separated flag list and a stage label, and SDesbloqueia_GEF resets
''' Varchar_0 to all "False". Each method first calls SBD_Abre, which creates the shared BD_GEF
''' connection on first use and reconnects it when it is not open. SLe and SEscreve act only when
''' one of Config_Boole(34) to (37) is set, and every failure is caught into Erro instead of being
''' raised.
''' </summary>
Public Class C_GEF

    Public Aquece_Bloqueia As Boolean
    Public Descarga_Bloqueia As Boolean
    Public Enche_Maquina_Bloqueia As Boolean
    Public Resfria_Bloqueia As Boolean
    Public SP_GEF As Integer

	Public Graus_Final_GEF As Integer

	Public Aquecendo As Boolean
    Public Resfriando As Boolean

    Private Sql As String
    ''' <summary>
    ''' Holds the message of the last caught exception; a later successful call does not clear it.
    ''' </summary>
    Private Erro As String

    Sub SLe()

        Dim oRs As New ADODB.Recordset
        Dim Cont As Int32
        Dim Palavra() As String
        Dim S As String

        Try

            ' When none of the four settings is on, the block flags keep their previous values.
            If (Config_Boole(34) Or Config_Boole(35) Or Config_Boole(36) Or Config_Boole(37)) Then

                SBD_Abre()

                Sql = "SELECT Varchar_0 FROM tbgef;"

                oRs.Open(Sql, BD_GEF.oConn)

                ' Only the first row returned is read.
                S = oRs.Fields("Varchar_0").Value
                Palavra = Split(S, ";")

                ' The text fields "True"/"False" convert implicitly to Boolean, in the same format
                ' SEscreve and SDesbloqueia_GEF write; fewer than four fields or other text throws
                ' and falls into the Catch.
                Aquece_Bloqueia = Palavra(0)
                Descarga_Bloqueia = Palavra(1)
                Enche_Maquina_Bloqueia = Palavra(2)
                Resfria_Bloqueia = Palavra(3)

            End If

        Catch ex As Exception

            Erro = ex.Message

            ' A failure part-way through still resets all four, so flags assigned before the error
            ' do not survive.
            Aquece_Bloqueia = False
            Descarga_Bloqueia = False
            Enche_Maquina_Bloqueia = False
            Resfria_Bloqueia = False

        Finally

            ' A State of 1 means the recordset is open, so Close runs only if Open succeeded.
            If oRs.State = 1 Then oRs.Close()

        End Try

    End Sub

    Sub SDesbloqueia_GEF()

        Dim Cont As Int32
        Dim S As String

        Try

            SBD_Abre()

            ' Five fields plus 46 from the loop (5 to 50 inclusive) give 51 "False" values, so a
            ' following SLe reads all four blocks as False.
            S = "False"
            S = S & ";False"
            S = S & ";False"
            S = S & ";False"
            S = S & ";False"

            For Cont = 5 To 50
                S = S & ";False"
            Next

            Sql = "UPDATE tbgef SET"
            Sql = Sql & " Varchar_0 = '" & S & "'"
            Sql = Sql & ";"

            ' The UPDATE has no WHERE, so every row of tbgef is changed.
            BD_GEF.oConn.Execute(Sql)

        Catch ex As Exception

            Erro = ex.Message
        End Try

    End Sub

    Sub SEscreve()

        Dim S As String

        Try

            If (Config_Boole(34) Or Config_Boole(35) Or Config_Boole(36) Or Config_Boole(37)) Then

                SBD_Abre()

                ' Booleans are concatenated as "True"/"False" text; fields 0 to 3 are the same
                ' four flags SLe parses back.
                S = Aquece_Bloqueia
                S = S & ";" & Descarga_Bloqueia
                S = S & ";" & Enche_Maquina_Bloqueia
                S = S & ";" & Resfria_Bloqueia
                S = S & ";" & "False" 'tinta preta

                If SD_PROJETO(0) = 1 Then 'Possui enchimento

                    S = S & ";" & "True"

                Else

                    S = S & ";" & "False"

                End If

                If (SD_PROJETO(9) = 1 Or SD_PROJETO(10) = 1 Or SD_PROJETO(11) = 1 Or SD_PROJETO(12) = 1) Then 'Possui refrigeração

                    S = S & ";" & "True"

                Else

                    S = S & ";" & "False"

                End If

                If (SD_PROJETO(5) = 1 Or SD_PROJETO(6) = 1 Or SD_PROJETO(7) = 1 Or SD_PROJETO(8) = 1) Then 'Possui lavagem continua

                    S = S & ";" & "True"

                Else

                    S = S & ";" & "False"

                End If

                If (SD_PROJETO(2) = 1 Or SD_PROJETO(36) = 1) Then 'Possui prainha ou fase manual 1

                    S = S & ";" & "True"

                Else

                    S = S & ";" & "False"

                End If

                S = S & ";" & "False" 'Possui banho de acido

                Dim EstadoAtualUmidade As String
                Dim EstadoAtualExecucao As Integer
                Dim EmLavagemContinua As Boolean

                ' Machine filling also counts as continuous washing in field 12 of the list.
                EmLavagemContinua = PUBLICA.OPERACAO_Enche_Maquina Or PUBLICA.OPERACAO_Lavagem_Continua_Por_Litros Or PUBLICA.OPERACAO_Lavagem_Continua_Por_Tempo

                ' Fields 10 to 14 carry the live operation: heating, discharge, washing, cooling
                ' and a fixed False.
                S = S & ";" & Aquecendo
                S = S & ";" & PUBLICA.OPERACAO_Descarga
                S = S & ";" & EmLavagemContinua
                S = S & ";" & Resfriando
                S = S & ";" & "False" '.PATAMAR

                ' Checked in priority order, so waiting (3) wins over paused (2), which wins over
                ' running (1); otherwise 0.
                If PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA Then

                    EstadoAtualExecucao = 3

                ElseIf PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA Then

                    EstadoAtualExecucao = 2

                ElseIf PUBLICA.CICLO_STATUS_LIGADO Then

                    EstadoAtualExecucao = 1

                Else

                    EstadoAtualExecucao = 0

                End If

				' The first matching operation wins, so if discharge and fill are both set the
				' label is "Descarga".
				If PUBLICA.OPERACAO_Descarga Then

					EstadoAtualUmidade = "Descarga"

				ElseIf PUBLICA.OPERACAO_Enche_Maquina Then

					EstadoAtualUmidade = "Enche Maquina"

				ElseIf (PUBLICA.OPERACAO_Lavagem_Continua_Por_Litros Or PUBLICA.OPERACAO_Lavagem_Continua_Por_Tempo) Then

					EstadoAtualUmidade = "Lavagem Continua"

								ElseIf PUBLICA.OPERACAO_Graus_Por_Tempo_Aquece Then

									EstadoAtualUmidade = "Aquece Graus Tempo"

								ElseIf PUBLICA.OPERACAO_Aquecer Then

									EstadoAtualUmidade = "Aquece Direto"

				ElseIf PUBLICA.OPERACAO_Graus_Por_Tempo_Resfria Then

					EstadoAtualUmidade = "Resfria Graus Tempo"

								ElseIf PUBLICA.OPERACAO_Resfriar Then

									EstadoAtualUmidade = "Resfria Direto"

				ElseIf PUBLICA.OPERACAO_Patamar Then

					EstadoAtualUmidade = "Patamar"

				ElseIf PUBLICA.OPERACAO_Gradiente Then

					If Gradiente.Aquecendo Then

						EstadoAtualUmidade = "Gradiente Aquecendo"

					Else

						EstadoAtualUmidade = "Gradiente Resfriando"

					End If

				Else

					EstadoAtualUmidade = "Irrelevante"

				End If

				Sql = "UPDATE tbgef SET"
				Sql = Sql & " Int_0 = " & SP_GEF
				' The temperature goes as tenths: 85.37 becomes 853.7 and CInt rounds it to 854.
				Sql = Sql & ", Int_1 = " & CInt(PUBLICA.Maquina_Graus_Atual * 10)
				Sql = Sql & ", Int_2 = " & EstadoAtualExecucao
				Sql = Sql & ", Int_3 = " & PUBLICA.Passo_Atual
				Sql = Sql & ", Int_4 = " & Graus_Final_GEF
				Sql = Sql & ", Varchar_1 = '" & S & "'"
				Sql = Sql & ", Varchar_2 = '" & EstadoAtualUmidade & "'"
				Sql = Sql & ";"

                BD_GEF.oConn.Execute(Sql)

            End If

        Catch ex As Exception

            Erro = ex.Message
        End Try

    End Sub

    Private Sub SBD_Abre()

        Try

            ' The first call creates the shared connection object.
            If IsNothing(BD_GEF) Then

                BD_GEF = New Padrao.C_MySql()
                BD_GEF.SConectar("localhost", "tint", False)

            End If

        Catch ex As Exception

            Erro = ex.Message
        End Try

        Try

            ' Reconnects when there is no connection or its State is not 1 (open), so a dropped
            ' link is restored before each query.
            If IsNothing(BD_GEF.oConn) Then

                BD_GEF.SConectar("localhost", "tint", False)

            ElseIf Not BD_GEF.oConn.State = 1 Then

                BD_GEF.SConectar("localhost", "tint", False)

            End If

        Catch ex As Exception

            Erro = ex.Message
        End Try

    End Sub

End Class

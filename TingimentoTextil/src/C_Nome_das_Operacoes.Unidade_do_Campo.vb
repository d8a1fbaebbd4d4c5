' Turns one recipe operation name and its raw field strings into two parallel text arrays: Valor
' holds values and Unidade holds the units or labels that go with them, index by index. The single
' method first blanks both arrays. It then picks a branch by operation name and copies chosen
' fields, usually swapping decimal commas for dots. Flags read from Config_Varchar, Config_Int and
' Config_Boole, together with the water, heating and task arguments, decide which extra labels
' appear. Callers pass arrays long enough for index 5, the highest one written, and failures end
' up in Erro instead of being thrown.
Partial Public Class C_Nome_das_Operacoes
    Public Sub SUnidade_do_Campo(ByVal Operacao As String, ByVal GrausResfrTransbordo As Integer, ByVal Agua_Entrada As Byte, ByVal Circula_Dosadores As Boolean,
                                 ByVal Campo() As String, ByVal GrausDosador1 As Integer, ByVal GrausDosador2 As Integer, ByVal DescargaPressurizada As Boolean,
                                 ByVal Tarefa_Dosador1 As String, ByVal Tarefa_Dosador2 As String, ByVal Tarefa As String, ByVal Agua_Descarga As Byte,
                                 Agua_L_Continua_Entrada As Byte, Agua_L_Continua_Saida As Byte, ByVal Reuso_Antigo As Boolean,
                                 ByRef Valor() As String, ByRef Unidade() As String)
        ' Any exception, such as an index past the end of Campo, Valor or Unidade or a failed
        ' Double.Parse, stops the work and leaves the arrays partly filled.
        Try
            ' Both arrays are cleared over the length of Valor, so Unidade must be at least that
            ' long. Indices a branch does not write stay empty strings, and no branch writes index
            ' 0.
            For X = 0 To Valor.Length - 1
                Valor(X) = ""
                Unidade(X) = ""
            Next
            ' An operation name not listed here leaves both arrays fully blank.
            Select Case Operacao

                Case "ENCHE MAQUINA"
                    ' With the "Malha" setting, Campo(3) chooses how Campo(1) is read. "0" or
                    ' "Volume" gives litres, and "Partida" shows only a label with no value.
                    ' Anything else treats Campo(1) as the bath ratio, e.g. Campo(1)="8,5" gives
                    ' Valor(1)="8.5" and Unidade(1)=": Rel.Banho 1:8.5".
                    If Config_Varchar(0) = "Malha" Then
                        If Campo(3) = "0" Or Campo(3) = "Volume" Then
                            Valor(1) = Campo(1).Replace(",", ".")
                            Unidade(1) = " Litros"
                        ElseIf Campo(3) = "Partida" Then
                            Unidade(1) = "Relação de banho na partida"
                        Else
                            Valor(1) = Campo(1).Replace(",", ".")
                            Unidade(1) = ": Rel.Banho 1:" & Valor(1)
                        End If
                        Valor(3) = Campo(3).Replace(",", ".")
                    Else
                        ' When Config_Int(355) is positive, Campo(5) chooses the unit for
                        ' Campo(2): exactly "Diferencial" gives kgf/cm², and any other text gives
                        ' rpm. Campo(3) and Campo(5) are copied too, so the mode travels with the
                        ' values.
                        If Config_Int(355) > 0 Then
                            Valor(1) = Campo(1).Replace(",", ".")
                            Valor(2) = Campo(2).Replace(",", ".")
                            If Campo(5) = "Diferencial" Then
                                Unidade(2) = " kgf/cm²"
                            Else
                                Unidade(2) = " rpm"
                            End If
                            Valor(3) = Campo(3).Replace(",", ".")
                            Valor(5) = Campo(5).Replace(",", ".")
                        Else
                            ' Otherwise only a non-empty Campo(3) is shown, as a fill level.
                            If Campo(3) <> "" Then
                                Valor(3) = Campo(3)
                                Unidade(3) = " - NIVEL DE ENCHIMENTO"
                            End If
                        End If

                    End If

                    ' Runs after the branches above, so it replaces any kgf/cm² or rpm label they
                    ' put in Unidade(2). Agua_Entrada is a Byte, so 0 and 1 both give water 1, and
                    ' 4 through 255 give water 4.
                    Select Case Agua_Entrada
                        Case <= 1
                            Unidade(2) = "Água 1"
                        Case 2
                            Unidade(2) = "Água 2"
                        Case 3
                            Unidade(2) = "Água 3"
                        Case >= 4
                            Unidade(2) = "Água 4"
                    End Select

                    ' Reuse forces water 2 whatever Agua_Entrada says.
                    If Reuso_Antigo = True Then
                        Unidade(2) = "Água 2"
                    End If

                Case "DESCARGA MAQUINA"
                    ' Same mapping as the fill, but the label goes into Unidade(1).
                    Select Case Agua_Descarga
                        Case <= 1
                            Unidade(1) = "Água 1"
                        Case 2
                            Unidade(1) = "Água 2"
                        Case 3
                            Unidade(1) = "Água 3"
                        Case >= 4
                            Unidade(1) = "Água 4"
                    End Select
                    ' Unlike the fill, reuse forces water 2 only when Agua_Descarga is 0. An
                    ' explicit 1 keeps water 1.
                    If Reuso_Antigo = True And Agua_Descarga = 0 Then
                        Unidade(1) = "Água 2"
                    End If
                    ' Unidade(2) stays blank when the drain is not pressurised.
                    If DescargaPressurizada = True Then
                        Unidade(2) = "Descarga Pressurizada"
                    End If

                Case "GRAUS POR TEMPO AQUECE"
                    ' Campo(1) is the target temperature and Campo(2) the time in minutes. Commas
                    ' become dots, so "1,5" shows as "1.5".
                    Valor(1) = Campo(1).Replace(",", ".")
                    Unidade(1) = " °C"
                    Valor(2) = Campo(2).Replace(",", ".")
                    Unidade(2) = " min."

                Case "GRAUS POR TEMPO RESFRIA"
                    Valor(1) = Campo(1).Replace(",", ".")
                    Unidade(1) = " °C"
                    Valor(2) = Campo(2).Replace(",", ".")
                    Unidade(2) = " min."
                    ' The overflow cooling note appears only when Config_Boole(18) is set and
                    ' GrausResfrTransbordo is positive, e.g. 60 gives "Resfria com transbordo em
                    ' 60 °C". The same rule recurs in the gradient, direct cooling and timed
                    ' cooling branches.
                    If Config_Boole(18) = True And GrausResfrTransbordo > 0 Then
                        Valor(3) = ""
                        Unidade(3) = "Resfria com transbordo em " & GrausResfrTransbordo & " °C"
                    End If

                Case "PATAMAR"
                    Valor(1) = Campo(1).Replace(",", ".")
                    Unidade(1) = " °C"
                    Valor(2) = Campo(2).Replace(",", ".")
                    Unidade(2) = " min."

                Case "GRADIENTE"
                    Valor(1) = Campo(1).Replace(",", ".")
                    Unidade(1) = " °C"
                    Valor(2) = Campo(2).Replace(",", ".")
                    Unidade(2) = " °C/min."
                    ' The sign of the raw Campo(2) rate decides the direction. A negative rate
                    ' puts the cooling word in Unidade(3) and may add the overflow note in
                    ' Unidade(4). Zero or a positive rate writes the heating word into Valor(3).
                    ' Campo(2) is a string compared with an Integer, so VB converts it to a number
                    ' for this test.
                    If Campo(2) < 0 Then
                        Unidade(3) = " Resfriar"
                        If Config_Boole(18) = True And GrausResfrTransbordo > 0 Then
                            Unidade(4) = "Resfria com transbordo em " & GrausResfrTransbordo & " °C"
                        End If
                    Else
                        Valor(3) = " Aquecer"
                    End If

                Case "AQUECIMENTO DIRETO"
                    Valor(1) = Campo(1).Replace(",", ".")
                    Unidade(1) = " °C"

                Case "RESFRIAMENTO DIRETO"
                    Valor(1) = Campo(1).Replace(",", ".")
                    Unidade(1) = " °C"
                    If Config_Boole(18) = True And GrausResfrTransbordo > 0 Then
                        Unidade(2) = "Resfria com transbordo em " & GrausResfrTransbordo & " °C"
                    End If

                Case "RESFRIAMENTO POR TEMPO"
                    ' Unlike most branches, the seconds value is copied without comma replacement.
                    Valor(1) = Campo(1)
                    Unidade(1) = " seg."
                    If Config_Boole(18) = True And GrausResfrTransbordo > 0 Then
                        Unidade(2) = "Resfria com transbordo em " & GrausResfrTransbordo & " °C"
                    End If


                Case "LAVAGEM CONTINUA TEMPO"
                    ' The outlet label is built first because every inlet label appends it, e.g.
                    ' inlet 3 with outlet 0 gives "Água E3/S1".
                    Dim Agua_Saida As String = String.Empty
                    Valor(1) = Campo(1).Replace(",", ".")
                    Unidade(1) = " min."
                    Select Case Agua_L_Continua_Saida
                        Case <= 1
                            Agua_Saida = "S1"
                        Case 2
                            Agua_Saida = "S2"
                        Case 3
                            Agua_Saida = "S3"
                        Case >= 4
                            Agua_Saida = "S4"
                    End Select

                    Select Case Agua_L_Continua_Entrada
                        Case <= 1
                            Unidade(2) = "Água E1/" & Agua_Saida
                        Case 2
                            Unidade(2) = "Água E2/" & Agua_Saida
                        Case 3
                            Unidade(2) = "Água E3/" & Agua_Saida
                        Case >= 4
                            Unidade(2) = "Água E4/" & Agua_Saida
                    End Select

                    ' Reuse keeps the chosen outlet but forces inlet 2, e.g. "Água E2/S4".
                    If Reuso_Antigo = True Then
                        Unidade(2) = "Água E2/" & Agua_Saida
                    End If

                Case "LAVAGEM CONTINUA VOLUME"
                    Dim Agua_Saida As String = String.Empty
                    Valor(1) = Campo(1).Replace(",", ".")
                    ' With Config_Boole(40) set, the volume field is read as a bath ratio capped
                    ' at 20. "12,5" becomes 12.5 and shows ": Rel.Banho 1:12.5", while "25" shows
                    ' "Rel.Banho 1:20". The comma is swapped first, so InvariantCulture reads the
                    ' dot as the decimal point. A non-numeric field throws and lands in the Catch.
                    If Config_Boole(40) = True Then
                        If Double.Parse(Valor(1), System.Globalization.CultureInfo.InvariantCulture) <= 20 Then
                            Unidade(1) = ": Rel.Banho 1:" & Valor(1)
                        Else
                            Unidade(1) = "Rel.Banho 1:20"
                        End If
                    Else
                        Unidade(1) = " Litros"
                    End If
                    ' Same outlet and inlet mapping, and the same reuse override, as the timed
                    ' continuous wash.
                    Select Case Agua_L_Continua_Saida
                        Case <= 1
                            Agua_Saida = "S1"
                        Case 2
                            Agua_Saida = "S2"
                        Case 3
                            Agua_Saida = "S3"
                        Case >= 4
                            Agua_Saida = "S4"
                    End Select

                    Select Case Agua_L_Continua_Entrada
                        Case <= 1
                            Unidade(2) = "Água E1/" & Agua_Saida
                        Case 2
                            Unidade(2) = "Água E2/" & Agua_Saida
                        Case 3
                            Unidade(2) = "Água E3/" & Agua_Saida
                        Case >= 4
                            Unidade(2) = "Água E4/" & Agua_Saida
                    End Select

                    If Reuso_Antigo = True Then
                        Unidade(2) = "Água E2/" & Agua_Saida
                    End If

                Case "AQUECE TANQUE AUXILIAR"
                    Valor(1) = Campo(1).Replace(",", ".")
                    Unidade(1) = " °C"

                Case "TANQUE AUXILIAR PARA A MAQUINA"
                    ' Same Config_Int(355) handling as the non-"Malha" machine fill, but with no
                    ' water label applied afterwards, so the kgf/cm² or rpm label in Unidade(2) is
                    ' kept.
                    If Config_Int(355) > 0 Then
                        Valor(1) = Campo(1).Replace(",", ".")
                        Valor(2) = Campo(2).Replace(",", ".")
                        If Campo(5) = "Diferencial" Then
                            Unidade(2) = " kgf/cm²"
                        Else
                            Unidade(2) = " rpm"
                        End If
                        Valor(3) = Campo(3).Replace(",", ".")
                        Valor(5) = Campo(5).Replace(",", ".")
                    Else
                        If Campo(3) <> "" Then
                            Valor(3) = Campo(3)
                            Unidade(3) = " - NIVEL DE ENCHIMENTO"
                        End If
                    End If

                Case "TRANSFERENCIA DOSADOR 1 OU 2 PARA TANQUE AUXILIAR"
                    ' Only the level from Campo(3) is shown, with no unit.
                    Valor(3) = Campo(3).Replace(",", ".")

                Case "ENCHE DOSADOR 1 AGUA FRIA"
                    ' Campo(2) is the product group and is copied as typed. Valor(4) carries the
                    ' task text passed in for dosing tank 1.
                    Valor(1) = Campo(1).Replace(",", ".")
                    Unidade(1) = " Litros"
                    Valor(2) = Campo(2)
                    Unidade(2) = " é o grupo de produtos"
                    ' The heating note needs both a positive target for this dosing tank and a
                    ' positive Config_Int(313).
                    If GrausDosador1 > 0 And Config_Int(313) > 0 Then
                        Unidade(3) = "Aquece a " & GrausDosador1 & " °C"
                    End If
                    Valor(4) = Tarefa_Dosador1
                Case "ENCHE DOSADOR 2 AGUA FRIA"
                    Valor(1) = Campo(1).Replace(",", ".")
                    Unidade(1) = " Litros"
                    Valor(2) = Campo(2)
                    Unidade(2) = " é o grupo de produtos"
                    If GrausDosador2 > 0 And Config_Int(313) > 0 Then
                        Unidade(3) = "Aquece a " & GrausDosador2 & " °C"
                    End If
                    Valor(4) = Tarefa_Dosador2
                Case "ENCHE DOSADOR 1 RETORNO"
                    Valor(1) = Campo(1).Replace(",", ".")
                    Unidade(1) = " Litros"
                    Valor(2) = Campo(2)
                    Unidade(2) = " é o grupo de produtos"
                    Valor(4) = Tarefa_Dosador1
                    ' The heating note is written before the confirmation check. When
                    ' Config_Boole(32) is set, Unidade(3) is replaced by the confirmation label,
                    ' and Campo(3) goes into Valor(3).
                    If GrausDosador1 > 0 And Config_Int(313) > 0 Then
                        Unidade(3) = "Aquece a " & GrausDosador1 & " °C"
                    End If
                    If Config_Boole(32) = True Then
                        Valor(3) = Campo(3)
                        Unidade(3) = " - Confirmação"
                    End If

                Case "ENCHE DOSADOR 2 RETORNO"
                    Valor(1) = Campo(1).Replace(",", ".")
                    Unidade(1) = " Litros"
                    Valor(2) = Campo(2)
                    Unidade(2) = " é o grupo de produtos"
                    Valor(4) = Tarefa_Dosador2
                    ' Mirrors the tank 1 return fill, using GrausDosador2 and Tarefa_Dosador2.
                    If GrausDosador2 > 0 And Config_Int(313) > 0 Then
                        Unidade(3) = "Aquece a " & GrausDosador2 & " °C"
                    End If
                    If Config_Boole(32) = True Then
                        Valor(3) = Campo(3)
                        Unidade(3) = " - Confirmação"
                    End If

                ' One branch serves both dosing tanks: Valor(2) holds minutes and Valor(3) the
                ' curve.
                Case "DOSAGEM DOSADOR 1", "DOSAGEM DOSADOR 2"
                    Valor(2) = Campo(2).Replace(",", ".")
                    Unidade(2) = " min."
                    Valor(3) = Campo(3)
                    Unidade(3) = " Curva"
                    ' The circulation note appears only when Config_Boole(15) is set.
                    ' Circula_Dosadores then picks with or without circulation.
                    If Config_Boole(15) = True Then
                        If Circula_Dosadores = True Then
                            Unidade(4) = "Com circulação"
                        Else
                            Unidade(4) = "Sem circulação"
                        End If
                    End If
                    ' An empty index field defaults to "0,1", which keeps its comma. A supplied
                    ' index is copied as typed.
                    If Campo(5) = "" Then
                        Valor(5) = "0,1"
                    Else
                        Valor(5) = Campo(5)
                    End If

                    Unidade(5) = " Indice"

                Case "RECIRCULO DOSADOR 1"
                    Valor(1) = Campo(1).Replace(",", ".")
                    Unidade(1) = " Litros em baixo"
                    Valor(2) = Campo(2).Replace(",", ".")
                    Unidade(2) = " Litros em cima"
                    ' Valor(3) starts as the Tarefa text. With Config_Boole(32) set, it is
                    ' replaced by Campo(3) under the confirmation label. The product group here
                    ' comes from Campo(4), not Campo(2).
                    Valor(3) = Tarefa
                    Valor(4) = Campo(4)
                    Unidade(4) = " é o grupo de produtos"
                    If Config_Boole(32) = True Then
                        Valor(3) = Campo(3)
                        Unidade(3) = " - Confirmação"
                    End If

                Case "RECIRCULO DOSADOR 2"
                    Valor(1) = Campo(1).Replace(",", ".")
                    Unidade(1) = " Litros em baixo"
                    Valor(2) = Campo(2).Replace(",", ".")
                    Unidade(2) = " Litros em cima"
                    Valor(3) = Tarefa
                    Valor(4) = Campo(4)
                    Unidade(4) = " é o grupo de produtos"
                    If Config_Boole(32) = True Then
                        Valor(3) = Campo(3)
                        Unidade(3) = " - Confirmação"
                    End If

                Case "VAI PARA PASSO"
                    ' Campo(1) is the target step number, and Valor(2) carries the Tarefa text
                    ' alongside it.
                    Valor(1) = Campo(1).Replace(",", ".")
                    Unidade(1) = " = Passo destino"
                    Valor(2) = Tarefa

                Case "VELOCIDADE MOLINELOS INT."
                    Valor(1) = Campo(1).Replace(",", ".")
                    Unidade(1) = " MPM"

                Case "VELOCIDADE BOMBA CIRCULACAO"
                    ' For "Malha" the pump speed is a single rpm value. Other machines depend on
                    ' Config_Boole(2).
                    If Config_Varchar(0) = "Malha" Then
                        Valor(1) = Campo(1).Replace(",", ".")
                        Unidade(1) = " RPM"
                    Else
                        If Config_Boole(2) = True Then
                            ' Campo(3) holds the flow mode text and must match one of the four
                            ' strings exactly; any other text leaves this branch blank.
                            ' Two-direction modes show the direction times from Campo(1) and
                            ' Campo(2) plus a setpoint per direction from Campo(4) and Campo(5).
                            ' Single-direction modes show only Campo(4). Only the two-direction
                            ' kgf/cm² mode swaps commas.
                            If Campo(3) = "D-F/F-D / Kgf/cm²" Then
                                Valor(1) = Campo(1)
                                Unidade(1) = " min. tempo DF"
                                Valor(2) = Campo(2)
                                Unidade(2) = " min. tempo FD"
                                Valor(3) = Campo(3)
                                Valor(4) = Campo(4).Replace(",", ".")
                                Unidade(4) = " kgf/cm2 - Dif.DF"
                                Valor(5) = Campo(5).Replace(",", ".")
                                Unidade(5) = " kgf/cm2 - Dif.FD"
                            ElseIf Campo(3) = "D-F/F-D / RPM" Then
                                Valor(1) = Campo(1)
                                Unidade(1) = " min. tempo DF"
                                Valor(2) = Campo(2)
                                Unidade(2) = " min. tempo FD"
                                Valor(3) = Campo(3)
                                Valor(4) = Campo(4)
                                Unidade(4) = " rpm - DF"
                                Valor(5) = Campo(5)
                                Unidade(5) = " rpm - FD"
                            ElseIf Campo(3) = "D-F / RPM" Or Campo(3) = "F-D / RPM" Then
                                Valor(3) = Campo(3)
                                Valor(4) = Campo(4)
                                Unidade(4) = " rpm"
                            ElseIf Campo(3) = "D-F / Kgf/cm²" Or Campo(3) = "F-D / Kgf/cm²" Then
                                Valor(3) = Campo(3)
                                Valor(4) = Campo(4)
                                Unidade(4) = " Kgf/cm²"
                            End If

                        Else

                            ' Without Config_Boole(2), the two fields are always labelled as rpm
                            ' per direction and no times are shown.
                            Valor(4) = Campo(4)
                            Unidade(4) = " rpm - DF"
                            Valor(5) = Campo(5)
                            Unidade(5) = " rpm - FD"
                        End If
                    End If

                Case "DENTRO-FORA/FORA-DENTRO"
                    ' The direction times and the mode are copied as typed, without comma
                    ' replacement.
                    Valor(1) = Campo(1)
                    Unidade(1) = " min. tempo DF"
                    Valor(2) = Campo(2)
                    Unidade(2) = " min. tempo FD"
                    Valor(3) = Campo(3)

                Case "BUSCA COSTURA"
                    ' Only Campo(1) is shown, with no unit.
                    Valor(1) = Campo(1)
            End Select

        Catch ex As Exception
            ' The message is stored in Erro and not rethrown, so callers learn that the arrays may
            ' be incomplete only by checking Erro.
            Erro = ex.Message
        End Try
    End Sub

End Class

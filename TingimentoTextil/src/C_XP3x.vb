' Exchanges data with a PLC over Modbus TCP through Dll_XP. SLeitura reads registers into a byte
' buffer and unpacks high-byte-first words into the flow count, eight analog inputs and three
' digital words. SEscreve packs a watchdog, eight analog outputs, three digital words, fixed words
' and the flow reset into 21 words and sends them. Reads and writes alternate: each method sets
' its own busy flag, and only the other method clears it after 250 ms, so both must keep being
' called or the exchange stalls.
Imports Padrao
Public Class C_XP3x

    Public Dll_XP As New ModbusTCP.Master
    Private Const Porta As Integer = 502
    Private lcont_Lendo As New FB_Contador(True)
    Private lcont_Escrevendo As New FB_Contador(True)
    Private Rel_Prop As New FUN_Rel_Prop
    Private Analog_Aux As Integer, Analog_Aux2 As Integer
    ''' <summary>
    ''' SLeitura sets Lendo and only SEscreve clears it; Escrevendo works the other way round.
    ''' </summary>
    Public Lendo, Escrevendo As Boolean
    Private Erro As String = String.Empty

    Public Sub SLeitura(ByVal IP As String)

        Dim Lido(100) As Byte, Addr As Integer

        Try

            ' After a write, reads wait 250 ms. Once the flag clears, the read runs in this same
            ' call unless Lendo is still set from the previous read.
            If Escrevendo = True Then
                lcont_Escrevendo.Iniciar()
                If lcont_Escrevendo.MiliSegundos >= 250 Then
                    Escrevendo = False
                    lcont_Escrevendo.Parar() : lcont_Escrevendo.Zerar()
                End If
            End If
            If Lendo = True Or Escrevendo = True Then
                Return
            Else
                Dll_XP.ReadHoldingRegister(0, 0, 50, Lido)
                Lendo = True
            End If
            ' If the call leaves Lido as Nothing, a zeroed 51-byte array is used, so the decoding
            ' reads zeros instead of throwing.
            If Lido Is Nothing Then
                ReDim Lido(50)
            End If


            '---------------------------------------------------------------------. ANALOGICAS
            '. VAZÃO
            Conta_Litros.Conta_Litros_Valor = Lido(18) * 256 + Lido(19)

            ' Words are high byte first, including the flow count in bytes 18 and 19. Analog n
            ' uses bytes 20+2n and 21+2n; e.g. bytes 117 and 48 give 30000, which FRP then
            ' converts with the ranges 0–30000 and 0–20000.
            For n = 0 To 7
                Addr = 20 + (n * 2)
                Analog_Aux = Lido(Addr) * 256 + Lido(Addr + 1)
                Analog_Aux2 = Rel_Prop.FRP(0, 30000, 0, 20000, Analog_Aux, False)
                EA_PLC(n) = Analog_Aux2
            Next

            '-------------------------------------------------------------------------. 16 BITS DIGITAL -------------------------------------------------------------------------
            For n = 0 To 2
                Addr = 36 + (n * 2)
                ED_PLC_MW(n) = Lido(Addr) * 256 + Lido(Addr + 1)
            Next

        Catch ex As Exception
            Erro = ex.Message
        End Try

    End Sub

    Public Sub SEscreve(ByVal IP As String)

        Dim Write(41) As Byte, Wait(21) As Byte, Aux() As Byte


        Try


            ' BitConverter gives the low byte first on little-endian hosts, so taking Aux(1) then
            ' Aux(0) sends each word high byte first and drops any higher bytes; e.g. 30000
            ' becomes 117, 48.
            Aux = BitConverter.GetBytes(PLC_Virtual.Comunicacao_Vigia)
            Write(0) = Aux(1)
            Write(1) = Aux(0)

            '---------------------------------------------------------------------. ANALOGICAS

            Analog_Aux = Rel_Prop.FRP(0, 10000, 0, 30000, SA_PLC(0), False)
            ' Each analog output passes through FRP with the ranges 0–10000 and 0–30000; outputs 0
            ' to 7 fill bytes 2 to 17, and the digital words fill bytes 18 to 23.
            Aux = BitConverter.GetBytes(Analog_Aux)
            Write(2) = Aux(1)
            Write(3) = Aux(0)


            Analog_Aux = Rel_Prop.FRP(0, 10000, 0, 30000, SA_PLC(1), False)
            Aux = BitConverter.GetBytes(Analog_Aux)
            Write(4) = Aux(1)
            Write(5) = Aux(0)

            Analog_Aux = Rel_Prop.FRP(0, 10000, 0, 30000, SA_PLC(2), False)
            Aux = BitConverter.GetBytes(Analog_Aux)
            Write(6) = Aux(1)
            Write(7) = Aux(0)

            Analog_Aux = Rel_Prop.FRP(0, 10000, 0, 30000, SA_PLC(3), False)
            Aux = BitConverter.GetBytes(Analog_Aux)
            Write(8) = Aux(1)
            Write(9) = Aux(0)

            Analog_Aux = Rel_Prop.FRP(0, 10000, 0, 30000, SA_PLC(4), False)
            Aux = BitConverter.GetBytes(Analog_Aux)
            Write(10) = Aux(1)
            Write(11) = Aux(0)

            Analog_Aux = Rel_Prop.FRP(0, 10000, 0, 30000, SA_PLC(5), False)
            Aux = BitConverter.GetBytes(Analog_Aux)
            Write(12) = Aux(1)
            Write(13) = Aux(0)

            Analog_Aux = Rel_Prop.FRP(0, 10000, 0, 30000, SA_PLC(6), False)
            Aux = BitConverter.GetBytes(Analog_Aux)
            Write(14) = Aux(1)
            Write(15) = Aux(0)

            Analog_Aux = Rel_Prop.FRP(0, 10000, 0, 30000, SA_PLC(7), False)
            Aux = BitConverter.GetBytes(Analog_Aux)
            Write(16) = Aux(1)
            Write(17) = Aux(0)

            '-------------------------------------------------------------------------. 16 BITS DIGITAL -------------------------------------------------------------------------

            Aux = BitConverter.GetBytes(SD_PLC_MW(0))
            Write(18) = Aux(1)
            Write(19) = Aux(0)


            Aux = BitConverter.GetBytes(SD_PLC_MW(1))
            Write(20) = Aux(1)
            Write(21) = Aux(0)

            Aux = BitConverter.GetBytes(SD_PLC_MW(2))
            Write(22) = Aux(1)
            Write(23) = Aux(0)

            '-------------------------------------------------------------------------. ENTRADAS DIGITAL DO XP -------------------------------------------------------------------------

            Write(24) = 7
            ' Bytes 24 to 39 are fixed at 7, so registers 12 to 19 each carry 7*256+7 = 1799.
            Write(25) = 7

            Write(26) = 7
            Write(27) = 7

            Write(28) = 7
            Write(29) = 7

            Write(30) = 7
            Write(31) = 7

            Write(32) = 7
            Write(33) = 7

            Write(34) = 7
            Write(35) = 7

            Write(36) = 7
            Write(37) = 7

            Write(38) = 7
            Write(39) = 7

            'Vazão
            Aux = BitConverter.GetBytes(Conta_Litros.Conta_Litros_Reset)
            ' The flow reset is the last word, which makes 42 bytes, or 21 registers.
            Write(40) = Aux(1)
            Write(41) = Aux(0)

            ' After a read, writes wait 250 ms. Once the flag clears, the write runs in this same
            ' call unless Escrevendo is still set.
            If Lendo = True Then
                lcont_Lendo.Iniciar()
                If lcont_Lendo.MiliSegundos >= 250 Then
                    Lendo = False
                    lcont_Lendo.Parar() : lcont_Lendo.Zerar()
                End If
            End If

            If Lendo = True Or Escrevendo = True Then
                Return
            Else
                ' The connection is opened before every write on port 502; the buffer is still
                ' packed on calls that skip the write.
                Dll_XP.connect(IP, Porta)
                Dll_XP.WriteMultipleRegister(0, 499, 21, Write, Wait)
                Escrevendo = True

            End If

        Catch ex As Exception
            Erro = ex.Message
        End Try

    End Sub

End Class

''' <summary>
''' Exchanges process I/O with a PLC over Modbus TCP through one WSMBT client. SLeitura reads
''' holding registers 300..399, splits the digital input words into bits and fills shared arrays in
''' C_E_Digitais and C_E_Analog, remapping them into the project arrays through the ED_PRG and
''' EA_PRG index tables. SEscrita first calls SSaidas_Para_PLC, which packs C_S_Digitais.SD_PLC
''' entries into the private SD_ words. It then writes those words, the analog outputs and two
''' driver values to registers 500..549. Both public methods reconnect when register 309 reads zero,
''' and both report failures only through Modulo_ES.Erro_ES.
''' </summary>
Public Class C_M218_238_258_241
    ''' <summary>
    ''' Used only by SSepara_Bits_Das_Entradas to turn a 16-bit input word into an indexable array
    ''' of bits.
    ''' </summary>
    Dim Separa_Bits As New FUN_Separa_Bits
   
    ''' <summary>
    ''' SLeitura and SEscrita share this one client, so a connection opened by either serves both.
    ''' </summary>
    Private WsmbtControl1 As New WSMBT.WSMBTControl
    Private Resultado_ModBus As WSMBT.Result
    Const Porta As Integer = 502

    Public LEITURA_Entradas_Digitais_1 As Integer
    Public LEITURA_Entradas_Digitais_2 As Integer
    Public LEITURA_Entradas_Digitais_Modulo_1 As Integer
    Public LEITURA_Entradas_Digitais_Modulo_2 As Integer
    Public LEITURA_Entradas_Digitais_Modulo_3 As Integer
    ''' <summary>
    ''' Shared across instances; holds register 300 reinterpreted as unsigned, in the range
    ''' 0..65535.
    ''' </summary>
    Public Shared LEITURA_Conta_Litros_Valor As Integer

    ''' <summary>
    ''' Each valve island takes 8 + 8 + 4 output bits packed here by SSaidas_Para_PLC, and SEscrita
    ''' sends them as registers 514..522.
    ''' </summary>
    Private SD_Ilha_Valvula_Byte_0 As Integer
    Private SD_Ilha_Valvula_Byte_1 As Integer
    Private SD_Ilha_Valvula_Byte_2 As Integer

    Private SD_Ilha_Valvula2_Byte_0 As Integer
    Private SD_Ilha_Valvula2_Byte_1 As Integer
    Private SD_Ilha_Valvula2_Byte_2 As Integer

    Private SD_Ilha_Valvula3_Byte_0 As Integer
    Private SD_Ilha_Valvula3_Byte_1 As Integer
    Private SD_Ilha_Valvula3_Byte_2 As Integer

    ''' <summary>
    ''' Each of these six words holds 16 output bits folded into the signed 16-bit range, sent as
    ''' registers 500..505.
    ''' </summary>
    Private SD_CPU As Integer
    Private SD_MODULO_1 As Integer
    Private SD_MODULO_2 As Integer
    Private SD_MODULO_3 As Integer
    Private SD_MODULO_4 As Integer
    Private SD_MODULO_5 As Integer

    Public Sub SLeitura()
        ' Array index n holds register 300 + n, so index 9 is register 309.
        Dim Registros_Leitura(99) As Short

        Try

            WsmbtControl1.Mode = 0 'WSMBT.Mode.TCP
            WsmbtControl1.ResponseTimeout = 2000  ' Set the Response timeout.
            WsmbtControl1.LicenseKey("YOUR-WSMBT-LICENSE-KEY")

            'Leitura
            Resultado_ModBus = WsmbtControl1.ReadHoldingRegisters(1, 300, 100, Registros_Leitura)

            ' A zero in register 309 (False converts to 0) is treated as not connected, so the
            ' client connects and repeats the read. SEscrita polls the same register.
            If Registros_Leitura(9) = False Then
                Resultado_ModBus = WsmbtControl1.Connect(C_PLC_Driver.PLC_IP, Porta)
                Resultado_ModBus = WsmbtControl1.ReadHoldingRegisters(1, 300, 100, Registros_Leitura)
            End If

            ' Guarantees 100 slots so the fixed indexes below cannot go out of range; a resized
            ' array holds zeros.
            If Registros_Leitura Is Nothing Or Registros_Leitura.Length < 100 Then
                ReDim Registros_Leitura(99)
            End If

            ' Short is signed, so a negative value gets 65536 added to read it as unsigned: -1
            ' becomes 65535, -32768 becomes 32768, and 1200 stays 1200.
            If Registros_Leitura(0) >= 0 Then
                LEITURA_Conta_Litros_Valor = CInt(Registros_Leitura(0))
            Else
                LEITURA_Conta_Litros_Valor = CInt(Registros_Leitura(0)) + 65536
            End If

            LEITURA_Entradas_Digitais_1 = CInt(Registros_Leitura(2))
            LEITURA_Entradas_Digitais_2 = CInt(Registros_Leitura(3))
            LEITURA_Entradas_Digitais_Modulo_1 = CInt(Registros_Leitura(4))
            LEITURA_Entradas_Digitais_Modulo_2 = CInt(Registros_Leitura(5))
            LEITURA_Entradas_Digitais_Modulo_3 = CInt(Registros_Leitura(6))

            ' Registers 312..323 are copied raw into analog channels 0..11.
            C_E_Analog.EA_PLC(0) = Registros_Leitura(12) ' Canal Analógico 0
            C_E_Analog.EA_PLC(1) = Registros_Leitura(13) ' Canal Analógico 1
            C_E_Analog.EA_PLC(2) = Registros_Leitura(14) ' Canal Analógico 2
            C_E_Analog.EA_PLC(3) = Registros_Leitura(15) ' Canal Analógico 3
            C_E_Analog.EA_PLC(4) = Registros_Leitura(16) ' Canal Analógico 4
            C_E_Analog.EA_PLC(5) = Registros_Leitura(17) ' Canal Analógico 5
            C_E_Analog.EA_PLC(6) = Registros_Leitura(18) ' Canal Analógico 6
            C_E_Analog.EA_PLC(7) = Registros_Leitura(19) ' Canal Analógico 7
            C_E_Analog.EA_PLC(8) = Registros_Leitura(20) ' Canal Analógico 8
            C_E_Analog.EA_PLC(9) = Registros_Leitura(21) ' Canal Analógico 9
            C_E_Analog.EA_PLC(10) = Registros_Leitura(22) ' Canal Analógico 10
            C_E_Analog.EA_PLC(11) = Registros_Leitura(23) ' Canal Analógico 11


            ' Must follow the LEITURA_ assignments above and precede the remap loop, which reads
            ' ED_PLC.
            SSepara_Bits_Das_Entradas()

            ' Forcing the slot named by ED_PRG(200) to False after the bit split makes
            ' ED_PROJETO(200) False, and so is every other project entry mapped to that slot.
            C_E_Digitais.ED_PLC(C_E_Digitais.ED_PRG(200)) = False ' colocando zero no último bit

            ' The copy goes through ED_PRG. For example, if ED_PRG(5) = 17, ED_PROJETO(5) takes
            ' ED_PLC(17), which is element 1 of the second word.
            For i As Integer = 0 To 200
                C_E_Digitais.ED_PROJETO(i) = C_E_Digitais.ED_PLC(C_E_Digitais.ED_PRG(i))
            Next

            ' The analog side follows the same pattern: the slot named by EA_PRG(100) is zeroed,
            ' then 101 entries are remapped.
            C_E_Analog.EA_PLC(C_E_Analog.EA_PRG(100)) = 0 'Zerando última posição do mapeamento
            For i As Integer = 0 To 100
                C_E_Analog.EA_PROJETO(i) = C_E_Analog.EA_PLC(C_E_Analog.EA_PRG(i))
            Next

        Catch ex As Exception
            ' The exception is not rethrown. Assignments made before the failure stay in place,
            ' and the message replaces any earlier one.
            Modulo_ES.Erro_ES = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Element i of each split word goes to ED_PLC(offset + i): word 1 fills slots 0..15, word 2
    ''' fills 16..31 and module 1 fills 32..47. FSepara_Bits must return at least 16 elements.
    ''' </summary>
    Private Sub SSepara_Bits_Das_Entradas()
        Dim Bits() As Boolean
        Bits = Separa_Bits.FSepara_Bits(LEITURA_Entradas_Digitais_1)
        For i As Integer = 0 To 15
            C_E_Digitais.ED_PLC(i) = Bits(i)
        Next
        Bits = Separa_Bits.FSepara_Bits(LEITURA_Entradas_Digitais_2)
        For i As Integer = 16 To 31
            C_E_Digitais.ED_PLC(i) = Bits(i - 16)
        Next
        Bits = Separa_Bits.FSepara_Bits(LEITURA_Entradas_Digitais_Modulo_1)
        For i As Integer = 32 To 47
            C_E_Digitais.ED_PLC(i) = Bits(i - 32)
        Next
    End Sub

    ''' <summary>
    ''' Packs output entries into the word fields read by SEscrita. It catches its own errors, so
    ''' SEscrita still sends whatever the fields currently hold.
    ''' </summary>
    Private Sub SSaidas_Para_PLC()
        Try

            ' AJUSTE NORMAL Válvulas
            SD_Ilha_Valvula_Byte_0 = 0
            SD_Ilha_Valvula_Byte_1 = 0
            SD_Ilha_Valvula_Byte_2 = 0

            ' Entries 100..107 give bits 0..7 of byte 0, 108..115 give byte 1, and 119..116 give
            ' the low four bits of byte 2. For example, if entries 100 and 102 each contribute 1,
            ' byte 0 = 1 + 4 = 5.
            For i As Integer = 100 To 107
                SD_Ilha_Valvula_Byte_0 += (2 ^ (i - 100)) * (C_S_Digitais.SD_PLC(i))
            Next
            For i As Integer = 108 To 115
                SD_Ilha_Valvula_Byte_1 += (2 ^ (i - 108)) * (C_S_Digitais.SD_PLC(i))
            Next
            For i As Integer = 116 To 119
                SD_Ilha_Valvula_Byte_2 += (2 ^ (i - 116)) * (C_S_Digitais.SD_PLC(i))
            Next


            ' AJUSTE NORMAL_2 Válvulas
            SD_Ilha_Valvula2_Byte_0 = 0
            SD_Ilha_Valvula2_Byte_1 = 0
            SD_Ilha_Valvula2_Byte_2 = 0

            ' The second island uses the same layout on entries 120..139.
            For i As Integer = 120 To 127
                SD_Ilha_Valvula2_Byte_0 += (2 ^ (i - 120)) * (C_S_Digitais.SD_PLC(i))
            Next
            For i As Integer = 128 To 135
                SD_Ilha_Valvula2_Byte_1 += (2 ^ (i - 128)) * (C_S_Digitais.SD_PLC(i))
            Next
            For i As Integer = 136 To 139
                SD_Ilha_Valvula2_Byte_2 += (2 ^ (i - 136)) * (C_S_Digitais.SD_PLC(i))
            Next

            ' AJUSTE NORMAL_3 Válvulas
            SD_Ilha_Valvula3_Byte_0 = 0
            SD_Ilha_Valvula3_Byte_1 = 0
            SD_Ilha_Valvula3_Byte_2 = 0

            ' The third island uses the same layout on entries 140..159.
            For i As Integer = 140 To 147
                SD_Ilha_Valvula3_Byte_0 += (2 ^ (i - 140)) * (C_S_Digitais.SD_PLC(i))
            Next
            For i As Integer = 148 To 155
                SD_Ilha_Valvula3_Byte_1 += (2 ^ (i - 148)) * (C_S_Digitais.SD_PLC(i))
            Next
            For i As Integer = 156 To 159
                SD_Ilha_Valvula3_Byte_2 += (2 ^ (i - 156)) * (C_S_Digitais.SD_PLC(i))
            Next

            ' Entry i carries weight 2^i, so entries 0..15 form the CPU word.
            SD_CPU = 0
            For i As Integer = 0 To 15
                SD_CPU += (2 ^ (i)) * (C_S_Digitais.SD_PLC(i))
            Next
            ' Registros_Escrita is Short, so totals above 32767 are folded to their signed
            ' equivalent: 65535 becomes -1 and 32768 becomes -32768, leaving the 16-bit pattern
            ' unchanged.
            If SD_CPU > 32767 Then SD_CPU -= 65536

            ' Modules 1..5 take the next 16-entry blocks (16..31 up to 80..95), each with the same
            ' fold.
            SD_MODULO_1 = 0
            For i As Integer = 16 To 31

                SD_MODULO_1 += 2 ^ (i - 16) * C_S_Digitais.SD_PLC(i)
            Next
            If SD_MODULO_1 > 32767 Then SD_MODULO_1 -= 65536

            SD_MODULO_2 = 0
            For i As Integer = 32 To 47

                SD_MODULO_2 += 2 ^ (i - 32) * C_S_Digitais.SD_PLC(i)
            Next
            If SD_MODULO_2 > 32767 Then SD_MODULO_2 -= 65536

            SD_MODULO_3 = 0
            For i As Integer = 48 To 63

                SD_MODULO_3 += 2 ^ (i - 48) * C_S_Digitais.SD_PLC(i)
            Next
            If SD_MODULO_3 > 32767 Then SD_MODULO_3 -= 65536

            SD_MODULO_4 = 0
            For i As Integer = 64 To 79

                SD_MODULO_4 += 2 ^ (i - 64) * C_S_Digitais.SD_PLC(i)
            Next
            If SD_MODULO_4 > 32767 Then SD_MODULO_4 -= 65536

            SD_MODULO_5 = 0
            For i As Integer = 80 To 95

                SD_MODULO_5 += 2 ^ (i - 80) * C_S_Digitais.SD_PLC(i)
            Next
            If SD_MODULO_5 > 32767 Then SD_MODULO_5 -= 65536

        Catch ex As Exception
            Modulo_ES.Erro_ES = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Builds the 50-register output block and writes it to registers 500..549, reconnecting first
    ''' if register 309 reads zero.
    ''' </summary>
    Public Sub SEscrita()
        ' Bounds 0..50 give 51 elements; the write sends the first 50.
        Dim Registros_Escrita(50) As Short
        Try

            ' Must run first so the SD_ fields reflect the current SD_PLC values.
            SSaidas_Para_PLC()
            Registros_Escrita(0) = SD_CPU 'dinanteir cpu + esquerdiera 1 + direita 2   ver palavra ql 3
            Registros_Escrita(1) = SD_MODULO_1
            Registros_Escrita(2) = SD_MODULO_2
            Registros_Escrita(3) = SD_MODULO_3
            Registros_Escrita(4) = SD_MODULO_4
            Registros_Escrita(5) = SD_MODULO_5

            ' Analog outputs 0..5 go to registers 506..511.
            Registros_Escrita(6) = C_S_Analog.SA_PLC(0)
            Registros_Escrita(7) = C_S_Analog.SA_PLC(1)
            Registros_Escrita(8) = C_S_Analog.SA_PLC(2)
            Registros_Escrita(9) = C_S_Analog.SA_PLC(3)
            Registros_Escrita(10) = C_S_Analog.SA_PLC(4)
            Registros_Escrita(11) = C_S_Analog.SA_PLC(5)
            ' Vigia_Com and Conta_Litros_Reset pass straight through to registers 512 and 513.
            Registros_Escrita(12) = C_PLC_Driver.Vigia_Com
            Registros_Escrita(13) = C_PLC_Driver.Conta_Litros_Reset
            Registros_Escrita(14) = SD_Ilha_Valvula_Byte_0
            Registros_Escrita(15) = SD_Ilha_Valvula_Byte_1
            Registros_Escrita(16) = SD_Ilha_Valvula_Byte_2
            Registros_Escrita(17) = SD_Ilha_Valvula2_Byte_0
            Registros_Escrita(18) = SD_Ilha_Valvula2_Byte_1
            Registros_Escrita(19) = SD_Ilha_Valvula2_Byte_2
            Registros_Escrita(20) = SD_Ilha_Valvula3_Byte_0
            Registros_Escrita(21) = SD_Ilha_Valvula3_Byte_1
            Registros_Escrita(22) = SD_Ilha_Valvula3_Byte_2

            'AV14 – posição dos módulos de IO
            Registros_Escrita(23) = 0
            ' Indices 23..34 (registers 523..534) are always sent as zero.
            Registros_Escrita(24) = 0
            Registros_Escrita(25) = 0
            Registros_Escrita(26) = 0
            Registros_Escrita(27) = 0
            Registros_Escrita(28) = 0
            Registros_Escrita(29) = 0
            Registros_Escrita(30) = 0
            Registros_Escrita(31) = 0
            Registros_Escrita(32) = 0
            Registros_Escrita(33) = 0
            Registros_Escrita(34) = 0

            Registros_Escrita(35) = 0  ' expansão 2
            ' Analog outputs 6..9 go to registers 536..539.
            Registros_Escrita(36) = C_S_Analog.SA_PLC(6)
            Registros_Escrita(37) = C_S_Analog.SA_PLC(7)
            Registros_Escrita(38) = C_S_Analog.SA_PLC(8)
            Registros_Escrita(39) = C_S_Analog.SA_PLC(9)

            'AV28 – Frames M1 a M7
            Registros_Escrita(40) = 0
            ' Indices 40..49 (registers 540..549) are always sent as zero.
            Registros_Escrita(41) = 0
            Registros_Escrita(42) = 0
            Registros_Escrita(43) = 0
            Registros_Escrita(44) = 0
            Registros_Escrita(45) = 0
            Registros_Escrita(46) = 0
            Registros_Escrita(47) = 0
            Registros_Escrita(48) = 0
            Registros_Escrita(49) = 0

            Dim Estado_PLC(0) As Short

            ' Vereficação se está conectado para destravar o expansão 2
            Resultado_ModBus = WsmbtControl1.ReadHoldingRegisters(1, 309, 1, Estado_PLC)

            ' This is the same zero-means-disconnected test as SLeitura; after a reconnect the
            ' write below proceeds without rereading.
            If Estado_PLC(0) = False Then
                Resultado_ModBus = WsmbtControl1.Connect(C_PLC_Driver.PLC_IP, Porta)
            End If

            ' 50 registers from 500 map Registros_Escrita(0) to register 500 and (49) to register 549.
            WsmbtControl1.WriteMultipleRegisters(1, 500, 50, Registros_Escrita)


        Catch ex As Exception
            ' As in SLeitura, the error is only recorded, so the caller must check
            ' Modulo_ES.Erro_ES.
            Modulo_ES.Erro_ES = ex.Message
        End Try
    End Sub

End Class

' Exchanges process data between shared program modules and four kinds of controllers, with one
' class per kind: C_M218_238_258_241 and C_M221_TWIDO use Modbus TCP on port 502, and C_Logo and
' C_S7 use Sharp7. In each class, SLeitura reads one block of registers or data-block bytes and
' unpacks it into Modulo_ES fields and, in three of the classes, the liters counter in
' Modulo_Principal. SEscreve packs outputs, the watchdog value and reset flags into one block and
' writes it. Both methods connect on demand and keep the client in a field, so later calls reuse
' the same connection. Exceptions never leave a method; their message goes into the class's
' private Erro field.
Imports Padrao
Imports Sharp7

Public Class C_M218_238_258_241
    ''' <summary>
    ''' Splits a digital input word into Booleans for SED.
    ''' </summary>
    Dim Separa_Bits As New FUN_Separa_Bits
    ''' <summary>
    ''' One Modbus client shared by SLeitura and SEscreve, so a connection opened by either call is
    ''' reused by the other.
    ''' </summary>
    Dim WsmbtControl1 As New WSMBT.WSMBTControl
    ''' <summary>
    ''' Receives the result of each WSMBT call, and every call overwrites the previous one.
    ''' </summary>
    Dim Resultado_ModBus As WSMBT.Result
    Const Porta As Integer = 502
    ''' <summary>
    ''' Holds the message of the last caught exception. Nothing in the class resets it to empty
    ''' after a successful call.
    ''' </summary>
    Dim Erro As String = String.Empty
    Public Sub SLeitura(ByVal IP As String)
        ' One Int16 per holding register: data(k) is register 300 + k, for registers 300 to 399.
        Dim data(99) As Int16
        Try
            WsmbtControl1.Mode = WSMBT.Mode.TCP_IP
            WsmbtControl1.ResponseTimeout = 2000
            WsmbtControl1.LicenseKey("XXXX-XXXX-XXXX-XXXX-XXXX-XXXX")
            ' The read is tried first on the existing connection. Register 309 (data(9)) is
            ' expected to read 1, and any other value, including the 0 left in a failed read,
            ' leads to a reconnect and a second read.
            Resultado_ModBus = WsmbtControl1.ReadHoldingRegisters(1, 300, 100, data)
            If data(9) <> 1 Then
                Resultado_ModBus = WsmbtControl1.Connect(IP, Porta)
                Resultado_ModBus = WsmbtControl1.ReadHoldingRegisters(1, 300, 100, data)
            End If
            ' A result shorter than 100 is replaced by 100 zeros, so every field below then reads
            ' 0 rather than going out of range.
            If data Is Nothing Or data.Length < 100 Then ReDim data(99)
            'Conta litros...
            If data(0) >= 0 Then
                Modulo_Principal.Conta_Litros.Conta_Litros_Valor = data(0)
            Else
                Modulo_Principal.Conta_Litros.Conta_Litros_Valor = data(0) + 65536
            End If
            ' Registers 302 to 306 are the raw digital input words that SED later splits into
            ' bits.
            Modulo_ES.ED_PLC_MW(0) = data(2)
            Modulo_ES.ED_PLC_MW(1) = data(3)
            Modulo_ES.ED_PLC_MW(2) = data(4)
            Modulo_ES.ED_PLC_MW(3) = data(5)
            Modulo_ES.ED_PLC_MW(4) = data(6)

            'EA------------------------------------
            Modulo_ES.EA_PLC(0) = data(12)
            ' Registers 312 to 323 map in order onto analog inputs 0 to 11.
            Modulo_ES.EA_PLC(1) = data(13)
            Modulo_ES.EA_PLC(2) = data(14)
            Modulo_ES.EA_PLC(3) = data(15)
            Modulo_ES.EA_PLC(4) = data(16)
            Modulo_ES.EA_PLC(5) = data(17)
            Modulo_ES.EA_PLC(6) = data(18)
            Modulo_ES.EA_PLC(7) = data(19)
            Modulo_ES.EA_PLC(8) = data(20)
            Modulo_ES.EA_PLC(9) = data(21)
            Modulo_ES.EA_PLC(10) = data(22)
            Modulo_ES.EA_PLC(11) = data(23)

            ' Each counter takes the single register at offsets 24, 26, 28 and 30 and gets the
            ' same unsigned conversion as the liters counter.
            If data(24) >= 0 Then
                Modulo_ES.Contador(0) = data(24)
            Else
                Modulo_ES.Contador(0) = data(24) + 65536
            End If
            If data(26) >= 0 Then
                Modulo_ES.Contador(1) = data(26)
            Else
                Modulo_ES.Contador(1) = data(26) + 65536
            End If
            If data(28) >= 0 Then
                Modulo_ES.Contador(2) = data(28)
            Else
                Modulo_ES.Contador(2) = data(28) + 65536
            End If
            If data(30) >= 0 Then
                Modulo_ES.Contador(3) = data(30)
            Else
                Modulo_ES.Contador(3) = data(30) + 65536
            End If
            ' The millisecond counters are copied signed, without the unsigned correction.
            Modulo_ES.Contador_Mili_Seg(0) = data(38)
            Modulo_ES.Contador_Mili_Seg(1) = data(39)
            Modulo_ES.Contador_Mili_Seg(2) = data(40)
            Modulo_ES.Contador_Mili_Seg(3) = data(41)

            ' Registers 345 to 348 fill analog slots 20 to 23, leaving slots 12 to 19 unchanged by
            ' this method.
            Modulo_ES.EA_PLC(20) = data(45)
            Modulo_ES.EA_PLC(21) = data(46)
            Modulo_ES.EA_PLC(22) = data(47)
            Modulo_ES.EA_PLC(23) = data(48)
        Catch ex As Exception
            Me.Erro = ex.Message
        End Try
    End Sub
    '************************************************************************
    '*  SUB: SEA - Modulo de Saída Analógica
    '*  FUNÇÃO: Salva as entradas analógicas do CLP
    '************************************************************************
    Private Sub SEA()
        Try
            ' The controller slot named by EA_PRG(100) is forced to 0 before the remap. Project
            ' input 100, and any other project input whose table entry points at the same slot,
            ' therefore reads 0.
            Modulo_ES.EA_PLC(C_E_Analog.EA_PRG(100)) = 0
            For i As Integer = 0 To 100
                ' EA_PRG maps each project input index to a controller slot, so EA_PROJETO(i) is
                ' the reading of slot EA_PRG(i). Entries 0 to 100 must be valid EA_PLC indexes.
                Modulo_ES.EA_PROJETO(i) = Modulo_ES.EA_PLC(C_E_Analog.EA_PRG(i))
                ' Also mirrors the raw, unmapped reading at the same index into C_E_Analog.
                C_E_Analog.EA_PLC(i) = Modulo_ES.EA_PLC(i)
            Next

            ' The loop length comes from the C_Configura arrays. If a Modulo_Config array is
            ' shorter, the index error is caught and the rest of the copy is skipped.
            For i As Integer = 0 To C_Configura.Numero_Atual_Projeto.Length - 1
                C_Configura.Numero_Atual_Projeto(i) = Modulo_Config.Numero_Atual(i)
            Next

            For i As Integer = 0 To C_Configura.Valor_Atual_Projeto.Length - 1
                C_Configura.Valor_Atual_Projeto(i) = Modulo_Config.Valor_Atual(i)
            Next


        Catch ex As Exception
            Me.Erro = ex.Message
        End Try
    End Sub

    '************************************************************************
    '*  SUB: SED - Modulo de Saída Digital
    '*  FUNÇÃO: Salva as entradas digitais do CLP
    '************************************************************************
    Private Sub SED()
        Try
            Dim aux() As Boolean
            ' Needs at least 16 Booleans back. Word 0 fills digital inputs 0 to 15 with aux(k)
            ' going to ED_PLC(k).
            aux = Separa_Bits.FSepara_Bits(Modulo_ES.ED_PLC_MW(0))
            For i As Integer = 0 To 15
                Modulo_ES.ED_PLC(i) = aux(i)
            Next

            ' Only the first eight Booleans of word 1 are used, going to inputs 16 to 23.
            aux = Separa_Bits.FSepara_Bits(Modulo_ES.ED_PLC_MW(1))
            For i As Integer = 16 To 23
                Modulo_ES.ED_PLC(i) = aux(i - 16)
            Next

            ' Word 2 fills inputs 24 to 39 with aux(k) going to ED_PLC(24 + k).
            aux = Separa_Bits.FSepara_Bits(Modulo_ES.ED_PLC_MW(2))
            For i As Integer = 24 To 39
                Modulo_ES.ED_PLC(i) = aux(i - 24)
            Next

            ' Same rule as the analog remap: the slot ED_PRG(200) is cleared, so project input 200
            ' and any entry sharing that slot read False.
            Modulo_ES.ED_PLC(C_E_Digitais.ED_PRG(200)) = False
            For i As Integer = 0 To 200
                ' ED_PROJETO(i) takes the controller input chosen by ED_PRG(i) for i from 0 to
                ' 200, and the mapped value is mirrored into C_E_Digitais.
                Modulo_ES.ED_PROJETO(i) = Modulo_ES.ED_PLC(C_E_Digitais.ED_PRG(i))
                C_E_Digitais.ED_PROJETO(i) = Modulo_ES.ED_PROJETO(i)
            Next
        Catch ex As Exception
            Me.Erro = ex.Message
        End Try
    End Sub

    '************************************************************************
    '*  SUB: SEscreve - Modulo Escreve
    '*  FUNÇÃO: Atualiza as saídas do CLP
    '************************************************************************
    Public Sub SEscreve(ByVal IP As String)
        ' Holds 51 elements, but only the first 50 are sent, so data(50) never reaches the
        ' controller.
        Dim data(50) As Int16
        Dim FUN_INT_SHORT As New FUN_Int_Short
        Try
            ' The register layout from 500 is: 0 to 4 digital output words, 6 to 11 analog
            ' outputs, 12 watchdog, 13 liters reset, 14 to 16 valve bytes, and 23 to 35 drive
            ' commands and resets. Everything else is sent as 0. The output words go as their
            ' 16-bit pattern (output 15 of a word sets the sign bit).
            data(0) = FUN_INT_SHORT.FInt_Short(Modulo_ES.SD_PLC_MW(0))
            data(1) = FUN_INT_SHORT.FInt_Short(Modulo_ES.SD_PLC_MW(1))
            data(2) = FUN_INT_SHORT.FInt_Short(Modulo_ES.SD_PLC_MW(2))
            data(3) = FUN_INT_SHORT.FInt_Short(Modulo_ES.SD_PLC_MW(3))
            data(4) = FUN_INT_SHORT.FInt_Short(Modulo_ES.SD_PLC_MW(4))
            data(5) = 0

            data(6) = Modulo_ES.SA_PLC(0)
            data(7) = Modulo_ES.SA_PLC(1)
            data(8) = Modulo_ES.SA_PLC(2)
            data(9) = Modulo_ES.SA_PLC(3)
            data(10) = Modulo_ES.SA_PLC(4)
            data(11) = Modulo_ES.SA_PLC(5)

            ' The watchdog value goes out with every write, next to the analog outputs.
            data(12) = Modulo_Principal.PLC_Virtual.Comunicacao_Vigia

            data(13) = Modulo_Principal.Conta_Litros.Conta_Litros_Reset
            data(14) = Modulo_ES.Valvulas1_Canopen_Byte0
            data(15) = Modulo_ES.Valvulas1_Canopen_Byte1
            data(16) = Modulo_ES.Valvulas1_Canopen_Byte2

            data(17) = 0
            data(18) = 0
            data(19) = 0
            data(20) = 0
            data(21) = 0
            data(22) = 0

            data(23) = Modulo_Principal.PUBLICA.ESCRITA_Molinelo_1_Frente1_Reverso2
            data(24) = Modulo_Principal.PUBLICA.ESCRITA_Molinelo_1_RPM
            data(25) = Modulo_Principal.PUBLICA.ESCRITA_Reset_Falhas_Inversores_Rede


            data(26) = Modulo_Principal.PUBLICA.ESCRITA_Molinelo_2_Frente1_Reverso2
            data(27) = Modulo_Principal.PUBLICA.ESCRITA_Molinelo_2_RPM
            data(28) = Modulo_Principal.PUBLICA.ESCRITA_Bomba_Circulacao_Liga
            data(29) = Modulo_Principal.Bomba_RPM_Saida

            data(30) = Modulo_Principal.PUBLICA.ESCRITA_Enfraldador_1_Rpm
            data(31) = Modulo_Principal.PUBLICA.ESCRITA_Enfraldador_1_Liga

            data(32) = Modulo_Principal.PUBLICA.ESCRITA_Ventilador_Liga
            data(33) = Modulo_Principal.PUBLICA.Ventilador_Rpm

            data(34) = Modulo_Principal.PUBLICA.ESCRITA_Reset_Rolete_1
            data(35) = Modulo_Principal.PUBLICA.ESCRITA_Reset_Rolete_2

            data(36) = 0
            data(37) = 0
            data(38) = 0
            data(39) = 0
            data(40) = 0
            data(41) = 0
            data(42) = 0
            data(43) = 0
            data(44) = 0
            data(45) = 0
            data(46) = 0
            data(47) = 0
            data(48) = 0
            data(49) = 0

            ' Holds a single register, read only to decide whether to reconnect.
            Dim data2(0) As Int16

            ' Register 309 is the same value SLeitura checks. A value other than 1 triggers a
            ' reconnect before the write.
            Resultado_ModBus = WsmbtControl1.ReadHoldingRegisters(1, 309, 1, data2)
            If data2(0) <> 1 Then
                Resultado_ModBus = WsmbtControl1.Connect(IP, Porta)
            End If
            ' Writes 50 registers starting at 500 with unit id 1. The write is attempted whether
            ' or not the reconnect above succeeded.
            WsmbtControl1.WriteMultipleRegisters(1, 500, 50, data)
        Catch ex As Exception
            Me.Erro = ex.Message
        End Try
    End Sub

End Class

Public Class C_M221_TWIDO
    ''' <summary>
    ''' One Modbus master kept for the object's lifetime, so the connection opened by either method
    ''' is reused.
    ''' </summary>
    Dim Dll_M221 As New ModbusTCP.Master
    Const Porta As Integer = 502
    Dim Erro As String = String.Empty
    Public Sub SLeitura(ByVal IP As String)
        ' Receives the response as raw bytes, two per register with the high byte first.
        Dim data(99) As Byte
        Try
            If Dll_M221.connected = False Then
                Dll_M221.connect(IP, Porta)
            End If

            Dll_M221.ReadHoldingRegister(0, 1098, 100, data)
            ' A short result is replaced by 100 zero bytes, so all fields below then read 0.
            If data Is Nothing Or data.Length < 100 Then ReDim data(99)
            'Conta litros...
            Modulo_Principal.Conta_Litros.Conta_Litros_Valor = (data(2) * 65536 * 256) + (data(3) * 65536) + (data(0) * 256) + (data(1))

            'EA------------------------------------
            Dim Cont As Integer
            ' Twenty analog inputs occupy bytes 4 to 43, two bytes each with the high byte first,
            ' and are read as unsigned values from 0 to 65535.
            For i As Integer = 0 To 19
                Cont = 4 + (i * 2)
                Modulo_ES.EA_PLC(i) = (data(Cont) * 256) + data(Cont + 1)
            Next

            For i As Integer = 0 To 3
                Cont = (i * 4)
                ' Each counter takes four bytes from 44 + 4i, with the same word order as the
                ' liters counter (low word first). For i = 3 that covers bytes 56 to 59.
                Modulo_ES.Contador(i) = (data(Cont + 46) * 65536 * 256) + (data(Cont + 47) * 65536) + (data(Cont + 44) * 256) + data(Cont + 45)
            Next

            ' Three digital input words sit at bytes 60 to 65.
            For i As Integer = 0 To 2
                Cont = 60 + (i * 2)
                Modulo_ES.ED_PLC_MW(i) = (data(Cont) * 256) + data(Cont + 1)
            Next

            ' Millisecond counters 0 to 3 sit at bytes 66 to 73.
            For i As Integer = 0 To 3
                Cont = 66 + (i * 2)
                Modulo_ES.Contador_Mili_Seg(i) = (data(Cont) * 256) + data(Cont + 1)
            Next

            ' Bytes 74 to 81 fill analog slots 20 to 23. Bytes 82 to 99 are not used.
            For i As Integer = 0 To 3
                Cont = 74 + (i * 2)
                Modulo_ES.EA_PLC(i + 20) = (data(Cont) * 256) + data(Cont + 1)
            Next

        Catch ex As Exception
            Me.Erro = ex.Message
        End Try
    End Sub
    Public Sub SEscreve(ByVal IP As String)
        Dim data2() As Byte
        ' 102 bytes, which is 51 registers. Register k occupies bytes 2k and 2k+1 with the high
        ' byte first.
        Dim data(101) As Byte
        Try
            ' BitConverter returns the low byte first on a little-endian host, so element 1 goes
            ' first to give high-byte-first order. Only the first two bytes of each conversion are
            ' used, which is the low 16 bits of the value.
            data2 = BitConverter.GetBytes(Modulo_ES.SD_PLC_MW(0))
            data(0) = data2(1)
            data(1) = data2(0)

            data2 = BitConverter.GetBytes(Modulo_ES.SD_PLC_MW(1))
            data(2) = data2(1)
            data(3) = data2(0)

            data2 = BitConverter.GetBytes(Modulo_ES.SD_PLC_MW(2))
            data(4) = data2(1)
            data(5) = data2(0)

            data2 = BitConverter.GetBytes(Modulo_ES.SD_PLC_MW(3))
            data(6) = data2(1)
            data(7) = data2(0)

            data2 = BitConverter.GetBytes(Modulo_ES.SD_PLC_MW(4))
            data(8) = data2(1)
            data(9) = data2(0)

            ' Registers 5 to 14 carry analog outputs 0 to 9.
            data2 = BitConverter.GetBytes(Modulo_ES.SA_PLC(0))
            data(10) = data2(1)
            data(11) = data2(0)

            data2 = BitConverter.GetBytes(Modulo_ES.SA_PLC(1))
            data(12) = data2(1)
            data(13) = data2(0)

            data2 = BitConverter.GetBytes(Modulo_ES.SA_PLC(2))
            data(14) = data2(1)
            data(15) = data2(0)

            data2 = BitConverter.GetBytes(Modulo_ES.SA_PLC(3))
            data(16) = data2(1)
            data(17) = data2(0)

            data2 = BitConverter.GetBytes(Modulo_ES.SA_PLC(4))
            data(18) = data2(1)
            data(19) = data2(0)


            data2 = BitConverter.GetBytes(Modulo_ES.SA_PLC(5))
            data(20) = data2(1)
            data(21) = data2(0)

            data2 = BitConverter.GetBytes(Modulo_ES.SA_PLC(6))
            data(22) = data2(1)
            data(23) = data2(0)
            data2 = BitConverter.GetBytes(Modulo_ES.SA_PLC(7))
            data(24) = data2(1)
            data(25) = data2(0)


            data2 = BitConverter.GetBytes(Modulo_ES.SA_PLC(8))
            data(26) = data2(1)
            data(27) = data2(0)

            data2 = BitConverter.GetBytes(Modulo_ES.SA_PLC(9))
            data(28) = data2(1)
            data(29) = data2(0)

            ' Register 15 is the liters reset, and registers 16 to 18 carry the three valve bytes.
            data2 = BitConverter.GetBytes(Modulo_Principal.Conta_Litros.Conta_Litros_Reset)
            data(30) = data2(1)
            data(31) = data2(0)

            data2 = BitConverter.GetBytes(Modulo_ES.Valvulas1_Canopen_Byte0)
            data(32) = data2(1)
            data(33) = data2(0)
            data2 = BitConverter.GetBytes(Modulo_ES.Valvulas1_Canopen_Byte1)
            data(34) = data2(1)
            data(35) = data2(0)
            data2 = BitConverter.GetBytes(Modulo_ES.Valvulas1_Canopen_Byte2)
            data(36) = data2(1)
            data(37) = data2(0)

            ' Two zero bytes are reused to blank registers 19 to 24, and register 25 is cleared
            ' directly after them.
            data2 = BitConverter.GetBytes(CShort(0))
            data(38) = data2(1)
            data(39) = data2(0)
            data(40) = data2(1)
            data(41) = data2(0)
            data(42) = data2(1)
            data(43) = data2(0)
            data(44) = data2(1)
            data(45) = data2(0)
            data(46) = data2(1)
            data(47) = data2(0)
            data(48) = data2(1)
            data(49) = data2(0)

            data(50) = 0
            data(51) = 0

            ' Registers 26 to 29 hold the first agitator's direction and speed, the drive fault
            ' reset and roller 1 reset.
            data2 = BitConverter.GetBytes(Modulo_Principal.PUBLICA.ESCRITA_Molinelo_1_Frente1_Reverso2)
            data(52) = data2(1)
            data(53) = data2(0)


            data2 = BitConverter.GetBytes(Modulo_Principal.PUBLICA.ESCRITA_Molinelo_1_RPM)
            data(54) = data2(1)
            data(55) = data2(0)


            data2 = BitConverter.GetBytes(Modulo_Principal.PUBLICA.ESCRITA_Reset_Falhas_Inversores_Rede)
            data(56) = data2(1)
            data(57) = data2(0)


            data2 = BitConverter.GetBytes(Modulo_Principal.PUBLICA.ESCRITA_Reset_Rolete_1)
            data(58) = data2(1)
            data(59) = data2(0)


            ' Registers 30 to 33 repeat that pattern for the second agitator and roller 2. The
            ' same fault reset value is sent again at register 32 and later at register 37.
            data2 = BitConverter.GetBytes(Modulo_Principal.PUBLICA.ESCRITA_Molinelo_2_Frente1_Reverso2)
            data(60) = data2(1)
            data(61) = data2(0)

            data2 = BitConverter.GetBytes(Modulo_Principal.PUBLICA.ESCRITA_Molinelo_2_RPM)
            data(62) = data2(1)
            data(63) = data2(0)


            data2 = BitConverter.GetBytes(Modulo_Principal.PUBLICA.ESCRITA_Reset_Falhas_Inversores_Rede)
            data(64) = data2(1)
            data(65) = data2(0)


            data2 = BitConverter.GetBytes(Modulo_Principal.PUBLICA.ESCRITA_Reset_Rolete_2)
            data(66) = data2(1)
            data(67) = data2(0)

            ' Register 34 is the watchdog, and registers 35 to 43 cover the pump, the winder, the
            ' fan and rollers 3 and 4.
            data2 = BitConverter.GetBytes(Modulo_Principal.PLC_Virtual.Comunicacao_Vigia)
            data(68) = data2(1)
            data(69) = data2(0)


            data2 = BitConverter.GetBytes(Modulo_Principal.PUBLICA.ESCRITA_Bomba_Circulacao_Liga)
            data(70) = data2(1)
            data(71) = data2(0)

            data2 = BitConverter.GetBytes(Modulo_Principal.Bomba_RPM_Saida)
            data(72) = data2(1)
            data(73) = data2(0)

            data2 = BitConverter.GetBytes(Modulo_Principal.PUBLICA.ESCRITA_Reset_Falhas_Inversores_Rede)
            data(74) = data2(1)
            data(75) = data2(0)

            data2 = BitConverter.GetBytes(Modulo_Principal.PUBLICA.ESCRITA_Enfraldador_1_Rpm)
            data(76) = data2(1)
            data(77) = data2(0)

            data2 = BitConverter.GetBytes(Modulo_Principal.PUBLICA.ESCRITA_Enfraldador_1_Liga)
            data(78) = data2(1)
            data(79) = data2(0)

            data2 = BitConverter.GetBytes(Modulo_Principal.PUBLICA.ESCRITA_Ventilador_Liga)
            data(80) = data2(1)
            data(81) = data2(0)

            data2 = BitConverter.GetBytes(Modulo_Principal.PUBLICA.Ventilador_Rpm)
            data(82) = data2(1)
            data(83) = data2(0)

            data2 = BitConverter.GetBytes(Modulo_Principal.PUBLICA.ESCRITA_Reset_Rolete_3)
            data(84) = data2(1)
            data(85) = data2(0)

            data2 = BitConverter.GetBytes(Modulo_Principal.PUBLICA.ESCRITA_Reset_Rolete_4)
            data(86) = data2(1)
            data(87) = data2(0)


            ' Registers 44 to 50 are sent as zeros.
            data(88) = 0
            data(89) = 0
            data(90) = 0
            data(91) = 0
            data(92) = 0
            data(93) = 0
            data(94) = 0
            data(95) = 0
            data(96) = 0
            data(97) = 0
            data(98) = 0
            data(99) = 0
            data(100) = 0
            data(101) = 0

            ' Receives the reply bytes from the write. The method does not inspect it afterwards.
            Dim Temp(51) As Byte

            If Dll_M221.connected = False Then
                Dll_M221.connect(IP, Porta)
            End If
            ' Sends 51 registers (all 102 bytes) starting at address 300.
            Dll_M221.WriteMultipleRegister(0, 300, 51, data, Temp)
        Catch ex As Exception
            Me.Erro = ex.Message
        End Try
    End Sub
End Class

Public Class C_Logo
    ''' <summary>
    ''' One Sharp7 client kept for the object's lifetime. SLeitura connects by rack and slot, and
    ''' SEscreve connects by TSAP.
    ''' </summary>
    Dim Cliente As New Sharp7.S7Client
    Const Slot As Integer = 1
    Const Rack As Integer = 0
    ''' <summary>
    ''' Holds the last exception message or Sharp7 error text, and is never cleared.
    ''' </summary>
    Dim Erro As String = String.Empty
    Public Sub SLeitura(ByVal IP As String)
        Dim Multi_Var As New Sharp7.S7MultiVar(Cliente)
        Dim data(15) As Byte
        Try
            If Cliente.Connected = False Then
                ' A non-zero Sharp7 result means the connection failed. Its text is stored and the
                ' read is abandoned, so the module fields keep their previous values.
                Dim Resultado2 As Integer = Cliente.ConnectTo(IP, Rack, Slot)
                If Resultado2 <> 0 Then
                    Me.Erro = Cliente.ErrorText(Resultado2)
                    Exit Sub
                End If
            End If

            Dim TAMANHO = data.Length
            ' Requests 16 bytes of DB1 starting at byte 0 into data.
            Multi_Var.Add(S7Consts.S7AreaDB, S7Consts.S7WLByte, 1, 0, TAMANHO, data)

            ' Read returns 0 on success. Any other code leaves the module fields unchanged.
            Dim Resultado_blocos As Integer = Multi_Var.Read
            If Resultado_blocos <> 0 Then
                Me.Erro = Cliente.ErrorText(Resultado_blocos)
                Exit Sub
            End If
            Dim cont As Integer
            ' Six analog inputs come from bytes 0 to 11 as signed big-endian 16-bit values.
            For i As Integer = 0 To 5
                cont = i * 2
                'EA----------------------------------------------------
                Modulo_ES.EA_PLC(i) = S7.GetIntAt(data, cont)
            Next i

            'ED-----------------------------------------------------
            Modulo_ES.ED_PLC_MW(0) = S7.GetIntAt(data, 12)
            ' Bytes 12 to 15 hold the two digital input words.
            Modulo_ES.ED_PLC_MW(1) = S7.GetIntAt(data, 14)

        Catch ex As Exception
            Me.Erro = ex.Message
        End Try
    End Sub
    Public Sub SEscreve(ByVal IP As String)
        Dim TAMANHO As Integer
        Dim data() As Byte
        Dim data2(15) As Byte
        Dim cont As Integer
        Try
            If Cliente.Connected = False Then
                ' The hex strings parse to fixed local and remote TSAPs. The connect results are
                ' not examined, and the data-block write below is attempted either way.
                Dim LocalTSAP As UInt16 = UInt16.Parse("0300", System.Globalization.NumberStyles.HexNumber)
                Dim RemoteTSAP As UInt16 = UInt16.Parse("0200", System.Globalization.NumberStyles.HexNumber)
                Dim Resultado As Integer = Cliente.SetConnectionParams(IP, LocalTSAP, RemoteTSAP)
                Dim Resultado2 As Integer = Cliente.Connect()
            End If

            ' Fills bytes 0 to 15 with analog outputs 0 to 7 in BitConverter order, which puts the
            ' low byte first on a little-endian host, unlike the S7 helper calls used for reading.
            For i As Integer = 0 To 7
                cont = i * 2
                'EA-------------------------------------------------------------------------
                data = BitConverter.GetBytes(Modulo_ES.SA_PLC(i))
                data2(cont) = data(0)
                data2(cont + 1) = data(1)
            Next

            'ED-------------------------------------------------------------------------
            data = BitConverter.GetBytes(Modulo_ES.SD_PLC_MW(0))
            data2(2) = data(0)
            data2(3) = data(1)
            data2(6) = CType(Modulo_ES.SD_PLC_MW(0), Byte)
            data2(7) = CType(Modulo_ES.SD_PLC_MW(1), Byte)

            TAMANHO = data2.Length
            ' Writes all 16 bytes into DB1 from byte 0.
            Dim Resultado3 As Integer = Cliente.DBWrite(1, 0, TAMANHO, data2)
        Catch ex As Exception
            Me.Erro = ex.Message
        End Try
    End Sub
End Class

''' <summary>
''' This is a Sharp7 exchange that reads 74 bytes of DB10 and writes 38 bytes of DB11, both starting
''' at byte 0. S7 data is big-endian.
''' </summary>
Public Class C_S7
    Dim cliente As New Sharp7.S7Client
    ''' <summary>
    ''' Scaling helper used to convert analog output values before they are written.
    ''' </summary>
    Dim RPR As New FUN_Rel_Prop
    Const Slot As Integer = 1
    Const Rack As Integer = 0
    ''' <summary>
    ''' Holds the last exception message or Sharp7 error text, and is never cleared.
    ''' </summary>
    Dim Erro As String = String.Empty
    '*************************************************************************
    '*  SUB: SLeitura 
    '*  FUNÇÃO: Lê o CLP S7
    '***************************************************************************
    Public Sub SLeitura(ByVal IP As String)
        Dim Multi_Var As New Sharp7.S7MultiVar(cliente)
        Dim data(73) As Byte
        Try
            If cliente.Connected = False Then
                ' The connect result is ignored, but a failed connection makes the read below
                ' return non-zero, which records the error and exits.
                Dim Resultado2 As Integer = cliente.ConnectTo(IP, Rack, Slot)
            End If

            Dim TAMANHO = data.Length
            Multi_Var.Add(S7Consts.S7AreaDB, S7Consts.S7WLByte, 10, 0, TAMANHO, data)

            Dim Resultado_blocos As Integer = Multi_Var.Read
            If Resultado_blocos <> 0 Then
                Me.Erro = cliente.ErrorText(Resultado_blocos)
                Exit Sub
            End If

            'Conta litros----------------------------------------------------
            Modulo_Principal.Conta_Litros.Conta_Litros_Valor = (data(0) * 65536 * 256) + (data(1) * 65536) + (data(2) * 256) + (data(3))
            Dim cont As Integer
            'EA-------------------------------------------------------------
            For i As Integer = 0 To 19
                cont = 4 + (i * 2)

                ' Twenty analog inputs occupy bytes 4 to 43 and are read signed.
                Modulo_ES.EA_PLC(i) = S7.GetIntAt(data, cont)
            Next i

            For i As Integer = 0 To 3
                cont = (i * 4)
                'Contador / Placa EDA
                Modulo_ES.Contador(i) = (data(cont + 44) * 65536 * 256) + (data(cont + 45) * 65536) + (data(cont + 46) * 256) + data(cont + 47)
            Next i

            'ED----------------------------------------------------------------------
            For i As Integer = 0 To 2
                cont = 60 + (i * 2)
                ' The first byte is widened to Integer before the shift, so the digital input
                ' words at bytes 60 to 65 come out unsigned, from 0 to 65535.
                Modulo_ES.ED_PLC_MW(i) = (CType(data(cont), Integer) * 256) + data(cont + 1)
            Next i

            'Contador Mili Seg--------------------------------------------------------
            For i As Integer = 0 To 3
                cont = 66 + (i * 2)
                ' Millisecond counters 0 to 3 occupy bytes 66 to 73.
                Modulo_ES.Contador_Mili_Seg(i) = (CType(data(cont), Integer) * 256) + data(cont + 1)
            Next i

        Catch ex As Exception
            Me.Erro = ex.Message
        End Try
    End Sub
    '*************************************************************************
    '*  SUB: SEscreve 
    '*  FUNÇÃO: Escreve no CLP S7
    '***************************************************************************
    Public Sub SEscreve(ByVal IP As String)
        Dim FUN_INT_SHORT As New FUN_Int_Short
        Dim data(37) As Byte
        Dim Saida_Ints(4) As Short
        Dim Saida_AOs(9) As Short
        Dim Int_Temp As Integer
        Dim cont As Integer
        Try
            If cliente.Connected = False Then
                Dim Resultado2 As Integer = cliente.ConnectTo(IP, Rack, Slot)
            End If

            'Vigia---------------------------------------------
            cont = 0
            ' The watchdog sits at bytes 0-1. CType to Short raises an overflow outside -32768 to
            ' 32767, which ends in the Catch before anything is written.
            S7.SetIntAt(data, cont, CType(Modulo_Principal.PLC_Virtual.Comunicacao_Vigia, Short))

            'Saídas SD
            For i As Integer = 0 To Saida_Ints.Length - 1
                ' The five digital output words go to bytes 2 to 11 as their 16-bit pattern.
                Saida_Ints(i) = FUN_INT_SHORT.FInt_Short(Modulo_ES.SD_PLC_MW(i))
                cont = 2 + (i * 2)
                S7.SetIntAt(data, cont, Saida_Ints(i))

            Next

            For i As Integer = 0 To Saida_AOs.Length - 1
                ' Each analog output passes through FRP with the fixed bounds 0, 10000 and 0,
                ' 32700 before being placed at bytes 12 to 31.
                Saida_AOs(i) = RPR.FRP(0, 10000, 0, 32700, Modulo_ES.SA_PLC(i), False)

                cont = 12 + (i * 2)
                S7.SetIntAt(data, cont, Saida_AOs(i))

            Next

            'Reset-----------------------------------------------------------------------------------
            cont = 32
            ' Bytes 32-33 carry the liters reset, and bytes 34 to 37 carry the two roller resets
            ' that follow.
            S7.SetIntAt(data, cont, CType(Modulo_Principal.Conta_Litros.Conta_Litros_Reset, Short))

            'Reset canopen
            cont = 34
            S7.SetIntAt(data, cont, CType(Modulo_Principal.PUBLICA.ESCRITA_Reset_Rolete_1, Short))

            cont = 36
            'Reset canopen 2
            S7.SetIntAt(data, cont, CType(Modulo_Principal.PUBLICA.ESCRITA_Reset_Rolete_2, Short))

            ' Writes the whole 38-byte buffer. The Sharp7 result lands in Int_Temp and is not
            ' checked.
            Int_Temp = cliente.DBWrite(11, 0, data.Length, data)
            data = data
        Catch ex As Exception
            Me.Erro = ex.Message
        End Try
    End Sub
End Class

''' <summary>
''' What the program's PLC scan shares with the I/O classes. The program fills these from its
''' configuration and its scan.
''' </summary>
Public Class C_PLC_Driver
    ''' <summary>
    ''' Driver name from the configuration (TWIDO, M218, M221, ...). M218/M238/M241/M258 skip the
    ''' byte path of the input classes.
    ''' </summary>
    Public Shared PLC_Driver As String = ""
    Public Shared PLC_IP As String = ""
    ''' <summary>
    ''' Input bytes as read from the PLC: 100 words from word 1098, high byte first.
    ''' </summary>
    Public Shared L_Byte(199) As Byte
    ''' <summary>
    ''' Output bytes to write to the PLC: 51 words from word 300, high byte first.
    ''' </summary>
    Public Shared E_Byte(101) As Byte
    ''' <summary>
    ''' True while a cycle runs: the manual output commands of the I/O screens are then refused.
    ''' </summary>
    Public Shared Ciclo_Ligado As Boolean
    ''' <summary>
    ''' Watchdog word written to the PLC (register 512).
    ''' </summary>
    Public Shared Vigia_Com As Short
    ''' <summary>
    ''' Litre counter reset written to the PLC (register 513): 1 resets.
    ''' </summary>
    Public Shared Conta_Litros_Reset As Short
End Class

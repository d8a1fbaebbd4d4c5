''' <summary>
''' Colours of the on/off/disabled states, the same values as Tingimento Textil's Modulo_Principal.
''' </summary>
Public Module Modulo_Padrao
    Public Cor_Fundo_Ligado As Color = Color.Red,
        Cor_Letra_Ligado As Color = Color.White,
        Cor_Fundo_Desligado As Color = Color.Green,
        Cor_Letra_Desligado As Color = Color.White,
        Cor_Fundo_Desabilitado As Color = Color.Orange,
        Cor_Letra_Desabilitado As Color = Color.Black
End Module

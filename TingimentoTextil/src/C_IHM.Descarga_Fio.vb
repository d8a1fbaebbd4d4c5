' Sets the caption and colours of home-screen button 10 from machine state flags. The cases are
' checked in a fixed priority: the PT100 lock first, then yarn draining in progress, then a
' discharge request while pressure is above a configured limit, and finally whether the discharge
' output is on or off. Captions come from Idiomas.Palavra, with indices picked by the language
' name in Config_Varchar(20). Exceptions are caught and their message is stored in Erro instead of
' being raised.
Imports System.Xml.XPath
Imports Tingimento_Textil.Modulo_Config

Partial Public Class C_IHM

    '###########################################################################
    '############################ SUB OPERACAO TELA HOME #######################
    '###########################################################################
    Private Sub SDescarga_Fio()
        ' If a step throws, the button keeps whatever was set before the failure and only Erro
        ' records it.
        Try
            '*************************** Descarga/Esgotamento *******************************
            If Temperatura.PT100_Bloqueio Then
                ' The PT100 lock overrides every other state, and its caption is a fixed string
                ' that does not follow the language setting.
                BTN_Fixo_Home(10).BackColor = Color.Yellow
                BTN_Fixo_Home(10).ForeColor = Color.Blue
                BTN_Fixo_Home(10).Text = "Descarga" & vbcrlf & "Bloqueada"
            Else

                If Descarga.Inicio_Esgotamento_Fio = True Then
                    ' Only the exact names "English" and "Español" match; any other value, empty
                    ' included, falls to the Case Else indices.
                    Select Case Config_Varchar(20)
                        Case "English" : BTN_Fixo_Home(10).Text = Idiomas.Palavra(139) & vbcrlf & Descarga.Esgota_HMS : Case "Español" : BTN_Fixo_Home(10).Text = Idiomas.Palavra(141) & vbcrlf & Descarga.Esgota_HMS : Case Else : BTN_Fixo_Home(10).Text = Idiomas.Palavra(146) & vbcrlf & Descarga.Esgota_HMS
                    End Select
                    BTN_Fixo_Home(10).BackColor = Color.Yellow : BTN_Fixo_Home(10).ForeColor = Color.Blue
                Else

                    ' Config_Int(254) is divided by ten, so it is stored in tenths: 25 gives a
                    ' limit of 2.5, and a pressure of 2.6 with a pending request shows this
                    ' warning.
                    If (PUBLICA.Frm_Botao_Descarga_Maquina = True Or PUBLICA.OPERACAO_Descarga = True) And PUBLICA.Pressao_Atual_Maquina > Config_Int(254) / 10 Then
                        Select Case Config_Varchar(20)
                            Case "English" : BTN_Fixo_Home(10).Text = Idiomas.Palavra(138) & vbcrlf & Idiomas.Palavra(128) & Idiomas.Palavra(42)
                            Case "Español" : BTN_Fixo_Home(10).Text = Idiomas.Palavra(140) & vbcrlf & Idiomas.Palavra(42) & Idiomas.Palavra(142)
                            Case Else : BTN_Fixo_Home(10).Text = Idiomas.Palavra(145) & vbcrlf & Idiomas.Palavra(45) & Idiomas.Palavra(147)
                        End Select
                        BTN_Fixo_Home(10).BackColor = Color.Yellow : BTN_Fixo_Home(10).ForeColor = Color.Blue

                    Else
                        ' Both branches below set the same caption, so only the colours tell
                        ' whether the discharge output is on or off.
                        If PUBLICA.Liga_Descarga_Maquina = True Then
                            'BOMBA funcionando 
                            Select Case Config_Varchar(20)
                                Case "English" : BTN_Fixo_Home(10).Text = Idiomas.Palavra(138) & vbcrlf & Idiomas.Palavra(4)
                                Case "Español" : BTN_Fixo_Home(10).Text = Idiomas.Palavra(140) & vbcrlf & Idiomas.Palavra(4)
                                Case Else : BTN_Fixo_Home(10).Text = Idiomas.Palavra(145) & vbcrlf & Idiomas.Palavra(4)
                            End Select
                            BTN_Fixo_Home(10).BackColor = Cor_Fundo_Ligado : BTN_Fixo_Home(10).ForeColor = Cor_Letra_Ligado
                        Else
                            'SEM BOMBA
                            Select Case Config_Varchar(20)
                                Case "English" : BTN_Fixo_Home(10).Text = Idiomas.Palavra(138) & vbcrlf & Idiomas.Palavra(4)
                                Case "Español" : BTN_Fixo_Home(10).Text = Idiomas.Palavra(140) & vbcrlf & Idiomas.Palavra(4)
                                Case Else : BTN_Fixo_Home(10).Text = Idiomas.Palavra(145) & vbcrlf & Idiomas.Palavra(4)
                            End Select
                            BTN_Fixo_Home(10).BackColor = Cor_Fundo_Desligado : BTN_Fixo_Home(10).ForeColor = Cor_Letra_Desligado
                        End If
                    End If
                End If
            End If

        Catch ex As Exception : Erro = ex.Message
        End Try
    End Sub

End Class

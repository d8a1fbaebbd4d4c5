Imports System.Timers

''' <summary>
''' Elapsed of System.Timers.Timer runs on a thread-pool thread. So Segundos and MiliSegundos change
''' outside the caller's thread.
''' </summary>
Public Class FB_Contador
    Public Const STATUS_PARADO As Byte = 0
    Public Const STATUS_PAUSADO As Byte = 1
    Public Const STATUS_INICIADO As Byte = 2


    Public Segundos As Long
    Public MiliSegundos As Long

    Private contador As New System.Timers.Timer

    Private lStatus As Byte = 0
    Private lMilisegundos As Boolean
    Private xnovo As Boolean
    Private ReadOnly travaContagem As New Object

    Public Sub New(Optional xMilisegundos As Boolean = False) 'esta void cria o contador e define o intervalo do mesmo. passo 2

        'o sub new define o contador como milisegundos ou segundos

        lMilisegundos = xMilisegundos



        Segundos = 0
        MiliSegundos = 0
        '----------------------------------------------
        'DEFINE OS ACESSOS AO TIMER ATRAVÉS DE HANDLE
        atribuiHandler()

        'DEFINE OS INTREVALOS DE TEMPO
        'ANTES DE HABILITAR O OBJETO DE TIMER
        If xMilisegundos = True Then
            ' Millisecond mode counts in 100 ms steps. Thresholds are effectively rounded up: 250
            ' is first reached at 300.
            contador.Interval = 100
        Else
            contador.Interval = 1000
        End If

        contador.Enabled = False

        '----------------------------------------------
    End Sub

    Private Sub atribuiHandler()  'contador r colocado pra funcionar passo 2

        AddHandler contador.Elapsed, AddressOf DispararTimer

    End Sub

    Public Sub DispararTimer(seder As Object, e As Timers.ElapsedEventArgs)

        SyncLock travaContagem
            If lMilisegundos = True Then

                MiliSegundos += 100

                'Cconta segundos
                Segundos = MiliSegundos \ 1000

            Else
                Segundos += 1
            End If
        End SyncLock

    End Sub

    Public Sub Iniciar() 'sub colocado pra funcionar passo 2
        lStatus = STATUS_INICIADO

        contador.Enabled = True

    End Sub

    Public Sub Parar()
        contador.Enabled = False

        ' A counter that was never started stays PARADO. A started one becomes PAUSADO.
        If lStatus <> STATUS_PARADO Then lStatus = STATUS_PAUSADO

    End Sub

    ''' <summary>
    ''' A running counter restarts from zero and keeps running. A stopped one is zeroed and marked
    ''' PARADO.
    ''' </summary>
    Public Sub Zerar()
        If contador.Enabled = True Then
            'para o timer, zera o intervalo, retorna base para 0 e inicia

            contador.Enabled = False

            SyncLock travaContagem
                MiliSegundos = 0
                Segundos = 0
            End SyncLock

            lStatus = STATUS_INICIADO

            contador.Enabled = True

            Exit Sub
        End If

        SyncLock travaContagem
            Segundos = 0
            MiliSegundos = 0
        End SyncLock

        lStatus = STATUS_PARADO

    End Sub

    Public Function Status() As Byte

        Return lStatus

    End Function


End Class

Imports System.Threading

''' <summary>
''' The eight receiver/transmitter pairs behind the gateway, polled round after round by one
''' background thread over Porta.
''' </summary>
Public Class ClMWDave

    Public Enum EnumStato
        Riposo
        PreAllarme
        Allarme
    End Enum

    ''' <summary>Pair n uses slot n-1; the units answer at R1..R8 and T1..T8.</summary>
    Public Rx(7) As ClDaveRx
    Public Tx(7) As ClDaveTx
    Public Loggers(7) As ClLogger
    Public Porta As New PortaRete

    Private Processo As Thread
    Private StatoProcesso As EnumStatoProcesso = EnumStatoProcesso.Arrestato

    Public Sub New()
        For i As Integer = 0 To 7
            Rx(i) = New ClDaveRx
            Tx(i) = New ClDaveTx
            Loggers(i) = New ClLogger
        Next
    End Sub

    Public Sub RunBackground()
        StatoProcesso = EnumStatoProcesso.Run
        Processo = New Thread(AddressOf Polling)
        Processo.IsBackground = True
        Processo.Start()
    End Sub

    ''' <summary>
    ''' Stops the poll and waits for the round under way to end.
    ''' </summary>
    Public Sub StopBackground()
        StatoProcesso = EnumStatoProcesso.Arrestato
        If Processo IsNot Nothing Then
            Processo.Join()
            Processo = Nothing
        End If
    End Sub

    Private Sub Polling()
        While StatoProcesso = EnumStatoProcesso.Run
            For i As Integer = 0 To 7
                If Rx(i).Configurata Then
                    Interroga(Rx(i), "R" & (i + 1))
                    Rx(i).Taratura.Registra(Rx(i).AlarmTime, Rx(i).AlarmValue)
                Else
                    Rx(i).Connessa = False
                End If
                If Tx(i).Configurata Then
                    Interroga(Tx(i), "T" & (i + 1))
                Else
                    Tx(i).Connessa = False
                End If
                If Rx(i).Configurata OrElse Tx(i).Configurata Then
                    Loggers(i).Scrivi(Rx(i), Tx(i))
                End If
            Next
            Thread.Sleep(100)
        End While
    End Sub

    ''' <summary>
    ''' One unit's turn: write its setup if asked, read its setup if asked, then read its status.
    ''' </summary>
    Private Sub Interroga(ByVal unita As ClDave, ByVal indirizzo As String)
        Dim campi() As String

        ' Reading IsOpen reconnects a dropped link.
        If Not Porta.IsOpen Then
            unita.Connessa = False
            Exit Sub
        End If
        Porta.DiscardInputBuffer()
        If unita.InviaConfigurazione Then
            campi = Richiesta(unita, indirizzo & "W " & unita.ComandoSetup())
            If campi IsNot Nothing Then
                unita.LeggiSetup(campi)
                unita.InviaConfigurazione = False
            End If
        End If
        If unita.ReadSetup Then
            campi = Richiesta(unita, indirizzo & "C")
            If campi IsNot Nothing Then
                unita.LeggiSetup(campi)
                unita.ReadSetup = False
            End If
        End If
        campi = Richiesta(unita, indirizzo & "S")
        If campi IsNot Nothing Then unita.LeggiStato(campi)
    End Sub

    ''' <summary>
    ''' Sends one request line and returns the fields of its reply, or Nothing when no reply
    ''' that echoes the request came within Porta.ReadTimeout; Connessa tells which.
    ''' </summary>
    Private Function Richiesta(ByVal unita As ClDave, ByVal testo As String) As String()
        Dim dati() As Byte = Text.Encoding.ASCII.GetBytes(testo & vbCr)
        Dim risposta As New Text.StringBuilder
        Dim carattere As Integer

        Try
            Porta.Write(dati, 0, dati.Length)
            carattere = Porta.ReadByte()
            While carattere <> 13
                If carattere < 0 Then Throw New IO.EndOfStreamException
                risposta.Append(ChrW(carattere))
                carattere = Porta.ReadByte()
            End While
        Catch ex As Exception
            unita.Connessa = False
            Return Nothing
        End Try
        Dim campi() As String = risposta.ToString.Split(" "c)
        unita.Connessa = campi(0) = testo.Split(" "c)(0)
        Return If(unita.Connessa, campi, Nothing)
    End Function

End Class

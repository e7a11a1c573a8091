' Exposes a TCP connection through members shaped like a serial port's: a pending byte count,
' timeouts, buffer sizes, and byte reads and writes. PortName must be set as "address:port" before
' Open. Open discards any earlier client and connects a new one within one second. IsOpen
' reconnects on demand whenever the link is down. Every read, write and setting goes to the
' current client or its network stream, so a client must exist first.
Imports System.Net.Sockets
Imports System.Net

Public Enum EnumStatoProcesso
    Arrestato
    Run
    Pausa
End Enum

Public Class PortaRete
    Private sck As TcpClient
    Private ipep As IPEndPoint

    ''' <summary>
    ''' Bytes already received and waiting to be read; checking does not block.
    ''' </summary>
    Public ReadOnly Property BytesToRead() As Integer
        Get
            Return sck.Available
        End Get
    End Property

    ''' <summary>
    ''' Always 0: writes go straight to the stream with no outgoing queue.
    ''' </summary>
    Public ReadOnly Property BytesToWrite() As Integer
        Get
            Return 0
        End Get
    End Property

    Public Sub Close()
        ' A link that dropped or never connected has no stream; the client is closed all the same.
        Try
            sck.GetStream.Close()
        Catch ex As Exception

        End Try
        sck.Close()
    End Sub

    ''' <summary>
    ''' Open replaces the client, so the object returned changes after each reconnect.
    ''' </summary>
    Public Function GetSyncRoot() As Object
        Return sck
    End Function

    ''' <summary>
    ''' Reading this property can block for up to a second, because a missing or dropped link
    ''' triggers Open. Connect failures are swallowed, and a new link gets a 100 ms receive timeout.
    ''' </summary>
    Public ReadOnly Property IsOpen() As Boolean
        Get
            If sck.Client Is Nothing OrElse sck.Connected = False Then
                Try
                    Open()
                    sck.ReceiveTimeout = 100
                Catch ex As Exception

                End Try
            End If
            If sck.Client Is Nothing Then Return False
            Return sck.Connected
        End Get
    End Property

    Public Sub Open()
        Dim res As IAsyncResult
        Dim suc As Boolean

        If Not (sck Is Nothing) Then
            Try
                sck.GetStream.Close()
            Catch ex As Exception

            End Try

            Try
                sck.Close()
            Catch ex As Exception

            End Try
        End If

        ' A fresh client is needed because a closed TcpClient cannot connect again.
        sck = New TcpClient
        res = sck.BeginConnect(ipep.Address, ipep.Port, Nothing, Nothing)
        ' Waits at most 1000 ms for the connection, then closes the client and throws; a refused
        ' or failed connection throws from EndConnect.
        suc = res.AsyncWaitHandle.WaitOne(1000, True)
        If Not suc Then
            sck.Close()
            Throw New Exception("Apertura canale TCP fallita")
        End If
        sck.EndConnect(res)
    End Sub

    Public Property PortName() As String
        Get
            If ipep Is Nothing Then Return "NONE"
            Return ipep.Address.ToString
        End Get
        Set(ByVal value As String)
            ' Expects "address:port": without a colon parts(1) throws, and a malformed address
            ' throws from IPAddress.Parse. The getter gives back only the address, not the port.
            Dim parts() As String = value.Split(":"c)
            ipep = New IPEndPoint(System.Net.IPAddress.Parse(parts(0)), CInt(parts(1)))
        End Set
    End Property

    Public Function Read(ByVal buffer() As Byte, ByVal offset As Integer, ByVal count As Integer) As Integer
        Return sck.GetStream.Read(buffer, offset, count)
    End Function

    Public Property ReadBufferSize() As Integer
        Get
            Return sck.ReceiveBufferSize
        End Get
        Set(ByVal value As Integer)
            sck.ReceiveBufferSize = value
        End Set
    End Property

    Public Function ReadByte() As Integer
        Return sck.GetStream.ReadByte
    End Function

    ''' <summary>
    ''' Returns one raw byte, the same as ReadByte, with no character decoding.
    ''' </summary>
    Public Function ReadChar() As Integer
        Return sck.GetStream.ReadByte
    End Function

    Public Property ReadTimeout() As Integer
        Get
            Return sck.ReceiveTimeout
        End Get
        Set(ByVal value As Integer)
            sck.ReceiveTimeout = value
        End Set
    End Property

    Public Sub Write(ByVal buffer() As Byte, ByVal offset As Integer, ByVal count As Integer)
        sck.GetStream.Write(buffer, offset, count)
    End Sub

    Public Property WriteBufferSize() As Integer
        Get
            Return sck.SendBufferSize
        End Get
        Set(ByVal value As Integer)
            sck.SendBufferSize = value
        End Set
    End Property

    Public Property WriteTimeout() As Integer
        Get
            Return sck.SendTimeout
        End Get
        Set(ByVal value As Integer)
            sck.SendTimeout = value
        End Set
    End Property

    ''' <summary>
    ''' Drops pending input one byte at a time until none is available; any error simply ends the
    ''' drain.
    ''' </summary>
    Public Sub DiscardInputBuffer()
        Try
            While BytesToRead > 0
                ReadByte()
            End While
        Catch ex As Exception

        End Try
    End Sub
End Class

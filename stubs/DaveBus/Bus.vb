' Simulates sixteen addressable units, R1..R8 and T1..T8, as a table of text fields per unit, and
' answers their line protocol over TCP on the loopback address. Start opens the listener and a
' thread that accepts connections. Each connection is served on its own thread, which collects
' bytes up to a CR and passes the line to Rispondi. Rispondi answers S with the state, flags,
' readings and reading states, C with the setup, and W by storing the sent setup and echoing it
' back; a unit whose online field is not 1 gets no reply. Comando sets any field from typed lines,
' under the same lock on Unita as Rispondi.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

' Part of the bus stand-in: the units R1..R8 and T1..T8 with their fields, and the listener
' that answers their S, C and W requests.
Public Class Bus

    ' Field names of each kind of unit, in the order in which the replies carry them.
    Private Shared ReadOnly RxFlags() As String = {"Tamper", "Errore", "SupplyError", "BatteryError", "LowSensitivity", "Interference", "WrongFrequency", "Alarm"}
    Private Shared ReadOnly RxLetture() As String = {"Frequency=2000", "InputVoltage=1.2", "SignalCenterVoltage=2.5", "AnalogSupplyVoltage=5.0", "SupplyVoltage=12.1", "BatteryVoltage=13.4", "AGC_20=45", "AlarmTime=0", "AlarmValue=0", "Temperature=24.5"}
    Private Shared ReadOnly RxStati() As String = {"FrequencyState", "SignalCenterVoltageState", "AnalogSupplyVoltageState", "SupplyVoltageState", "BatteryVoltageState", "AGC_20State", "TemperatureState"}
    Private Shared ReadOnly RxSetup() As String = {"SetupRxOff=0", "SetupTest=0", "SetupLowSensitivity=0", "SetupBalancedInput=1", "SetupUpDownTest=0", "SetupBatteryConnect=1"}
    Private Shared ReadOnly RxSetupNumeri() As String = {"SetupFrequency=1", "SetupDelayTime=300", "SetupSensitivity=50"}
    Private Shared ReadOnly TxFlags() As String = {"Tamper", "Errore", "SupplyError", "BatteryError", "OutputError", "ExternalOff"}
    Private Shared ReadOnly TxLetture() As String = {"OutputVoltage=8.5", "FirstAntenna=3.2", "SecondAntenna=3.1", "ModulatedVoltage=6.0", "SupplyVoltage=12.0", "BatteryVoltage=13.2", "Temperature=25.0"}
    Private Shared ReadOnly TxStati() As String = {"OutputVoltageState", "FirstAntennaState", "SecondAntennaState", "ModulatedVoltageState", "SupplyVoltageState", "BatteryVoltageState", "TemperatureState"}
    Private Shared ReadOnly TxSetup() As String = {"SetupTxOn=1", "SetupSecondAntenna=1", "SetupBatteryConnect=1"}
    Private Shared ReadOnly TxSetupNumeri() As String = {"SetupFrequency=1"}

    ''' <summary>The fields of each unit by name, "online" and "state" among them.</summary>
    Private ReadOnly Unita As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)
    Private Listener As TcpListener

    Public Sub New()
        For n As Integer = 1 To 8
            Unita("R" & n) = Campi(RxFlags, RxLetture, RxStati, RxSetup, RxSetupNumeri)
            Unita("T" & n) = Campi(TxFlags, TxLetture, TxStati, TxSetup, TxSetupNumeri)
        Next
    End Sub

    Private Shared Function Campi(ByVal ParamArray gruppi()() As String) As Dictionary(Of String, String)
        Dim risultato As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        risultato("online") = "1"
        risultato("state") = "0"
        For Each gruppo As String() In gruppi
            For Each campo As String In gruppo
                Dim parti() As String = (campo & "=0").Split("="c)
                risultato(parti(0)) = parti(1)
            Next
        Next
        Return risultato
    End Function

    ''' <summary>The port listened on; Start with 0 picks a free one.</summary>
    Public ReadOnly Property Porta As Integer
        Get
            Return CType(Listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public Sub Start(ByVal porta As Integer)
        Listener = New TcpListener(IPAddress.Loopback, porta)
        Listener.Start()
        Dim ascolto As New Thread(AddressOf Accetta)
        ascolto.IsBackground = True
        ascolto.Start()
    End Sub

    Private Sub Accetta()
        While True
            Dim client As TcpClient = Listener.AcceptTcpClient()
            Dim collegamento As New Thread(AddressOf Servi)
            collegamento.IsBackground = True
            collegamento.Start(client)
        End While
    End Sub

    ''' <summary>Answers each request line, ended by CR, of one connection.</summary>
    Private Sub Servi(ByVal client As Object)
        Dim flusso As NetworkStream = CType(client, TcpClient).GetStream()
        Dim richiesta As New Text.StringBuilder
        Try
            Dim carattere As Integer = flusso.ReadByte()
            While carattere >= 0
                If carattere = 13 Then
                    Dim risposta As String = Rispondi(richiesta.ToString.Trim)
                    If risposta IsNot Nothing Then
                        Dim dati() As Byte = Text.Encoding.ASCII.GetBytes(risposta & vbCr)
                        flusso.Write(dati, 0, dati.Length)
                    End If
                    richiesta.Clear()
                Else
                    richiesta.Append(ChrW(carattere))
                End If
                carattere = flusso.ReadByte()
            End While
        Catch ex As IO.IOException
        End Try
        CType(client, TcpClient).Close()
    End Sub

    ''' <summary>The reply to one request, or Nothing for an absent, silent or unknown unit.</summary>
    Public Function Rispondi(ByVal richiesta As String) As String
        Dim parti() As String = richiesta.Split(" "c)
        If parti(0).Length <> 3 OrElse Not Unita.ContainsKey(parti(0).Substring(0, 2)) Then Return Nothing
        Dim indirizzo As String = parti(0).Substring(0, 2)
        Dim rx As Boolean = indirizzo.StartsWith("R")
        SyncLock Unita
            Dim campi As Dictionary(Of String, String) = Unita(indirizzo)
            If campi("online") <> "1" Then Return Nothing
            Select Case parti(0).Substring(2).ToUpperInvariant
                Case "S"
                    Return String.Join(" ", parti(0), campi("state"), Unisci(campi, If(rx, RxFlags, TxFlags), ""), _
                                       Unisci(campi, If(rx, RxLetture, TxLetture), " "), Unisci(campi, If(rx, RxStati, TxStati), ""))
                Case "W"
                    Dim flags() As String = If(rx, RxSetup, TxSetup)
                    Dim numeri() As String = If(rx, RxSetupNumeri, TxSetupNumeri)
                    If parti.Length <> numeri.Length + 2 OrElse parti(1).Length <> flags.Length Then Return Nothing
                    For i As Integer = 0 To flags.Length - 1
                        campi(flags(i).Split("="c)(0)) = parti(1)(i)
                    Next
                    For i As Integer = 0 To numeri.Length - 1
                        campi(numeri(i).Split("="c)(0)) = parti(i + 2)
                    Next
                    Return indirizzo & "W " & Setup(campi, rx)
                Case "C"
                    Return indirizzo & "C " & Setup(campi, rx)
            End Select
        End SyncLock
        Return Nothing
    End Function

    Private Shared Function Setup(ByVal campi As Dictionary(Of String, String), ByVal rx As Boolean) As String
        Return Unisci(campi, If(rx, RxSetup, TxSetup), "") & " " & Unisci(campi, If(rx, RxSetupNumeri, TxSetupNumeri), " ")
    End Function

    Private Shared Function Unisci(ByVal campi As Dictionary(Of String, String), ByVal nomi() As String, ByVal separatore As String) As String
        Dim valori As New List(Of String)
        For Each nome As String In nomi
            valori.Add(campi(nome.Split("="c)(0)))
        Next
        Return String.Join(separatore, valori)
    End Function

    ''' <summary>
    ''' Takes a typed line "&lt;unit&gt; &lt;field&gt; &lt;value&gt;" and sets that field; says
    ''' what it did, or which fields the unit has.
    ''' </summary>
    Public Function Comando(ByVal riga As String) As String
        Dim parti() As String = riga.Trim.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        If parti.Length = 0 OrElse Not Unita.ContainsKey(parti(0)) Then Return "units: R1..R8, T1..T8"
        SyncLock Unita
            Dim campi As Dictionary(Of String, String) = Unita(parti(0))
            If parti.Length <> 3 OrElse Not campi.ContainsKey(parti(1)) Then
                Return parti(0).ToUpperInvariant & " fields: " & String.Join(" ", campi.Keys)
            End If
            campi(parti(1)) = parti(2)
        End SyncLock
        Return parti(0).ToUpperInvariant & " " & parti(1) & " = " & parti(2)
    End Function

End Class

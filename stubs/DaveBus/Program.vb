' Stand-in for the sixteen perimeter units behind the serial-to-TCP gateway, for trying the
' program without the hardware. It listens on 127.0.0.1 and answers the bus protocol that the
' README describes; lines typed on standard input set a unit's fields.
Module Program

    Sub Main(ByVal args() As String)
        Dim porta As Integer = If(args.Length > 0, CInt(args(0)), 8001)
        Dim gateway As New Bus
        gateway.Start(porta)
        Console.WriteLine("DaveBus listening on 127.0.0.1:{0}; type ""<unit> <field> <value>"", such as ""R3 Alarm 1""", gateway.Porta)
        Dim riga As String = Console.ReadLine()
        While riga IsNot Nothing
            If riga.Trim <> "" Then Console.WriteLine(gateway.Comando(riga))
            riga = Console.ReadLine()
        End While
        ' Without standard input the units keep answering until the process is ended.
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module

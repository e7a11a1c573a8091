''' <summary>
''' Holds the shared MWDave object and the endpoint that PortName joins as address:port.
''' </summary>
Module MainModule
    Public MWDave As ClMWDave = New ClMWDave

    Public IpAddress As String = "192.168.1.222"
    Public IpPort As String = "8001"

    Public Function PortName() As String
        Return String.Format("{0}:{1}", IpAddress, IpPort)
    End Function
End Module

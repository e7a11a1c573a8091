''' <summary>
''' One transmitter on the bus, as last read by ClMWDave's poll.
''' </summary>
Public Class ClDaveTx
    Inherits ClDave

    ''' <summary>
    ''' Bits 4 and 5 of the S reply's flag field; the base class reads bits 0 to 3.
    ''' </summary>
    Public Property OutputError As Boolean
    Public Property ExternalOff As Boolean

    ''' <summary>
    ''' Fields 3 to 9 of the S reply, parsed with Val.
    ''' </summary>
    Public Property OutputVoltage As Double
    Public Property FirstAntenna As Double
    Public Property SecondAntenna As Double
    Public Property ModulatedVoltage As Double
    Public Property SupplyVoltage As Double
    Public Property BatteryVoltage As Double
    Public Property Temperature As Double

    ''' <summary>
    ''' One digit each of field 10, in the order LeggiStato reads them.
    ''' </summary>
    Public Property StatoOutputVoltage As ClMWDave.EnumStato
    Public Property StatoFirstAntenna As ClMWDave.EnumStato
    Public Property StatoSecondAntenna As ClMWDave.EnumStato
    Public Property StatoModulatedVoltage As ClMWDave.EnumStato
    Public Property StatoSupplyVoltage As ClMWDave.EnumStato
    Public Property StatoBatteryVoltage As ClMWDave.EnumStato
    Public Property StatoTemperature As ClMWDave.EnumStato

    ''' <summary>
    ''' LeggiSetup overwrites this object's fields in place, and ComandoSetup reads them.
    ''' </summary>
    Public Property Setup As New ClTxSetup

    Public Class ClTxSetup
        Public Property TxOn As Boolean
        Public Property SecondAntenna As Boolean
        Public Property BatteryConnect As Boolean
        ''' <summary>Channel 1 to 4.</summary>
        Public Property Frequency As Integer
    End Class

    Friend Overrides Function ComandoSetup() As String
        ' Unlike the receiver, this sends no delay or sensitivity. With TxOn and BatteryConnect
        ' set and Frequency 3 it gives "101 3".
        Return Flags(Setup.TxOn, Setup.SecondAntenna, Setup.BatteryConnect) & " " & Setup.Frequency
    End Function

    Friend Overrides Sub LeggiSetup(ByVal campi() As String)
        ' The three flag characters of field 1 follow the order ComandoSetup writes them in.
        Setup.TxOn = Flag(campi(1), 0)
        Setup.SecondAntenna = Flag(campi(1), 1)
        Setup.BatteryConnect = Flag(campi(1), 2)
        Setup.Frequency = Val(campi(2))
    End Sub

    Friend Overrides Sub LeggiStato(ByVal campi() As String)
        ' The base class reads the state and bits 0 to 3 first.
        MyBase.LeggiStato(campi)
        OutputError = Flag(campi(2), 4)
        ExternalOff = Flag(campi(2), 5)
        OutputVoltage = Val(campi(3))
        FirstAntenna = Val(campi(4))
        SecondAntenna = Val(campi(5))
        ModulatedVoltage = Val(campi(6))
        SupplyVoltage = Val(campi(7))
        BatteryVoltage = Val(campi(8))
        Temperature = Val(campi(9))
        ' A digit of 0 gives Riposo, which the forms paint light green.
        StatoOutputVoltage = Val(campi(10)(0))
        StatoFirstAntenna = Val(campi(10)(1))
        StatoSecondAntenna = Val(campi(10)(2))
        StatoModulatedVoltage = Val(campi(10)(3))
        StatoSupplyVoltage = Val(campi(10)(4))
        StatoBatteryVoltage = Val(campi(10)(5))
        StatoTemperature = Val(campi(10)(6))
    End Sub

End Class

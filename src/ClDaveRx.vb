''' <summary>
''' One receiver on the bus, as last read by ClMWDave's poll.
''' </summary>
Public Class ClDaveRx
    Inherits ClDave

    ''' <summary>
    ''' Bits 4 to 7 of the S reply's flag field, read by LeggiStato after the base class has read
    ''' bits 0 to 3.
    ''' </summary>
    Public Property LowSensitivity As Boolean
    Public Property Interference As Boolean
    Public Property WrongFrequency As Boolean
    Public Property Alarm As Boolean

    ''' <summary>
    ''' Readings from fields 3 to 12 of the S reply, parsed with Val, which reads '.' as the decimal
    ''' point and gives 0 for text that does not start with a number.
    ''' </summary>
    Public Property Frequency As Double
    Public Property InputVoltage As Double
    Public Property SignalCenterVoltage As Double
    Public Property AnalogSupplyVoltage As Double
    Public Property SupplyVoltage As Double
    Public Property BatteryVoltage As Double
    Public Property AGC_20 As Double
    Public Property AlarmTime As Double
    Public Property AlarmValue As Double
    Public Property Temperature As Double

    ''' <summary>
    ''' One state a reading, each taken from one digit of field 13; the forms turn each into a
    ''' colour through the Colore indexer.
    ''' </summary>
    Public Property StatoFrequency As ClMWDave.EnumStato
    Public Property StatoSignalCenterVoltage As ClMWDave.EnumStato
    Public Property StatoAnalogSupplyVoltage As ClMWDave.EnumStato
    Public Property StatoSupplyVoltage As ClMWDave.EnumStato
    Public Property StatoBatteryVoltage As ClMWDave.EnumStato
    Public Property StatoAGC_20 As ClMWDave.EnumStato
    Public Property StatoTemperature As ClMWDave.EnumStato

    ''' <summary>Delay time and sensitivity as the unit's setup holds them.</summary>
    Public Property AlarmDelayTime As Double
    ''' <summary>
    ''' Filled from fields 3 and 4 of a C or W reply.
    ''' </summary>
    Public Property Sensitivity As Double
    ''' <summary>Delay time and sensitivity to be written with the next setup.</summary>
    Public Property ConfigAlarmDelayTime As Double
    ''' <summary>
    ''' ComandoSetup sends these; a W reply fills AlarmDelayTime and Sensitivity, so these keep the
    ''' values typed in the form.
    ''' </summary>
    Public Property ConfigSensitivity As Double

    ''' <summary>
    ''' LeggiSetup overwrites this object's fields in place, and ComandoSetup reads them.
    ''' </summary>
    Public Property Setup As New ClRxSetup
    ''' <summary>
    ''' The poll feeds it AlarmTime and AlarmValue after each turn of this receiver.
    ''' </summary>
    Public Property Taratura As New ClTaratura

    Public Class ClRxSetup
        Public Property RxOff As Boolean
        Public Property Test As Boolean
        Public Property LowSensitivity As Boolean
        Public Property BalancedInput As Boolean
        Public Property UpDownTest As Boolean
        Public Property BatteryConnect As Boolean
        ''' <summary>Channel 1 to 4.</summary>
        Public Property Frequency As Integer
    End Class

    Friend Overrides Function ComandoSetup() As String
        ' With only RxOff set, Frequency 2, delay 1.5 and sensitivity 3 this gives "100000 2 1.5
        ' 3", and Interroga puts "R1W " before it.
        Return String.Join(" ", Flags(Setup.RxOff, Setup.Test, Setup.LowSensitivity, Setup.BalancedInput, Setup.UpDownTest, Setup.BatteryConnect), _
                           Setup.Frequency, Numero(ConfigAlarmDelayTime), Numero(ConfigSensitivity))
    End Function

    Friend Overrides Sub LeggiSetup(ByVal campi() As String)
        ' campi(0) is the echoed address and command, already checked by Richiesta; the six flags
        ' follow the order ComandoSetup writes them in.
        Setup.RxOff = Flag(campi(1), 0)
        Setup.Test = Flag(campi(1), 1)
        Setup.LowSensitivity = Flag(campi(1), 2)
        Setup.BalancedInput = Flag(campi(1), 3)
        Setup.UpDownTest = Flag(campi(1), 4)
        Setup.BatteryConnect = Flag(campi(1), 5)
        Setup.Frequency = Val(campi(2))
        ' A W reply fills AlarmDelayTime and Sensitivity, not the Config values, so the shown
        ' setup is what the unit reports back.
        AlarmDelayTime = Val(campi(3))
        Sensitivity = Val(campi(4))
    End Sub

    Friend Overrides Sub LeggiStato(ByVal campi() As String)
        ' The base class reads field 1 as the state and bits 0 to 3 of field 2 first.
        MyBase.LeggiStato(campi)
        LowSensitivity = Flag(campi(2), 4)
        Interference = Flag(campi(2), 5)
        WrongFrequency = Flag(campi(2), 6)
        Alarm = Flag(campi(2), 7)
        Frequency = Val(campi(3))
        InputVoltage = Val(campi(4))
        SignalCenterVoltage = Val(campi(5))
        AnalogSupplyVoltage = Val(campi(6))
        SupplyVoltage = Val(campi(7))
        BatteryVoltage = Val(campi(8))
        AGC_20 = Val(campi(9))
        AlarmTime = Val(campi(10))
        AlarmValue = Val(campi(11))
        Temperature = Val(campi(12))
        ' Each character is read on its own, so a digit of 1 gives PreAllarme and a digit of 2
        ' gives Allarme.
        StatoFrequency = Val(campi(13)(0))
        StatoSignalCenterVoltage = Val(campi(13)(1))
        StatoAnalogSupplyVoltage = Val(campi(13)(2))
        StatoSupplyVoltage = Val(campi(13)(3))
        StatoBatteryVoltage = Val(campi(13)(4))
        StatoAGC_20 = Val(campi(13)(5))
        StatoTemperature = Val(campi(13)(6))
    End Sub

End Class

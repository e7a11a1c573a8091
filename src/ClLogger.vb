Imports System.IO

''' <summary>
''' Writes the readings of one pair to a text file, one tab-separated line a poll, while Running.
''' </summary>
Public Class ClLogger

    Public Running As Boolean
    Private File As StreamWriter

    ''' <summary>
    ''' Creates or overwrites the file and writes the header; False when it can't be opened.
    ''' </summary>
    Public Function StartLogger(ByVal fileName As String) As Boolean
        SyncLock Me
            Try
                File = New StreamWriter(fileName, False)
            Catch ex As Exception
                Return False
            End Try
            File.AutoFlush = True
            File.WriteLine(String.Join(vbTab, "Time", _
                "Rx Connessa", "Rx Stato", "Rx Tamper", "Rx Errore", "Rx SupplyError", "Rx BatteryError", "Rx LowSensitivity", _
                "Rx Interference", "Rx WrongFrequency", "Rx Alarm", "Rx Frequency", "Rx InputVoltage", "Rx SignalCenterVoltage", _
                "Rx AnalogSupplyVoltage", "Rx SupplyVoltage", "Rx BatteryVoltage", "Rx AGC_20", "Rx AlarmTime", "Rx AlarmValue", _
                "Rx Temperature", _
                "Tx Connessa", "Tx Stato", "Tx Tamper", "Tx Errore", "Tx SupplyError", "Tx BatteryError", "Tx OutputError", _
                "Tx ExternalOff", "Tx OutputVoltage", "Tx FirstAntenna", "Tx SecondAntenna", "Tx ModulatedVoltage", _
                "Tx SupplyVoltage", "Tx BatteryVoltage", "Tx Temperature"))
            Running = True
            Return True
        End SyncLock
    End Function

    Public Sub StopLogger()
        SyncLock Me
            Running = False
            File.Close()
        End SyncLock
    End Sub

    ''' <summary>
    ''' Called by the poll for each round in which it polls the pair.
    ''' </summary>
    Friend Sub Scrivi(ByVal rx As ClDaveRx, ByVal tx As ClDaveTx)
        SyncLock Me
            If Not Running Then Exit Sub
            File.WriteLine(String.Join(vbTab, Now, _
                rx.Connessa, rx.Stato, rx.Tamper, rx.Errore, rx.SupplyError, rx.BatteryError, rx.LowSensitivity, _
                rx.Interference, rx.WrongFrequency, rx.Alarm, rx.Frequency, rx.InputVoltage, rx.SignalCenterVoltage, _
                rx.AnalogSupplyVoltage, rx.SupplyVoltage, rx.BatteryVoltage, rx.AGC_20, rx.AlarmTime, rx.AlarmValue, _
                rx.Temperature, _
                tx.Connessa, tx.Stato, tx.Tamper, tx.Errore, tx.SupplyError, tx.BatteryError, tx.OutputError, _
                tx.ExternalOff, tx.OutputVoltage, tx.FirstAntenna, tx.SecondAntenna, tx.ModulatedVoltage, _
                tx.SupplyVoltage, tx.BatteryVoltage, tx.Temperature))
        End SyncLock
    End Sub

End Class

''' <summary>
''' Records the alarm readings of one receiver while an intrusion analysis runs, and suggests the
''' delay time and sensitivity under which every recorded intrusion would still raise the alarm.
''' </summary>
Public Class ClTaratura

    ''' <summary>
    ''' Reading 0 is the one given to StartTaratura; AlarmTime grows before AlarmValue, so a loop
    ''' bounded by AlarmValue.Length never reads past AlarmTime.
    ''' </summary>
    Public AlarmTime() As Double
    Public AlarmValue() As Double
    Private Registrazione As Boolean

    Public Sub StartTaratura(ByVal alarmTime As Double, ByVal alarmValue As Double)
        Me.AlarmTime = New Double() {alarmTime}
        Me.AlarmValue = New Double() {alarmValue}
        Registrazione = True
    End Sub

    Public Sub StopTaratura()
        Registrazione = False
    End Sub

    ''' <summary>
    ''' Called by the poll with the receiver's readings: a reading that differs from the last
    ''' recorded one is a new intrusion measured by the unit.
    ''' </summary>
    Friend Sub Registra(ByVal alarmTime As Double, ByVal alarmValue As Double)
        If Not Registrazione Then Exit Sub
        Dim n As Integer = Me.AlarmValue.Length
        If alarmTime = Me.AlarmTime(n - 1) AndAlso alarmValue = Me.AlarmValue(n - 1) Then Exit Sub
        Dim tempi() As Double = Me.AlarmTime
        Dim valori() As Double = Me.AlarmValue
        ReDim Preserve tempi(n)
        ReDim Preserve valori(n)
        tempi(n) = alarmTime
        valori(n) = alarmValue
        Me.AlarmTime = tempi
        Me.AlarmValue = valori
    End Sub

    Public Function CorrectDelayTime() As Double
        Return Minimo(AlarmTime)
    End Function

    Public Function CorrectSensitivity() As Double
        Return Minimo(AlarmValue)
    End Function

    ''' <summary>The smallest of readings 1..n; with no reading past 0, reading 0.</summary>
    Private Function Minimo(ByVal letture() As Double) As Double
        If letture.Length = 1 Then Return letture(0)
        Dim risultato As Double = letture(1)
        For i As Integer = 2 To letture.Length - 1
            risultato = Math.Min(risultato, letture(i))
        Next
        Return risultato
    End Function

End Class

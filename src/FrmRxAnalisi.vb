''' <summary>
''' Runs a calibration on one receiver of MWDave, picked by nrColonnina, and lists its readings as
''' they arrive. Start clears the list, starts calibration with that receiver's alarm time and
''' value, then starts a timer whose ticks append new entries. Stop halts both and shows the
''' suggested delay time and sensitivity. Closing the form also stops calibration.
''' </summary>
Public Class FrmRxAnalisi

    Dim nrLast As Integer = 0
    ''' <summary>
    ''' One-based receiver number: every access uses Rx(nrColonnina - 1), so it must be at least 1
    ''' before Start is clicked or the form closes.
    ''' </summary>
    Public nrColonnina As Integer = 0

    Private Sub FrmRxAnalisi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        BtnStop.Enabled = False
    End Sub

    Private Sub FrmRxAnalisi_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MWDave.Rx(nrColonnina - 1).Taratura.StopTaratura()
    End Sub

    Private Sub BtnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStart.Click
        BtnStart.Enabled = False
        nrLast = 1

        ListaTarature.Items.Clear()
        LblMsg.Text = ""
        MWDave.Rx(nrColonnina - 1).Taratura.StartTaratura(MWDave.Rx(nrColonnina - 1).AlarmTime, MWDave.Rx(nrColonnina - 1).AlarmValue)
        BtnStop.Enabled = True

        TmUpdate.Start()
    End Sub

    Private Sub BtnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStop.Click
        BtnStop.Enabled = False
        TmUpdate.Stop()

        MWDave.Rx(nrColonnina - 1).Taratura.StopTaratura()

        Dim msg As String = String.Format("Suggested setup values:{0}{0}Delay Time = {1:0} ms.{0}{0}Sensitivity  = {2:0} %", _
                                          vbNewLine, _
                                          MWDave.Rx(nrColonnina - 1).Taratura.CorrectDelayTime(), _
                                          MWDave.Rx(nrColonnina - 1).Taratura.CorrectSensitivity())
        LblMsg.Text = msg
        BtnStart.Enabled = True
    End Sub

    Private Sub TmUpdate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmUpdate.Tick
        TmUpdate.Stop()
        Try
            Dim i As Integer
            Dim lstItem As ListViewItem
            ' Resumes at nrLast. With nrLast 1 and five values it adds indexes 1 to 4, and the
            ' finished loop leaves i at 5 for the next tick.
            For i = nrLast To MWDave.Rx(nrColonnina - 1).Taratura.AlarmValue.Length - 1
                lstItem = ListaTarature.Items.Add(MWDave.Rx(nrColonnina - 1).Taratura.AlarmTime(i))
                lstItem.SubItems.Add(MWDave.Rx(nrColonnina - 1).Taratura.AlarmValue(i))
            Next
            nrLast = i
        Catch ex As Exception

        End Try
        TmUpdate.Start()
    End Sub


End Class

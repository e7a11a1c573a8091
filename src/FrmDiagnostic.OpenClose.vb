' Loads and closes the diagnostic form for one column, chosen by the 1-based NrColonnina, which
' indexes the MWDave Rx, Tx and Loggers arrays at NrColonnina - 1. On load it copies the receiver
' and transmitter setup into check boxes, radio buttons and text boxes, then runs the graphics
' tick once by hand. On close it sets ReadSetup on both the Rx and Tx entries.
' RiempiDettaglioDiagnostica runs the six status, setup and analog-value fill routines in one
' call.
Partial Public Class FrmDiagnostic
    Inherits System.Windows.Forms.Form

    Private Sub FrmDiagnostic_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' The logging button is switched to its stop look only when this column's logger is
        ' already running.
        If MainModule.MWDave.Loggers(NrColonnina - 1).Running Then
            BtnLogging.Image = My.Resources.database_remove_48
            BtnLogging.Text = "&Stop logger"
        End If

        GBoxRxDiagn.Text = $"Rx {NrColonnina}"
        GBoxTxDiagn.Text = $"Tx {NrColonnina}"
        RiempiDettaglioRxConfig()
        RiempiDettaglioTxConfig()
        ' Passing Nothing for both arguments fills the graphics straight away instead of waiting
        ' for the first timer tick.
        TmGrafica_Tick(Nothing, Nothing)

    End Sub
    Private Sub FrmDiagnostic_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainModule.MWDave.Rx(NrColonnina - 1).ReadSetup = True
        MainModule.MWDave.Tx(NrColonnina - 1).ReadSetup = True
    End Sub
    Private Sub RiempiDettaglioDiagnostica()
        RiempiDettaglioRxStatus()
        RiempiDettaglioRxSetup()
        RiempiDettaglioRxAnalogValue()
        RiempiDettaglioTxStatus()
        RiempiDettaglioTxSetup()
        RiempiDettaglioTxAnalogValue()
    End Sub
    Private Sub RiempiDettaglioRxConfig()
        Dim objSetupRx As ClDaveRx.ClRxSetup = MainModule.MWDave.Rx(NrColonnina - 1).Setup
        ChkRxSeOff.Checked = objSetupRx.RxOff
        ChkRxSeTest.Checked = objSetupRx.Test
        ChkRxSeLSens.Checked = objSetupRx.LowSensitivity
        ChkRxSeBalIn.Checked = objSetupRx.BalancedInput
        ChkRxSeUDTest.Checked = objSetupRx.UpDownTest
        ChkRxSeBatCon.Checked = objSetupRx.BatteryConnect
        ' Values 1 to 3 pick the matching button, and any other value, such as 0 or 7, picks the
        ' fourth.
        Select Case objSetupRx.Frequency
            Case 1
                RBtnRxFreq1.Checked = True
            Case 2
                RBtnRxFreq2.Checked = True
            Case 3
                RBtnRxFreq3.Checked = True
            Case Else
                RBtnRxFreq4.Checked = True
        End Select
        objSetupRx = Nothing
        TxtRxADTime.Text = MainModule.MWDave.Rx(NrColonnina - 1).AlarmDelayTime
        TxtRxASens.Text = MainModule.MWDave.Rx(NrColonnina - 1).Sensitivity
    End Sub
    Private Sub RiempiDettaglioTxConfig()
        Dim objSetupTx As ClDaveTx.ClTxSetup = MainModule.MWDave.Tx(NrColonnina - 1).Setup
        ' The check box is inverted, so it is checked when TxOn is False.
        ChkTxSeOnOff.Checked = Not objSetupTx.TxOn
        ChkTxSeBatCon.Checked = objSetupTx.BatteryConnect
        Select Case objSetupTx.Frequency
            Case 1
                RBtnTxFreq1.Checked = True
            Case 2
                RBtnTxFreq2.Checked = True
            Case 3
                RBtnTxFreq3.Checked = True
            Case Else
                RBtnTxFreq4.Checked = True
        End Select
        objSetupTx = Nothing
    End Sub

End Class

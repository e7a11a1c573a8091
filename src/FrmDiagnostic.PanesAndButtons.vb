' Fills the diagnostic form's panes from the status, setup and analog readings of the entry chosen
' by NrColonnina in MWDave.Rx and MWDave.Tx, and writes the form's configuration controls back
' into those setups. Status and setup flags are drawn as images through ImageLed and ImageCheck.
' Analog values go into text boxes whose back colors come from each object's default indexer
' applied to the matching Stato value. A timer redraws the diagnostics and state pictures and
' re-enables the send buttons once the pending-send flag clears. The send buttons save the
' controls and then raise InviaConfigurazione, and the logging button starts or stops the logger
' at the same index.
Partial Public Class FrmDiagnostic
    Inherits System.Windows.Forms.Form

    ' ----------------------------------------------------------------------------
    ' ------------------------- VARIABILI LOCALI ---------------------------------
    ' ----------------------------------------------------------------------------

    '  ----------------------------------------------------------------------------
    '  ---- Metodi Locali     --------------------------------------
    '  ----------------------------------------------------------------------------

    Private Sub RiempiDettaglioRxStatus()

        '---------------------
        'Area di variabili
        '---------------------
        Dim objRx As ClDaveRx

        ' NrColonnina counts from 1 while MWDave.Rx is indexed from 0, so NrColonnina = 1 reads
        ' element 0; every method here uses the same offset.
        objRx = MWDave.Rx(NrColonnina - 1)
        ImageLed(PBRxStTamper, objRx.Tamper)
        ImageLed(PBRxStError, objRx.Errore)
        ImageLed(PBRxStSupErr, objRx.SupplyError)
        ' When no battery is connected, the battery error LED is drawn off whatever BatteryError
        ' holds, so a missing battery is not shown as a fault.
        If (MWDave.Rx(NrColonnina - 1)).Setup.BatteryConnect Then
            ImageLed(PBRxStBatErr, objRx.BatteryError)
        Else
            ImageLed(PBRxStBatErr, False)
        End If
        ImageLed(PBRxStLowSens, objRx.LowSensitivity)
        ImageLed(PBRxStInterf, objRx.Interference)
        ImageLed(PBRxStWFreq, objRx.WrongFrequency)
        ImageLed(PBRxStAllarm, objRx.Alarm)

        objRx = Nothing

    End Sub

    Private Sub RiempiDettaglioRxSetup()

        '---------------------
        'Area di variabili
        '---------------------
        Dim objSetupRx As ClDaveRx.ClRxSetup

        objSetupRx = (MWDave.Rx(NrColonnina - 1)).Setup
        ' Each flag shows image 2 of ListaLed when True and an empty box when False; the frequency
        ' goes to the text box by implicit conversion.
        ImageCheck(PBRxSeRxOff, objSetupRx.RxOff)
        ImageCheck(PBRxSeTest, objSetupRx.Test)
        ImageCheck(PBRxSeLSens, objSetupRx.LowSensitivity)
        ImageCheck(PBRxSeBalIn, objSetupRx.BalancedInput)
        ImageCheck(PBRxSeUDTest, objSetupRx.UpDownTest)
        ImageCheck(PBRxSeBatConn, objSetupRx.BatteryConnect)
        InRxSeFreq.Text = objSetupRx.Frequency

        objSetupRx = Nothing

    End Sub

    Private Sub RiempiDettaglioRxAnalogValue()

        '---------------------
        'Area di variabili
        '---------------------
        Dim objRx As ClDaveRx

        objRx = (MWDave.Rx(NrColonnina - 1))
        InRxAVFreq.Text = objRx.Frequency
        ' The object's default indexer takes the matching Stato value and gives the box's back
        ' color, so each reading and its coloring come from the same object.
        InRxAVFreq.BackColor = objRx(objRx.StatoFrequency)
        InRxAvInVol.Text = objRx.InputVoltage
        InRxAvRefVol.Text = objRx.SignalCenterVoltage
        InRxAvRefVol.BackColor = objRx(objRx.StatoSignalCenterVoltage)
        InRxAvASupVol.Text = objRx.AnalogSupplyVoltage
        InRxAvASupVol.BackColor = objRx(objRx.StatoAnalogSupplyVoltage)
        InRxAvSupVol.Text = objRx.SupplyVoltage
        InRxAvSupVol.BackColor = objRx(objRx.StatoSupplyVoltage)
        ' With no battery connected, the battery box shows "No connect" on white instead of a
        ' voltage and its state color.
        If (MWDave.Rx(NrColonnina - 1)).Setup.BatteryConnect Then
            InRxAvBatVol.Text = objRx.BatteryVoltage
            InRxAvBatVol.BackColor = objRx(objRx.StatoBatteryVoltage)
        Else
            InRxAvBatVol.Text = "No connect"
            InRxAvBatVol.BackColor = Color.White
        End If
        InRxAvAGC.Text = objRx.AGC_20
        InRxAvAGC.BackColor = objRx(objRx.StatoAGC_20)
        ' Alarm time, alarm value, delay time and sensitivity are shown as plain text, with no
        ' state color.
        InRxAvADTime.Text = objRx.AlarmTime
        InRxAvASens.Text = objRx.AlarmValue
        InRxAvTemp.Text = objRx.Temperature
        InRxAvTemp.BackColor = objRx(objRx.StatoTemperature)
        InRxAvDTime.Text = objRx.AlarmDelayTime
        InRxAvSens.Text = objRx.Sensitivity

        objRx = Nothing

    End Sub

    Private Sub RiempiDettaglioTxStatus()

        '---------------------
        'Area di variabili
        '---------------------
        Dim objTx As ClDaveTx

        objTx = MWDave.Tx(NrColonnina - 1)

        'aggiorno i led
        ImageLed(PBTxStTamper, objTx.Tamper)
        ImageLed(PBTxStError, objTx.Errore)
        ImageLed(PBTxStSupErr, objTx.SupplyError)
        ' Same battery rule as the Rx status: no battery connected means the battery LED is drawn
        ' off.
        If (MWDave.Tx(NrColonnina - 1)).Setup.BatteryConnect Then
            ImageLed(PBTxStBatErr, objTx.BatteryError)
        Else
            ImageLed(PBTxStBatErr, False)
        End If
        ImageLed(PBTxStOutErr, objTx.OutputError)
        ImageLed(PBTxStExtOff, objTx.ExternalOff)

        objTx = Nothing

    End Sub

    Private Sub RiempiDettaglioTxSetup()

        '---------------------
        'Area di variabili
        '---------------------
        Dim objSetupTx As ClDaveTx.ClTxSetup

        objSetupTx = (MWDave.Tx(NrColonnina - 1)).Setup
        ' The setup stores TxOn while the image stands for "off", so the value is inverted: TxOn =
        ' False shows image 2.
        ImageCheck(PBTxSeTxOff, Not objSetupTx.TxOn)
        ImageCheck(PBTxSeSAnt, objSetupTx.SecondAntenna)
        ImageCheck(PBTxSeBatConn, objSetupTx.BatteryConnect)
        InTxSeFreq.Text = objSetupTx.Frequency

        objSetupTx = Nothing

    End Sub

    Private Sub RiempiDettaglioTxAnalogValue()

        '---------------------
        'Area di variabili
        '---------------------
        Dim objTx As ClDaveTx

        objTx = (MWDave.Tx(NrColonnina - 1))
        InTxAVOutVol.Text = objTx.OutputVoltage
        InTxAVOutVol.BackColor = objTx(objTx.StatoOutputVoltage)
        InTxAVFAnt.Text = objTx.FirstAntenna
        InTxAVFAnt.BackColor = objTx(objTx.StatoFirstAntenna)
        ' The second antenna reading is shown only when the setup has SecondAntenna set; otherwise
        ' the box shows "No connect" on white, like the battery box below.
        If (objTx.Setup.SecondAntenna()) Then
            InTxAVSAnt.Text = objTx.SecondAntenna
            InTxAVSAnt.BackColor = objTx(objTx.StatoSecondAntenna)
        Else
            InTxAVSAnt.Text = "No connect"
            InTxAVSAnt.BackColor = Color.White
        End If
        InTxAVModSup.Text = objTx.ModulatedVoltage
        InTxAVModSup.BackColor = objTx(objTx.StatoModulatedVoltage)
        InTxAVSupVol.Text = objTx.SupplyVoltage
        InTxAVSupVol.BackColor = objTx(objTx.StatoSupplyVoltage)
        If (objTx.Setup.BatteryConnect()) Then
            InTxAVBatVol.Text = objTx.BatteryVoltage
            InTxAVBatVol.BackColor = objTx(objTx.StatoBatteryVoltage)
        Else
            InTxAVBatVol.Text = "No connect"
            InTxAVBatVol.BackColor = Color.White
        End If
        InTxAVTemp.Text = objTx.Temperature()
        InTxAVTemp.BackColor = objTx(objTx.StatoTemperature)

        objTx = Nothing

    End Sub

    Private Sub SalvaDettaglioRxConfig()

        '---------------------
        'Area di variabili
        '---------------------
        Dim objSetupRx As ClDaveRx.ClRxSetup

        ' Writes straight into the setup object held by MWDave.Rx at this index, so the new values
        ' are in place before BtnInviaRx_Click raises InviaConfigurazione.
        objSetupRx = (MWDave.Rx(NrColonnina - 1)).Setup
        objSetupRx.RxOff = ChkRxSeOff.Checked
        objSetupRx.Test = ChkRxSeTest.Checked
        objSetupRx.LowSensitivity = ChkRxSeLSens.Checked
        objSetupRx.BalancedInput = ChkRxSeBalIn.Checked
        objSetupRx.UpDownTest = ChkRxSeUDTest.Checked
        objSetupRx.BatteryConnect = ChkRxSeBatCon.Checked
        ' Frequency follows the checked radio button: RBtnRxFreq3 checked gives 3. With none
        ' checked the previous value is kept, and if several were checked the last test would win.
        If (RBtnRxFreq1.Checked) Then objSetupRx.Frequency = 1
        If (RBtnRxFreq2.Checked) Then objSetupRx.Frequency = 2
        If (RBtnRxFreq3.Checked) Then objSetupRx.Frequency = 3
        If (RBtnRxFreq4.Checked) Then objSetupRx.Frequency = 4
        objSetupRx = Nothing
        ' The text is converted with the current culture; BtnInviaRx_Click has checked that it is
        ' a number.
        MWDave.Rx(NrColonnina - 1).ConfigAlarmDelayTime = CType(TxtRxADTime.Text, Double)
        MWDave.Rx(NrColonnina - 1).ConfigSensitivity = CType(TxtRxASens.Text, Double)

    End Sub

    Private Sub SalvaDettaglioTxConfig()

        '---------------------
        'Area di variabili
        '---------------------
        Dim objSetupTx As ClDaveTx.ClTxSetup

        objSetupTx = (MWDave.Tx(NrColonnina - 1)).Setup
        ' Inverse of the TxOn image: ChkTxSeOnOff checked stores TxOn = False.
        objSetupTx.TxOn = Not ChkTxSeOnOff.Checked
        objSetupTx.BatteryConnect = ChkTxSeBatCon.Checked
        ' Same frequency rule as the Rx save: the checked button's number is stored, and with none
        ' checked the old value stays.
        If (RBtnTxFreq1.Checked) Then objSetupTx.Frequency = 1
        If (RBtnTxFreq2.Checked) Then objSetupTx.Frequency = 2
        If (RBtnTxFreq3.Checked) Then objSetupTx.Frequency = 3
        If (RBtnTxFreq4.Checked) Then objSetupTx.Frequency = 4
        objSetupTx = Nothing

    End Sub

    ''' <summary>
    ''' True puts image 0 of ListaLed in the box and False clears it. The border is set to
    ''' FixedSingle in both cases, so an empty LED still shows its outline; a box passed as Nothing
    ''' is ignored.
    ''' </summary>
    Private Sub ImageLed(Optional ByVal img As PictureBox = Nothing, Optional ByVal value As Boolean = Nothing)
        If (value) Then
            If Not (img Is Nothing) Then
                img.Image = ListaLed.Images(0)
                img.BorderStyle = BorderStyle.FixedSingle
            End If
        Else
            If Not (img Is Nothing) Then
                img.Image = Nothing
                img.BorderStyle = BorderStyle.FixedSingle
            End If
        End If

    End Sub

    ''' <summary>
    ''' Works like ImageLed but uses image 2 of ListaLed for True.
    ''' </summary>
    Private Sub ImageCheck(Optional ByVal img As PictureBox = Nothing, Optional ByVal value As Boolean = Nothing)
        If (value) Then
            If Not (img Is Nothing) Then
                img.Image = ListaLed.Images(2)
                img.BorderStyle = BorderStyle.FixedSingle
            End If
        Else
            If Not (img Is Nothing) Then
                img.Image = Nothing
                img.BorderStyle = BorderStyle.FixedSingle
            End If
        End If

    End Sub

    '  ----------------------------------------------------------------------------
    '  ---- Metodi Events ALTRI CONTROLLI -----------------------------------------------
    '  ----------------------------------------------------------------------------

    Private Sub TmGrafica_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmGrafica.Tick

        ' The timer is stopped while the panes are refilled and started again at the end, so the
        ' next interval counts from when this refresh finished.
        TmGrafica.Stop()
        RiempiDettaglioDiagnostica()

        ' Each of the three states picks its picture; any other Stato value leaves the previous
        ' picture in place.
        Select Case MWDave.Rx(NrColonnina - 1).Stato
            Case ClMWDave.EnumStato.Riposo
                Me.PBoxRx.Image = My.Resources.MWDaveRxAllRiposo
            Case ClMWDave.EnumStato.PreAllarme
                Me.PBoxRx.Image = My.Resources.MWDaveRxAllPreAllarme
            Case ClMWDave.EnumStato.Allarme
                Me.PBoxRx.Image = My.Resources.MWDaveRxAllAllarme
        End Select

        Select Case MWDave.Tx(NrColonnina - 1).Stato
            Case ClMWDave.EnumStato.Riposo
                Me.PBoxTx.Image = My.Resources.MWDaveTxAllRiposo
            Case ClMWDave.EnumStato.PreAllarme
                Me.PBoxTx.Image = My.Resources.MWDaveTxAllPreAllarme
            Case ClMWDave.EnumStato.Allarme
                Me.PBoxTx.Image = My.Resources.MWDaveTxAllAllarme
        End Select

        'Verifico se sono in attesa di invio configurazione:
        If Not (MWDave.Rx(NrColonnina - 1).InviaConfigurazione) Then
            ' The button disabled by BtnInviaRx_Click comes back only once InviaConfigurazione
            ' reads False again; while it stays True the button remains disabled.
            BtnInviaRx.Enabled = True
        End If
        If Not (MWDave.Tx(NrColonnina - 1).InviaConfigurazione) Then
            BtnInviaTx.Enabled = True
        End If

        TmGrafica.Start()

    End Sub


    Private Sub BtnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Refills the configuration controls from the current setups, dropping any edits that were
        ' not sent.
        RiempiDettaglioRxConfig()
        RiempiDettaglioTxConfig()
    End Sub

    Private Sub BtnInviaRx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnInviaRx.Click
        ' Delay time and sensitivity are checked before anything is changed, so a box left empty
        ' or not a number leaves the setup as it was and sends nothing.
        If Not IsNumeric(TxtRxADTime.Text) OrElse Not IsNumeric(TxtRxASens.Text) Then
            MessageBox.Show("Delay time and sensitivity must be numbers.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' The button stays disabled until TmGrafica_Tick sees InviaConfigurazione False again, so
        ' a second send cannot start while one is pending.
        BtnInviaRx.Enabled = False
        ' ReadSetup is cleared before the setup is overwritten, and InviaConfigurazione is raised
        ' last, so the flag goes up only after every value is in place.
        MWDave.Rx(NrColonnina - 1).ReadSetup = False
        Call SalvaDettaglioRxConfig()
        MWDave.Rx(NrColonnina - 1).InviaConfigurazione = True
    End Sub

    Private Sub BtnInviaTx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnInviaTx.Click
        ' The Tx send has no numeric boxes to check, so it goes straight to the same disable,
        ' clear, save and flag sequence as the Rx send.
        BtnInviaTx.Enabled = False
        MWDave.Tx(NrColonnina - 1).ReadSetup = False
        Call SalvaDettaglioTxConfig()
        MWDave.Tx(NrColonnina - 1).InviaConfigurazione = True
    End Sub

    Private Sub BtnAnalisi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnalisi.Click

        ' Visualizzo l'analisi
        Using frm As New FrmRxAnalisi
            ' Passes the 1-based number on. ShowDialog blocks until the analysis form closes, and
            ' Using then disposes it.
            frm.nrColonnina = NrColonnina
            frm.ShowDialog()
        End Using

    End Sub

    Private Sub BtnLogging_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLogging.Click

        ' Works as a toggle: a running logger is stopped and the button goes back to the start
        ' image and text.
        If (MWDave.Loggers(NrColonnina - 1).Running) Then
            MWDave.Loggers(NrColonnina - 1).StopLogger()
            BtnLogging.Image = My.Resources.database_add_48
            BtnLogging.Text = "&Start logger"
        Else

            ' The dialog is disposed when the click ends, whether it was cancelled or not.
            Using dialog As New SaveFileDialog()

                With dialog
                    .AddExtension = True
                    .AutoUpgradeEnabled = True
                    .CheckFileExists = False
                    .CheckPathExists = True
                    .CreatePrompt = False
                    ' With AddExtension and DefaultExt set, a name typed without an extension gets
                    ' .txt, and OverwritePrompt asks before an existing file is replaced.
                    .DefaultExt = ".txt"
                    .Filter = "Text file|*.txt"
                    .OverwritePrompt = True
                    .ValidateNames = True

                    ' Cancelling leaves the logger stopped and the button unchanged.
                    If .ShowDialog <> DialogResult.OK Then
                        Exit Sub
                    End If

                    ' The button switches to "Stop logger" only when StartLogger returns True; on
                    ' False it keeps offering to start.
                    If MWDave.Loggers(NrColonnina - 1).StartLogger(.FileName) Then
                        BtnLogging.Image = My.Resources.database_remove_48
                        BtnLogging.Text = "&Stop logger"
                    End If

                End With
            End Using
        End If

    End Sub

End Class

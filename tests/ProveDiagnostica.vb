Imports System.ComponentModel
Imports System.Drawing
Imports System.IO
Imports System.Reflection

''' <summary>Tests of the diagnostic window of pair 1: readings, setup sending, setup re-read, logger, analysis.</summary>
Public Class ProveDiagnostica
    Inherits Banco

    ''' <summary>
    ''' Compares images by the colour of the pixel at (2, 2), so two different Image objects that
    ''' show the same LED count as equal. It assumes every image passed in is a Bitmap at least
    ''' three pixels wide and high.
    ''' </summary>
    Private Shared Function Colore(ByVal immagine As Image) As Color
        Return CType(immagine, Bitmap).GetPixel(2, 2)
    End Function

    <Fact>
    Public Sub Diagnostics_FollowTheUnitEverySecond()
        ' These fields are set before Connetti, so the first poll of R1 already returns them.
        Gateway.Comando("R1 Tamper 1")
        Gateway.Comando("R1 FrequencyState 2")
        Gateway.Comando("R1 state 1")
        Connetti()
        ' The test expects unit state 1 to appear in the program as PreAllarme.
        Assert.True(Attendi(Function() MWDave.Rx(0).Stato = ClMWDave.EnumStato.PreAllarme AndAlso Principale.Rx1.Enabled))
        ' The Finestra must exist before Rx1 is clicked, because the click shows the window
        ' modally. Its timer then runs these checks inside that window's message loop, and
        ' diagnostica.Close lets the click return.
        Dim aperta As New Finestra("Diagnostic / Setup page", _
            Sub(finestra)
                Dim diagnostica As FrmDiagnostic = finestra
                Assert.Equal("Rx 1", diagnostica.GBoxRxDiagn.Text)
                Assert.Equal("2000", diagnostica.InRxAVFreq.Text)
                ' Red follows from FrequencyState 2 set above.
                Assert.Equal(Color.Red, diagnostica.InRxAVFreq.BackColor)
                ' AGC_20State keeps its default of 0, which is expected to show as LightGreen.
                Assert.Equal(Color.LightGreen, diagnostica.InRxAvAGC.BackColor)
                ' Tamper 1 is expected to give a picture, while Alarm 0 and SetupRxOff 0 leave
                ' none.
                Assert.NotNull(diagnostica.PBRxStTamper.Image)
                Assert.Null(diagnostica.PBRxStAllarm.Image)
                Assert.Null(diagnostica.PBRxSeRxOff.Image)
                Assert.Equal(Colore(diagnostica.ListaLed.Images(2)), Colore(diagnostica.PBRxSeBatConn.Image))
                Assert.Equal(Colore(Global.IxmeRix.My.Resources.MWDaveRxAllPreAllarme), Colore(diagnostica.PBoxRx.Image))
                ' The reading is changed while the window is open, so the test also proves that
                ' the window keeps refreshing from the poll.
                Gateway.Comando("R1 AGC_20 77")
                Assert.True(Attendi(Function() diagnostica.InRxAvAGC.Text = "77"))
                diagnostica.Close()
            End Sub)
        Principale.Rx1.PerformClick()
        ' Without this check, a window that never opened would skip every assertion above and the
        ' test would still pass.
        Assert.True(aperta.Vista)
    End Sub

    <Fact>
    Public Sub SendRxSetup_ReachesUnit_BoxesTakeDigitsUpToMaximum_EmptyBoxSendsNothing()
        Connetti()
        Using diagnostica As New FrmDiagnostic With {.NrColonnina = 1}
            diagnostica.Show()
            ' OnKeyPress and OnValidating are Protected, so they are reached by reflection. Invoke
            ' dispatches to the overrides of the text box's own class.
            Dim tasto As MethodInfo = GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim lettera As New KeyPressEventArgs("a"c)
            Dim cifra As New KeyPressEventArgs("7"c)
            tasto.Invoke(diagnostica.TxtRxASens, New Object() {lettera})
            tasto.Invoke(diagnostica.TxtRxASens, New Object() {cifra})
            ' A letter is expected to be refused and a digit accepted.
            Assert.True(lettera.Handled)
            Assert.False(cifra.Handled)
            Dim convalida As New CancelEventArgs
            ' A value of 101 must fail validation, which means the box's maximum is set below 101.
            diagnostica.TxtRxASens.Text = "101"
            GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(diagnostica.TxtRxASens, New Object() {convalida})
            Assert.True(convalida.Cancel)

            ' These changes must not reach the unit while the delay box is empty.
            diagnostica.ChkRxSeOff.Checked = True
            diagnostica.RBtnRxFreq3.Checked = True
            diagnostica.TxtRxADTime.Text = ""
            ' The Error message box is answered with OK as soon as it opens.
            Dim errore As Finestra = Finestra.Rispondi("Error", "OK")
            diagnostica.BtnInviaRx.PerformClick()
            Assert.True(errore.Vista)
            ' Because the send failed, RxOff is still False and the button was never disabled.
            Assert.False(MWDave.Rx(0).Setup.RxOff)
            Assert.True(diagnostica.BtnInviaRx.Enabled)
            diagnostica.TxtRxADTime.Text = "450"
            diagnostica.TxtRxASens.Text = "70"
            diagnostica.BtnInviaRx.PerformClick()
            ' The button stays disabled while the send is pending and is enabled again once it
            ' completes.
            Assert.False(diagnostica.BtnInviaRx.Enabled)
            Assert.True(Attendi(Function() diagnostica.BtnInviaRx.Enabled))
            Assert.Equal("R1C 100101 3 450 70", Gateway.Rispondi("R1C"))
            ' The program is also expected to keep the delay it sent.
            Assert.Equal(450, MWDave.Rx(0).AlarmDelayTime)
        End Using
    End Sub

    <Fact>
    Public Sub SendTxSetup_ReachesUnit()
        Connetti()
        Using diagnostica As New FrmDiagnostic With {.NrColonnina = 1}
            diagnostica.Show()
            diagnostica.ChkTxSeOnOff.Checked = True
            diagnostica.ChkTxSeBatCon.Checked = False
            diagnostica.RBtnTxFreq2.Checked = True
            diagnostica.BtnInviaTx.PerformClick()
            Assert.True(Attendi(Function() diagnostica.BtnInviaTx.Enabled))
            ' The flags follow the order of TxSetup: TxOn 0, SecondAntenna 1 (the default),
            ' BatteryConnect 0. The frequency 2 comes from RBtnTxFreq2.
            Assert.Equal("T1C 010 2", Gateway.Rispondi("T1C"))
            Assert.False(MWDave.Tx(0).Setup.TxOn)
        End Using
    End Sub

    <Fact>
    Public Sub ClosingDiagnostics_RereadsBothSetups()
        Connetti()
        Dim diagnostica As New FrmDiagnostic With {.NrColonnina = 1}
        diagnostica.Show()
        Gateway.Comando("R1 SetupFrequency 4")
        Gateway.Comando("T1 SetupFrequency 3")
        ' While the window is open the setup is not re-read, so this wait is expected to run out
        ' after one second.
        Assert.False(Attendi(Function() MWDave.Rx(0).Setup.Frequency = 4, 1))
        ' Closing the window is what triggers the re-read of both units, checked on the next line.
        diagnostica.Close()
        Assert.True(Attendi(Function() MWDave.Rx(0).Setup.Frequency = 4 AndAlso MWDave.Tx(0).Setup.Frequency = 3))
    End Sub

    <Fact>
    Public Sub SilentUnit_KeepsSetupReadPendingUntilItAnswers()
        Gateway.Comando("T1 online 0")
        Gateway.Comando("T1 SetupFrequency 2")
        Principale.TxtIPAddress.Text = "127.0.0.1"
        Principale.BtnConnetti.PerformClick()
        Principale.ChkConfig1.Checked = True
        Assert.True(Attendi(Function() MWDave.Rx(0).Connessa))
        ' The setup read of T1 is still pending because T1 has not answered.
        Assert.True(MWDave.Tx(0).ReadSetup)
        Gateway.Comando("T1 online 1")
        Assert.True(Attendi(Function() MWDave.Tx(0).Setup.Frequency = 2 AndAlso Not MWDave.Tx(0).ReadSetup))
    End Sub

    <Fact>
    Public Sub Logger_WritesReadingsWhileRunning()
        ' A new GUID name keeps each run's log file apart.
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString & ".txt")
        Connetti()
        Using diagnostica As New FrmDiagnostic With {.NrColonnina = 1}
            diagnostica.Show()
            ' The path is typed into the Save As dialog before Save is clicked.
            Finestra.Rispondi("Save As", "Save", file)
            diagnostica.BtnLogging.PerformClick()
            Assert.Equal("&Stop logger", diagnostica.BtnLogging.Text)
            ' The header is expected to be written as soon as the logger starts.
            Assert.StartsWith("Time" & vbTab & "Rx Connessa", Leggi(file))
            Gateway.Comando("R1 Temperature 31.5")
            ' The temperature reading is matched between tabs so that it must be a whole column
            ' value.
            Assert.True(Attendi(Function() Principale.ImgLog1.Visible AndAlso Leggi(file).Contains(vbTab & "31.5" & vbTab)))
            diagnostica.BtnLogging.PerformClick()
            Assert.Equal("&Start logger", diagnostica.BtnLogging.Text)
        End Using
        Dim righe() As String = IO.File.ReadAllLines(file)
        ' The header line and the last data line must have the same number of columns.
        Assert.Equal(righe(0).Split(ControlChars.Tab).Length, righe(righe.Length - 1).Split(ControlChars.Tab).Length)
        ' After the logger stops, no line may be added within one second.
        Assert.False(Attendi(Function() IO.File.ReadAllLines(file).Length > righe.Length, 1))
    End Sub

    Private Shared Function Leggi(ByVal file As String) As String
        ' FileShare.ReadWrite lets the file be read while another handle may still have it open
        ' for writing.
        Using lettore As New StreamReader(New FileStream(file, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            Return lettore.ReadToEnd()
        End Using
    End Function

    <Fact>
    Public Sub Logger_FileThatCannotBeWritten_StaysStopped()
        ' A directory path cannot be opened as a file, so StartLogger is expected to return False
        ' and leave the logger stopped.
        Assert.False(MWDave.Loggers(0).StartLogger(Path.GetTempPath()))
        Assert.False(MWDave.Loggers(0).Running)
    End Sub

    ''' <summary>Opens the analysis of pair 1 from its diagnostic window and runs azione in it.</summary>
    Private Sub Analisi(ByVal azione As Action(Of FrmRxAnalisi))
        Connetti()
        Using diagnostica As New FrmDiagnostic With {.NrColonnina = 1}
            diagnostica.Show()
            ' Closing the analysis window at the end of the action lets the modal click return.
            Dim aperta As New Finestra("Intrusion analysis", _
                Sub(finestra)
                    azione(finestra)
                    finestra.Close()
                End Sub)
            diagnostica.BtnAnalisi.PerformClick()
            Assert.True(aperta.Vista)
        End Using
    End Sub

    <Fact>
    Public Sub IntrusionAnalysis_ListsNewAlarmReadings_SuggestsSmallest()
        Gateway.Comando("R1 AlarmValue 80")
        Analisi(Sub(analisi)
                    ' The test waits until the program holds 80, so that this value counts as the
                    ' starting reading and not as an intrusion.
                    Assert.True(Attendi(Function() MWDave.Rx(0).AlarmValue = 80))
                    analisi.BtnStart.PerformClick()
                    ' Each change must add exactly one row. The rows become (350, 80), (350, 60)
                    ' and (280, 60).
                    For Each passo As String In {"AlarmTime 350", "AlarmValue 60", "AlarmTime 280"}
                        Dim righe As Integer = analisi.ListaTarature.Items.Count
                        Gateway.Comando("R1 " & passo)
                        Assert.True(Attendi(Function() analisi.ListaTarature.Items.Count = righe + 1))
                    Next
                    Assert.False(Attendi(Function() analisi.ListaTarature.Items.Count > 3, 1))
                    ' Row 1 is the second row, added when AlarmValue dropped to 60 while AlarmTime
                    ' stayed at 350.
                    Assert.Equal("350", analisi.ListaTarature.Items(1).Text)
                    Assert.Equal("60", analisi.ListaTarature.Items(1).SubItems(1).Text)
                    analisi.BtnStop.PerformClick()
                    ' The suggestion takes the smallest time and the smallest value across the
                    ' rows, which gives 280 and 60.
                    Assert.Contains("Delay Time = 280 ms", analisi.LblMsg.Text)
                    Assert.Contains("Sensitivity  = 60 %", analisi.LblMsg.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub IntrusionAnalysis_StopWithNoIntrusion_SuggestsStartReading()
        ' These readings exist before the analysis starts, so no row is expected for them.
        Gateway.Comando("R1 AlarmTime 300")
        Gateway.Comando("R1 AlarmValue 55")
        Analisi(Sub(analisi)
                    Assert.True(Attendi(Function() MWDave.Rx(0).AlarmValue = 55))
                    analisi.BtnStart.PerformClick()
                    analisi.BtnStop.PerformClick()
                    ' Start followed at once by Stop adds no rows.
                    Assert.Equal(0, analisi.ListaTarature.Items.Count)
                    ' With no rows, the suggestion falls back to the unit's current readings, 300
                    ' and 55.
                    Assert.Contains("Delay Time = 300 ms", analisi.LblMsg.Text)
                    Assert.Contains("Sensitivity  = 55 %", analisi.LblMsg.Text)
                End Sub)
    End Sub

End Class

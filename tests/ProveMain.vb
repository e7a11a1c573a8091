Imports System.Diagnostics
Imports System.IO

''' <summary>Tests of the main window: start, connect, pairs, names, configuration files, exit.</summary>
Public Class ProveMain
    Inherits Banco

    ''' <summary>Runs the program in a child process (Programma) and returns what it printed.</summary>
    Private Shared Function Avvia(ByRef uscita As Integer) As String
        ' Runs the assembly holding Programma under mono; the path is wrapped in quotes so a
        ' location containing spaces stays a single argument.
        Dim info As New ProcessStartInfo("mono", """" & GetType(Programma).Assembly.Location & """")
        info.UseShellExecute = False
        ' Output must be redirected, or StandardOutput cannot be read below.
        info.RedirectStandardOutput = True
        Using processo As Process = Process.Start(info)
            ' ReadToEnd returns only when the child closes its output, and it runs before
            ' WaitForExit so a full output pipe cannot stall the child.
            Dim testo As String = processo.StandardOutput.ReadToEnd()
            ' Gives the child 30 seconds; a hang fails the test instead of blocking the run.
            Assert.True(processo.WaitForExit(30000))
            ' ExitCode is read only after the wait has confirmed that the process ended.
            uscita = processo.ExitCode
            Return testo
        End Using
    End Function

    <Fact>
    Public Sub Start_OpensMainWindowWithImagesAndAddress()
        Dim uscita As Integer
        ' The child prints one pipe-separated line describing the window, and the test requires
        ' that exact line in the output.
        Assert.Contains("window IxmeRix|True|3|3|True", Avvia(uscita))
    End Sub

    <Fact>
    Public Sub Exit_NoKeepsWindow_YesStopsPollingAndEnds()
        Dim uscita As Integer
        ' A fresh child run prints both the answer to the exit prompt and whether it is still
        ' running.
        Dim testo As String = Avvia(uscita)
        Assert.Contains("after No: visible True", testo)
        Assert.DoesNotContain("still running", testo)
        ' A zero exit code confirms that the "Yes" answer ended the program normally.
        Assert.Equal(0, uscita)
    End Sub

    <Fact>
    Public Sub Connect_EnablesPairsAndPolls()
        Connetti()
        ' Pair 8 becomes selectable after connecting, while receiver index 1 is still not
        ' connected.
        Assert.True(Principale.ChkConfig8.Enabled)
        Assert.False(MWDave.Rx(1).Connessa)
    End Sub

    <Fact>
    Public Sub Connect_MalformedAddress_ShowsErrorAndLeavesPairsDisabled()
        ' The reply is set up before the click, because the dialog opens during it; Vista later
        ' tells whether it appeared.
        Dim errore As Finestra = Finestra.Rispondi("IP Connection", "OK")
        ' The letter in the last part makes the address malformed.
        Principale.TxtIPAddress.Text = "127.0.0.x"
        Principale.BtnConnetti.PerformClick()
        Assert.True(errore.Vista)
        Assert.False(Principale.ChkConfig1.Enabled)
    End Sub

    <Fact>
    Public Sub ConfigurePair_EnablesGroupAndPolling_UncheckStops()
        Connetti()
        Assert.True(Principale.GBox1.Enabled)
        Principale.ChkConfig1.Checked = False
        Assert.False(Principale.GBox1.Enabled)
        ' Polling stops asynchronously, so the check is retried through Attendi rather than
        ' asserted once.
        Assert.True(Attendi(Function() Not MWDave.Rx(0).Connessa AndAlso Not MWDave.Tx(0).Connessa))
    End Sub

    <Fact>
    Public Sub LiveState_ShowsStatoImage_GreysSilentUnit_ShowsLogIcon()
        Connetti()
        ' Receiver 1 reports state 2 and transmitter 1 goes silent; pair 1 maps to index 0 of Rx,
        ' Tx and Loggers.
        Gateway.Comando("R1 state 2")
        Gateway.Comando("T1 online 0")
        Assert.True(MWDave.Loggers(0).StartLogger(Path.GetTempFileName()))
        Assert.True(Attendi(Function() Principale.Rx1.ImageIndex = 2 AndAlso Not Principale.Tx1.Enabled AndAlso Principale.ImgLog1.Visible))
        ' Only the silent unit is greyed; the receiver stays enabled.
        Assert.True(Principale.Rx1.Enabled)
        MWDave.Loggers(0).StopLogger()
    End Sub

    <Fact>
    Public Sub RenamePair_TakesInput_EmptyKeepsName()
        ' OnDoubleClick is protected on Control, so reflection is the way to raise the label's
        ' double-click.
        Dim invoca As Reflection.MethodInfo = GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Finestra.Rispondi("Pair name", "OK", "North gate")
        invoca.Invoke(Principale.LblName3, New Object() {EventArgs.Empty})
        Assert.Equal("North gate", Principale.LblName3.Text)
        ' An empty answer must leave the previous name in place.
        Finestra.Rispondi("Pair name", "OK", "")
        invoca.Invoke(Principale.LblName3, New Object() {EventArgs.Empty})
        Assert.Equal("North gate", Principale.LblName3.Text)
    End Sub

    <Fact>
    Public Sub SaveAndLoadConfiguration_BringsValuesBack()
        ' A GUID file name keeps runs from reusing each other's files.
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString & ".dav")
        Principale.TxtIPAddress.Text = "127.0.0.1"
        Principale.LblName2.Text = "East fence"
        Principale.ChkConfig2.Checked = True
        Finestra.Rispondi("Save As", "Save", file)
        Principale.MenuSaveConfiguration.PerformClick()
        Assert.True(IO.File.Exists(file))

        ' The fields are cleared so that the values asserted below can only have come from the
        ' file.
        Principale.TxtIPAddress.Text = ""
        Principale.LblName2.Text = ""
        Principale.ChkConfig2.Checked = False
        Finestra.Rispondi("Open", "Open", file)
        Principale.MenuLoadConfig.PerformClick()
        Assert.Equal("127.0.0.1", Principale.TxtIPAddress.Text)
        Assert.Equal("East fence", Principale.LblName2.Text)
        Assert.True(Principale.GBox2.Enabled)
        ' Checkbox 2 corresponds to index 1 of Tx.
        Assert.True(MWDave.Tx(1).Configurata)
    End Sub

    <Fact>
    Public Sub LoadConfiguration_OtherType_ShowsErrorAndKeepsRest()
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString & ".dav")
        Using flusso As FileStream = IO.File.Create(file)
            Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter
            formatter.Serialize(flusso, "127.0.0.1")
            ' An integer stands where the loader expects a value of another type, which raises the
            ' error.
            formatter.Serialize(flusso, 42)
        End Using
        Principale.LblName1.Text = "Kept"
        Dim errore As Finestra = Finestra.Rispondi("Error", "OK")
        Finestra.Rispondi("Open", "Open", file)
        Principale.MenuLoadConfig.PerformClick()
        Assert.True(errore.Vista)
        ' The address was read before the failure, so it is kept, and the pair name is left
        ' untouched.
        Assert.Equal("127.0.0.1", Principale.TxtIPAddress.Text)
        Assert.Equal("Kept", Principale.LblName1.Text)
    End Sub

End Class

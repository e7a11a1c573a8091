' Runs the main window of a monitor for eight Rx/Tx pairs that live on the shared MWDave object.
' Connect stores the address and port typed by the user, opens MWDave.Porta and starts MWDave's
' background work, and only then enables the graphics timer. Each tick of that timer copies every
' pair's Connessa and Stato values and every logger's Running flag onto the buttons and icons. The
' eight check boxes write Configurata into both halves of their pair, and they stay locked until a
' connection succeeds. Pair names, the IP address and the check box states can be saved to a .dav
' file and restored from it as a fixed sequence of serialized values.
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

Public Class FrmMain

    ''' <summary>
    ''' Main form loading handling :
    ''' - re-load last sesstion parameters for connection verso host
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' IpAddress and IpPort hold the last values accepted by Connect, so the boxes start with
        ' them; BtnConnetti_Click is the only place in this form that writes them back.
        TxtIPAddress.Text = IpAddress
        TxtIPPort.Text = IpPort

    End Sub

    ''' <summary>
    ''' Prior closing, ask confirmation to exit.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Answering No cancels the close, so FormClosed does not run and the application keeps
        ' going; Yes lets closing continue to FrmMain_FormClosed.
        If MessageBox.Show("Do you want to close the application?", "Attention", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' After form closed, stop for any remaining thread running
    ''' and exit from the application
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmMain_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed

        ' MainModule creates MWDave at start, so it is there even if Connect was never pressed.
        ' End then terminates the process at once, after the background work has been told to stop.
        If MWDave IsNot Nothing Then
            MWDave.StopBackground()
        End If
        End

    End Sub

    ''' <summary>
    ''' Shared by the eight pair labels: double-clicking one asks for a new name, with the current
    ''' name prefilled.
    ''' </summary>
    Private Sub PairName_DoubleClick(sender As Object, e As EventArgs) Handles LblName1.DoubleClick, LblName2.DoubleClick, _
   LblName3.DoubleClick, LblName4.DoubleClick, LblName5.DoubleClick, LblName6.DoubleClick, LblName7.DoubleClick, LblName8.DoubleClick
        ' The cast holds because only Label controls are wired to this handler.
        Dim objLbl As Label = sender
        Dim nuovoNome As String
        nuovoNome = InputBox(objLbl.Text, "Pair name", objLbl.Text)
        ' InputBox returns an empty string both on Cancel and on an empty entry, so a name can
        ' never be blanked; the label keeps its old text.
        If nuovoNome = "" Then Exit Sub
        objLbl.Text = nuovoNome

    End Sub

    ''' <summary>
    ''' Timer grafica
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TmGrafica_Tick(sender As Object, e As EventArgs) Handles TmGrafica.Tick

        ' The timer is halted while the eight pairs are redrawn and restarted at the end, so the
        ' next tick counts its interval from the end of this update rather than from its start.
        TmGrafica.Stop()
        ' Pass i drives the controls with suffix i and array slot i - 1: for i = 3 it reads Rx(2),
        ' Tx(2) and Loggers(2) and updates Rx3, Tx3 and ImgLog3. Every case follows that same
        ' pattern.
        For i = 1 To 8
            Select Case i
                Case 1
                    ' A connected half shows the image whose index equals its Stato value and can
                    ' be clicked. A disconnected half falls back to the visual style background
                    ' and is disabled, while its ImageIndex keeps the last value set.
                    If MWDave.Rx(i - 1).Connessa Then
                        Rx1.ImageIndex = MWDave.Rx(i - 1).Stato
                        Rx1.Enabled = True
                    Else
                        Rx1.UseVisualStyleBackColor = True
                        Rx1.Enabled = False
                    End If
                    If MWDave.Tx(i - 1).Connessa Then
                        Tx1.ImageIndex = MWDave.Tx(i - 1).Stato
                        Tx1.Enabled = True
                    Else
                        Tx1.UseVisualStyleBackColor = True
                        Tx1.Enabled = False
                    End If
                    ' The log icon is visible exactly while the pair's logger reports Running.
                    ImgLog1.Visible = MWDave.Loggers(0).Running
                Case 2
                    If MWDave.Rx(i - 1).Connessa Then
                        Rx2.ImageIndex = MWDave.Rx(i - 1).Stato
                        Rx2.Enabled = True
                    Else
                        Rx2.UseVisualStyleBackColor = True
                        Rx2.Enabled = False
                    End If
                    If MWDave.Tx(i - 1).Connessa Then
                        Tx2.ImageIndex = MWDave.Tx(i - 1).Stato
                        Tx2.Enabled = True
                    Else
                        Tx2.UseVisualStyleBackColor = True
                        Tx2.Enabled = False
                    End If
                    ImgLog2.Visible = MWDave.Loggers(1).Running
                Case 3
                    If MWDave.Rx(i - 1).Connessa Then
                        Rx3.ImageIndex = MWDave.Rx(i - 1).Stato
                        Rx3.Enabled = True
                    Else
                        Rx3.UseVisualStyleBackColor = True
                        Rx3.Enabled = False
                    End If
                    If MWDave.Tx(i - 1).Connessa Then
                        Tx3.ImageIndex = MWDave.Tx(i - 1).Stato
                        Tx3.Enabled = True
                    Else
                        Tx3.UseVisualStyleBackColor = True
                        Tx3.Enabled = False
                    End If
                    ImgLog3.Visible = MWDave.Loggers(2).Running
                Case 4
                    If MWDave.Rx(i - 1).Connessa Then
                        Rx4.ImageIndex = MWDave.Rx(i - 1).Stato
                        Rx4.Enabled = True
                    Else
                        Rx4.UseVisualStyleBackColor = True
                        Rx4.Enabled = False
                    End If
                    If MWDave.Tx(i - 1).Connessa Then
                        Tx4.ImageIndex = MWDave.Tx(i - 1).Stato
                        Tx4.Enabled = True
                    Else
                        Tx4.UseVisualStyleBackColor = True
                        Tx4.Enabled = False
                    End If
                    ImgLog4.Visible = MWDave.Loggers(3).Running
                Case 5
                    If MWDave.Rx(i - 1).Connessa Then
                        Rx5.ImageIndex = MWDave.Rx(i - 1).Stato
                        Rx5.Enabled = True
                    Else
                        Rx5.UseVisualStyleBackColor = True
                        Rx5.Enabled = False
                    End If
                    If MWDave.Tx(i - 1).Connessa Then
                        Tx5.ImageIndex = MWDave.Tx(i - 1).Stato
                        Tx5.Enabled = True
                    Else
                        Tx5.UseVisualStyleBackColor = True
                        Tx5.Enabled = False
                    End If
                    ImgLog5.Visible = MWDave.Loggers(4).Running
                Case 6
                    If MWDave.Rx(i - 1).Connessa Then
                        Rx6.ImageIndex = MWDave.Rx(i - 1).Stato
                        Rx6.Enabled = True
                    Else
                        Rx6.UseVisualStyleBackColor = True
                        Rx6.Enabled = False
                    End If
                    If MWDave.Tx(i - 1).Connessa Then
                        Tx6.ImageIndex = MWDave.Tx(i - 1).Stato
                        Tx6.Enabled = True
                    Else
                        Tx6.UseVisualStyleBackColor = True
                        Tx6.Enabled = False
                    End If
                    ImgLog6.Visible = MWDave.Loggers(5).Running
                Case 7
                    If MWDave.Rx(i - 1).Connessa Then
                        Rx7.ImageIndex = MWDave.Rx(i - 1).Stato
                        Rx7.Enabled = True
                    Else
                        Rx7.UseVisualStyleBackColor = True
                        Rx7.Enabled = False
                    End If
                    If MWDave.Tx(i - 1).Connessa Then
                        Tx7.ImageIndex = MWDave.Tx(i - 1).Stato
                        Tx7.Enabled = True
                    Else
                        Tx7.UseVisualStyleBackColor = True
                        Tx7.Enabled = False
                    End If
                    ImgLog7.Visible = MWDave.Loggers(6).Running
                Case 8
                    If MWDave.Rx(i - 1).Connessa Then
                        Rx8.ImageIndex = MWDave.Rx(i - 1).Stato
                        Rx8.Enabled = True
                    Else
                        Rx8.UseVisualStyleBackColor = True
                        Rx8.Enabled = False
                    End If
                    If MWDave.Tx(i - 1).Connessa Then
                        Tx8.ImageIndex = MWDave.Tx(i - 1).Stato
                        Tx8.Enabled = True
                    Else
                        Tx8.UseVisualStyleBackColor = True
                        Tx8.Enabled = False
                    End If
                    ImgLog8.Visible = MWDave.Loggers(7).Running
            End Select
        Next
        TmGrafica.Start()

    End Sub

    ''' <summary>
    ''' Handling configured pair
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ChkConfig1_CheckedChanged(sender As Object, e As EventArgs) Handles ChkConfig1.CheckedChanged

        ' Checking a pair enables its group box and marks both the receive and the transmit side
        ' of slot 0 as configured; unchecking clears both. The same handler repeats for pairs 2 to
        ' 8, each on slot number minus one. Loading a configuration also lands here whenever it
        ' changes the check state.
        GBox1.Enabled = ChkConfig1.Checked
        MWDave.Rx(0).Configurata = ChkConfig1.Checked
        MWDave.Tx(0).Configurata = ChkConfig1.Checked

    End Sub

    ''' <summary>
    ''' Opens the diagnostic dialog for pair 1 from either half of the pair or from Button1.
    ''' NrColonnina is the 1-based pair number, matching the control suffix. ShowDialog blocks until
    ''' the dialog closes, and Using then disposes it.
    ''' </summary>
    Private Sub RxTx1_Click(sender As Object, e As EventArgs) Handles Tx1.Click, Rx1.Click, Button1.Click

        Using frm As New FrmDiagnostic
            frm.NrColonnina = 1
            frm.ShowDialog()
        End Using

    End Sub

    Private Sub ChkConfig2_CheckedChanged(sender As Object, e As EventArgs) Handles ChkConfig2.CheckedChanged

        GBox2.Enabled = ChkConfig2.Checked
        MWDave.Rx(1).Configurata = ChkConfig2.Checked
        MWDave.Tx(1).Configurata = ChkConfig2.Checked

    End Sub

    ''' <summary>
    ''' Same as RxTx1_Click for pair 2, reached only from the two halves of the pair.
    ''' </summary>
    Private Sub RxTx2_Click(sender As Object, e As EventArgs) Handles Tx2.Click, Rx2.Click

        Using frm As New FrmDiagnostic
            frm.NrColonnina = 2
            frm.ShowDialog()
        End Using

    End Sub

    Private Sub ChkConfig3_CheckedChanged(sender As Object, e As EventArgs) Handles ChkConfig3.CheckedChanged

        GBox3.Enabled = ChkConfig3.Checked
        MWDave.Rx(2).Configurata = ChkConfig3.Checked
        MWDave.Tx(2).Configurata = ChkConfig3.Checked

    End Sub

    Private Sub RxTx3_Click(sender As Object, e As EventArgs) Handles Tx3.Click, Rx3.Click

        Using frm As New FrmDiagnostic
            frm.NrColonnina = 3
            frm.ShowDialog()
        End Using

    End Sub

    Private Sub ChkConfig4_CheckedChanged(sender As Object, e As EventArgs) Handles ChkConfig4.CheckedChanged

        GBox4.Enabled = ChkConfig4.Checked
        MWDave.Rx(3).Configurata = ChkConfig4.Checked
        MWDave.Tx(3).Configurata = ChkConfig4.Checked

    End Sub

    Private Sub RxTx4_Click(sender As Object, e As EventArgs) Handles Tx4.Click, Rx4.Click

        Using frm As New FrmDiagnostic
            frm.NrColonnina = 4
            frm.ShowDialog()
        End Using

    End Sub

    Private Sub ChkConfig5_CheckedChanged(sender As Object, e As EventArgs) Handles ChkConfig5.CheckedChanged

        GBox5.Enabled = ChkConfig5.Checked
        MWDave.Rx(4).Configurata = ChkConfig5.Checked
        MWDave.Tx(4).Configurata = ChkConfig5.Checked

    End Sub

    Private Sub RxTx5_Click(sender As Object, e As EventArgs) Handles Tx5.Click, Rx5.Click

        Using frm As New FrmDiagnostic
            frm.NrColonnina = 5
            frm.ShowDialog()
        End Using

    End Sub

    Private Sub ChkConfig6_CheckedChanged(sender As Object, e As EventArgs) Handles ChkConfig6.CheckedChanged

        GBox6.Enabled = ChkConfig6.Checked
        MWDave.Rx(5).Configurata = ChkConfig6.Checked
        MWDave.Tx(5).Configurata = ChkConfig6.Checked

    End Sub

    Private Sub RxTx6_Click(sender As Object, e As EventArgs) Handles Tx6.Click, Rx6.Click

        Using frm As New FrmDiagnostic
            frm.NrColonnina = 6
            frm.ShowDialog()
        End Using

    End Sub

    Private Sub ChkConfig7_CheckedChanged(sender As Object, e As EventArgs) Handles ChkConfig7.CheckedChanged

        GBox7.Enabled = ChkConfig7.Checked
        MWDave.Rx(6).Configurata = ChkConfig7.Checked
        MWDave.Tx(6).Configurata = ChkConfig7.Checked

    End Sub

    Private Sub RxTx7_Click(sender As Object, e As EventArgs) Handles Tx7.Click, Rx7.Click

        Using frm As New FrmDiagnostic
            frm.NrColonnina = 7
            frm.ShowDialog()
        End Using

    End Sub

    Private Sub ChkConfig8_CheckedChanged(sender As Object, e As EventArgs) Handles ChkConfig8.CheckedChanged

        GBox8.Enabled = ChkConfig8.Checked
        MWDave.Rx(7).Configurata = ChkConfig8.Checked
        MWDave.Tx(7).Configurata = ChkConfig8.Checked

    End Sub

    Private Sub RxTx8_Click(sender As Object, e As EventArgs) Handles Tx8.Click, Rx8.Click

        Using frm As New FrmDiagnostic
            frm.NrColonnina = 8
            frm.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Main connection handling.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnConnetti_Click(sender As Object, e As EventArgs) Handles BtnConnetti.Click
        ' A second Connect reuses the same ClMWDave and stops its background work before the port
        ' is reopened. MainModule creates the object at start.
        If MWDave IsNot Nothing Then
            MWDave.StopBackground()
        Else
            MWDave = New ClMWDave
        End If
        ' The check boxes are locked first and unlocked only at the end of the Try, so a failed
        ' Connect leaves them disabled until a later Connect succeeds.
        AbilitazioneChkConfig(False)
        Try
            ' The typed address and port are stored before the port is opened, so they are kept
            ' even when opening fails.
            IpAddress = TxtIPAddress.Text.Trim
            IpPort = TxtIPPort.Text.Trim
            MWDave.Porta.PortName = PortName()
            ' If Open throws, the Catch reports the message, and the background work, the timer
            ' and the check boxes are left untouched.
            MWDave.Porta.Open()
            MWDave.Porta.ReadTimeout = 500

            ' Background work starts only once the port is open, and the timer is enabled after
            ' it, so ticks begin only when the background work is running.
            MWDave.RunBackground()
            TmGrafica.Enabled = True
            AbilitazioneChkConfig(True)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "IP Connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Enables or disables the pair configuration check boxes.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AbilitazioneChkConfig(abil As Boolean)

        ' Gives all eight check boxes the same Enabled value; BtnConnetti_Click calls it with
        ' False before connecting and with True after success.
        If abil Then
            ChkConfig1.Enabled = True
            ChkConfig2.Enabled = True
            ChkConfig3.Enabled = True
            ChkConfig4.Enabled = True
            ChkConfig5.Enabled = True
            ChkConfig6.Enabled = True
            ChkConfig7.Enabled = True
            ChkConfig8.Enabled = True
        Else
            ChkConfig1.Enabled = False
            ChkConfig2.Enabled = False
            ChkConfig3.Enabled = False
            ChkConfig4.Enabled = False
            ChkConfig5.Enabled = False
            ChkConfig6.Enabled = False
            ChkConfig7.Enabled = False
            ChkConfig8.Enabled = False
        End If
    End Sub

    Private Sub MenuExit_Click(sender As Object, e As EventArgs) Handles MenuExit.Click

        ' Closing through the menu passes through FrmMain_FormClosing, so the same confirmation is
        ' asked.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Possibility to save main setting
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MenuSaveConfiguration_Click(sender As Object, e As EventArgs) Handles MenuSaveConfiguration.Click

        Dim saveFD As SaveFileDialog = New SaveFileDialog
        With saveFD
            ' AddExtension with DefaultExt appends .dav when the typed name has no extension;
            ' CheckFileExists False allows a new file, and OverwritePrompt asks before an existing
            ' one is replaced.
            .AddExtension = True
            .AutoUpgradeEnabled = True
            .CheckFileExists = False
            .CheckPathExists = True
            .CreatePrompt = False
            .DefaultExt = ".dav"
            .Filter = "DAVE config file|*.dav"
            .OverwritePrompt = True
            .ValidateNames = True
            ' Cancelling the dialog saves nothing.
            If Not .ShowDialog() = Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If
            SaveConfiguration(.FileName)
        End With

    End Sub
    Private Sub SaveConfiguration(ByVal fn As String)

        Dim fs As FileStream
        Dim formatter As BinaryFormatter
        ' FileMode.Create truncates an existing file, and FileShare.None keeps other openers out
        ' while it is written.
        Try
            ' Apre lo stream:
            fs = File.Open(fn, FileMode.Create, FileAccess.ReadWrite, FileShare.None)

            'Apre il formatter:
            formatter = New BinaryFormatter

            ' Scrive sullo stream le informazioni sulla sessione corrente:
            formatter.Serialize(fs, TxtIPAddress.Text)
            ' Each Serialize call writes one separate value, and LoadConfiguration reads them back
            ' by position only: the IP address, then the eight names, then the eight check states,
            ' seventeen values in all. A new setting must be appended at the same position in both
            ' methods. The port text is not part of the file.
            formatter.Serialize(fs, LblName1.Text)
            formatter.Serialize(fs, LblName2.Text)
            formatter.Serialize(fs, LblName3.Text)
            formatter.Serialize(fs, LblName4.Text)
            formatter.Serialize(fs, LblName5.Text)
            formatter.Serialize(fs, LblName6.Text)
            formatter.Serialize(fs, LblName7.Text)
            formatter.Serialize(fs, LblName8.Text)
            formatter.Serialize(fs, ChkConfig1.Checked)
            formatter.Serialize(fs, ChkConfig2.Checked)
            formatter.Serialize(fs, ChkConfig3.Checked)
            formatter.Serialize(fs, ChkConfig4.Checked)
            formatter.Serialize(fs, ChkConfig5.Checked)
            formatter.Serialize(fs, ChkConfig6.Checked)
            formatter.Serialize(fs, ChkConfig7.Checked)
            formatter.Serialize(fs, ChkConfig8.Checked)

            ' Chiude lo stream:
            fs.Close()
        Catch ex As Exception
            ' Any failure to open or write the file is reported, and the save ends there.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Possibility to load the main values
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MenuLoadConfig_Click(sender As Object, e As EventArgs) Handles MenuLoadConfig.Click

        Dim openFD As OpenFileDialog = New OpenFileDialog
        With openFD
            .AddExtension = True
            .AutoUpgradeEnabled = True
            ' CheckFileExists makes the dialog refuse a name that does not exist, so
            ' LoadConfiguration receives an existing path whenever it is reached from this menu.
            .CheckFileExists = True
            .CheckPathExists = True
            .DefaultExt = ".dav"
            .Filter = "DAVE config file|*.dav"
            .ValidateNames = True
            ' Cancelling the dialog leaves every control as it is.
            If Not .ShowDialog() = Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If
            LoadConfiguration(.FileName)
        End With

    End Sub
    Private Sub LoadConfiguration(ByVal fn As String)

        Dim fs As FileStream = Nothing
        Dim formatter As BinaryFormatter

        Try
            ' Apre lo stream:
            fs = File.Open(fn, FileMode.Open, FileAccess.Read, FileShare.None)

            ' Apre il formatter:
            formatter = New BinaryFormatter
            ' The binder limits which types the formatter may resolve while reading; see
            ' ConfigBinder.
            formatter.Binder = New ConfigBinder

            ' Legge dallo stream le informazioni sulla sessione salvata:
            TxtIPAddress.Text = formatter.Deserialize(fs)
            ' Deserialize returns Object, which the assignment converts to String or Boolean.
            ' Values are consumed in save order, so a file with a different order or count fills
            ' the wrong controls or throws.
            LblName1.Text = formatter.Deserialize(fs)
            LblName2.Text = formatter.Deserialize(fs)
            LblName3.Text = formatter.Deserialize(fs)
            LblName4.Text = formatter.Deserialize(fs)
            LblName5.Text = formatter.Deserialize(fs)
            LblName6.Text = formatter.Deserialize(fs)
            LblName7.Text = formatter.Deserialize(fs)
            LblName8.Text = formatter.Deserialize(fs)
            ' Setting Checked raises CheckedChanged when the value differs, which updates the
            ' group box and the pair's Configurata flags just as a click would.
            ChkConfig1.Checked = formatter.Deserialize(fs)
            ChkConfig2.Checked = formatter.Deserialize(fs)
            ChkConfig3.Checked = formatter.Deserialize(fs)
            ChkConfig4.Checked = formatter.Deserialize(fs)
            ChkConfig5.Checked = formatter.Deserialize(fs)
            ChkConfig6.Checked = formatter.Deserialize(fs)
            ChkConfig7.Checked = formatter.Deserialize(fs)
            ChkConfig8.Checked = formatter.Deserialize(fs)

            ' Chiude lo stream:
            fs.Close()
        Catch ex As Exception
            ' If the file ends early or holds an unexpected type, the values read before the
            ' failure stay applied, and the remaining controls keep their current values.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' A file that could not be read to the end is closed too.
            If fs IsNot Nothing Then fs.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Only strings and booleans may be read back from a configuration file.
    ''' </summary>
    Private NotInheritable Class ConfigBinder
        Inherits System.Runtime.Serialization.SerializationBinder

        ''' <summary>
        ''' Called by the formatter with a type name taken from the stream. Only the two names
        ''' listed resolve, and assemblyName is ignored. Any other name throws, and the Catch in
        ''' LoadConfiguration shows the message.
        ''' </summary>
        Public Overrides Function BindToType(assemblyName As String, typeName As String) As Type
            If typeName = "System.String" OrElse typeName = "System.Boolean" Then
                Return Type.GetType(typeName)
            End If
            Throw New System.Runtime.Serialization.SerializationException("Unexpected type in configuration file: " & typeName)
        End Function
    End Class

End Class

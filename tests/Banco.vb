''' <summary>
''' Each test runs the main window against its own bus stand-in, listening on a free port of
''' 127.0.0.1; Dispose stops the poll that the test started.
''' </summary>
Public MustInherit Class Banco
    Implements IDisposable

    Protected ReadOnly Gateway As New DaveBus.Bus
    Protected ReadOnly Principale As FrmMain

    Protected Sub New()
        Gateway.Start(0)
        MWDave = New ClMWDave
        IpPort = Gateway.Porta
        Principale = New FrmMain
        Principale.Show()
    End Sub

    ''' <summary>Types 127.0.0.1 into the address box, presses Connect and checks pair 1.</summary>
    Protected Sub Connetti()
        Principale.TxtIPAddress.Text = "127.0.0.1"
        Principale.BtnConnetti.PerformClick()
        Principale.ChkConfig1.Checked = True
        Assert.True(Attendi(Function() MWDave.Rx(0).Connessa AndAlso MWDave.Tx(0).Connessa))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        MWDave.StopBackground()
        Principale.Dispose()
    End Sub

    ''' <summary>Lets the windows work until the condition holds; False after the time is up.</summary>
    Public Shared Function Attendi(ByVal condizione As Func(Of Boolean), Optional ByVal secondi As Integer = 10) As Boolean
        Dim limite As Date = Now.AddSeconds(secondi)
        While Not condizione()
            If Now > limite Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return True
    End Function

    ''' <summary>The first control within contenitore that satisfies the condition.</summary>
    Public Shared Function Controllo(ByVal contenitore As Control, ByVal condizione As Func(Of Control, Boolean)) As Control
        For Each figlio As Control In contenitore.Controls
            If condizione(figlio) Then Return figlio
            Dim trovato As Control = Controllo(figlio, condizione)
            If trovato IsNot Nothing Then Return trovato
        Next
        Return Nothing
    End Function

End Class

''' <summary>
''' Acts on the next window titled Titolo once it opens, while the test's own thread shows it
''' modally: message boxes, the input box, file dialogs and the program's dialogs.
''' </summary>
Public Class Finestra

    Private WithEvents Orologio As New Timer With {.Interval = 50}
    Private ReadOnly Titolo As String
    Private ReadOnly Azione As Action(Of Form)
    ''' <summary>Set once the window has opened.</summary>
    Public Vista As Boolean

    Public Sub New(ByVal titolo As String, ByVal azione As Action(Of Form))
        Me.Titolo = titolo
        Me.Azione = azione
        Orologio.Start()
    End Sub

    ''' <summary>Types testo, when given, into the window's first text box or editable combo box, then clicks the button.</summary>
    Public Shared Function Rispondi(ByVal titolo As String, ByVal pulsante As String, Optional ByVal testo As String = Nothing) As Finestra
        Return New Finestra(titolo, Sub(finestra)
                                        If testo IsNot Nothing Then
                                            Banco.Controllo(finestra, Function(c) TypeOf c Is TextBox OrElse TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown).Text = testo
                                        End If
                                        CType(Banco.Controllo(finestra, Function(c) TypeOf c Is Button AndAlso c.Text = pulsante), Button).PerformClick()
                                    End Sub)
    End Function

    Private Sub Orologio_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Orologio.Tick
        For Each aperta As Form In Application.OpenForms
            If aperta.Text = Titolo Then
                Orologio.Stop()
                Vista = True
                Azione(aperta)
                Exit For
            End If
        Next
    End Sub

End Class

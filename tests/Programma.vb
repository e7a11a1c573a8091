''' <summary>
''' The child process of the tests of the start and of the exit, whose end is the end of the
''' process: the program starts through My.Application as its own start does, reports its main
''' window, connects to a bus stand-in, and is asked to close, answered No and then Yes.
''' </summary>
Module Programma

    Sub Main(ByVal args() As String)
        Dim gateway As New DaveBus.Bus
        Dim orologio As New Timer With {.Interval = 500}
        gateway.Start(0)
        IpPort = gateway.Porta
        AddHandler orologio.Tick, Sub()
                                      orologio.Stop()
                                      Dim principale As FrmMain = Application.OpenForms(0)
                                      Console.WriteLine("window {0}|{1}|{2}|{3}|{4}", principale.Text, principale.TxtIPAddress.Text = IpAddress, _
                                                        principale.ListaRxStati.Images.Count, principale.ListaTxStati.Images.Count, _
                                                        principale.Button1.Image IsNot Nothing)
                                      principale.TxtIPAddress.Text = "127.0.0.1"
                                      principale.BtnConnetti.PerformClick()
                                      principale.ChkConfig1.Checked = True
                                      Banco.Attendi(Function() MWDave.Rx(0).Connessa)
                                      Finestra.Rispondi("Attention", "No")
                                      principale.Close()
                                      Console.WriteLine("after No: visible {0}", principale.Visible)
                                      Finestra.Rispondi("Attention", "Yes")
                                      principale.Close()
                                      Console.WriteLine("after Yes: still running")
                                  End Sub
        orologio.Start()
        Global.IxmeRix.My.MyProject.Application.Run(args)
    End Sub

End Module

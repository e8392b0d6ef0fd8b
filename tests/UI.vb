<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test the way the program runs: on a thread of its own (so My.Forms gives fresh default
''' instances), with timers standing in for the user while a dialog holds the thread.
''' </summary>
Module UI

    Public ReadOnly Property Forms As BelmeTro.My.MyProject.MyForms
        Get
            Return BelmeTro.My.MyProject.Forms
        End Get
    End Property

    Public ReadOnly Pfx As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "signer.pfx")

    Public Sub OnUiThread(ByVal body As Action)
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Dim t As New Threading.Thread(Sub()
                                          Try
                                              Forms.Form1.Show()
                                              body()
                                          Catch ex As Exception
                                              failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                                          End Try
                                          Forms.Form1.Close()
                                      End Sub)
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        If Not t.Join(60000) Then Throw New TimeoutException("A window still waits for the user.")
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Runs action once the thread's current or next dialog waits for the user.</summary>
    Public Sub Later(ByVal action As Action)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   timer.Dispose()
                                   action()
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Picks the test .pfx in DialogDSC, opened from Form1, and presses OK.</summary>
    Public Sub ChooseFile(ByVal password As String, Optional ByVal failing As Boolean = False)
        Later(Sub()
                  Forms.DialogDSC.rbUseCertFile.Checked = True
                  Forms.DialogDSC.tbCert.Text = Pfx
                  Forms.DialogDSC.tbCertPassword.Text = password
                  If failing Then Later(AddressOf CloseMessageBox)
                  Forms.DialogDSC.OK_Button.PerformClick()
              End Sub)
        Forms.Form1.ButtonSelSignature.PerformClick()
    End Sub

    ''' <summary>Closes the message box in front.</summary>
    Public Sub CloseMessageBox()
        Application.OpenForms(Application.OpenForms.Count - 1).Close()
    End Sub

End Module

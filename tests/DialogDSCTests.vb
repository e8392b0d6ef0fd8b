''' <summary>
''' Checks certificate selection through DialogDSC, choosing either the test .pfx file or a
''' certificate in the current user's store. Each test checks Form1's signature box and the shared
''' subjectName. Timers act in place of the user while each modal dialog waits.
''' </summary>
Public Class DialogDSCTests

    <Fact>
    Public Sub PfxAndPasswordNameTheSignerOnForm1()
        OnUiThread(Sub()
                       ChooseFile("secret")
                       ' A good password closes the dialog with OK and fills in the certificate's
                       ' common name.
                       Assert.Equal(DialogResult.OK, Forms.DialogDSC.DialogResult)
                       Assert.Equal("BelmeTro Test Signer", Forms.Form1.TextBoxSelSignature.Text)
                       Assert.Equal(Drawing.Color.PaleGreen, Forms.Form1.TextBoxSelSignature.BackColor)
                       Assert.Equal("BelmeTro Test Signer", BelmeTro.subjectName)
                   End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordEndsInCancelAndKeepsTheSigner()
        OnUiThread(Sub()
                       ChooseFile("secret")
                       ' With a wrong password, a timer closes the error box. The dialog then ends
                       ' in Cancel, and the signer chosen before stays in place.
                       ChooseFile("wrong", failing:=True)
                       Assert.Equal(DialogResult.Cancel, Forms.DialogDSC.DialogResult)
                       Assert.Equal("BelmeTro Test Signer", Forms.Form1.TextBoxSelSignature.Text)
                       Assert.Equal("BelmeTro Test Signer", BelmeTro.subjectName)
                   End Sub)
    End Sub

    <Fact>
    Public Sub StoreCertificateIsListedAndChosen()
        ' The certificate is added to CurrentUser\My so that the dialog lists it. Finally removes
        ' it even when an assertion fails.
        Dim cert As New X509Certificate2(Pfx, "secret")
        Dim store As New X509Store(StoreName.My, StoreLocation.CurrentUser)
        store.Open(OpenFlags.ReadWrite)
        store.Add(cert)
        Try
            OnUiThread(Sub()
                           Dim row As DataGridViewRow = Nothing
                           ' Runs once the dialog opened at 149 is waiting. The row is found by
                           ' thumbprint because the store may hold other certificates, and each
                           ' row's Tag holds its certificate.
                           Later(Sub()
                                     row = Forms.DialogDSC.DGCertList.Rows.Cast(Of DataGridViewRow).First(
                                         Function(r) DirectCast(r.Tag, X509Certificate2).Thumbprint = cert.Thumbprint)
                                     Forms.DialogDSC.DGCertList.CurrentCell = row.Cells(0)
                                     Forms.DialogDSC.OK_Button.PerformClick()
                                 End Sub)
                           Forms.Form1.ButtonSelSignature.PerformClick()
                           ' The row is read after ShowDialog returns, and Expiration is compared
                           ' with NotAfter.
                           Assert.Equal("BelmeTro Test Signer", row.Cells("IssuedTo").Value)
                           Assert.Equal("BelmeTro Test CA", row.Cells("IssuedBy").Value)
                           Assert.Equal(cert.NotAfter, row.Cells("Expiration").Value)
                           Assert.Equal("BelmeTro Test Signer", Forms.Form1.TextBoxSelSignature.Text)
                       End Sub)
        Finally
            store.Remove(cert)
            store.Close()
        End Try
    End Sub

End Class

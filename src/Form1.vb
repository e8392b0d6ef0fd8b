''' <summary>
''' Form1's buttons open the certificate and registration dialogs, pick a document path, sign that
''' document into a copy, and list the signatures in a document. Signing needs subjectName to be set
''' when DialogDSC chooses a certificate, and it reads that dialog's Cert property. After a
''' successful signing the text box holds the signed copy's path, so pressing Sign again signs that
''' copy. Listing fills DialogSignature's grid before the dialog is shown.
''' </summary>
Public Class Form1

    Private Sub ButtonSelSignature_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles ButtonSelSignature.Click
        DialogDSC.ShowDialog()
    End Sub

    Private Sub ButtonRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles ButtonRegister.Click
        DialogRegister.ShowDialog()
    End Sub

    Private Sub ButtonBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles ButtonBrowse.Click
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then TextBoxDocument.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub ButtonSign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles ButtonSign.Click
        ' An empty subjectName means no certificate is chosen, so the method stops before it reads
        ' DialogDSC.Cert. A certificate with no common name also leaves subjectName empty, so it
        ' cannot sign.
        If subjectName = "" Then
            MsgBox("Please select a signature.", vbOKOnly + vbExclamation)
            Return
        End If

        Dim document As String = TextBoxDocument.Text
        Dim signedPath As String

        Try
            ' The path is built inside Try so that an empty or bad path ends in the error box. For
            ' example, C:\docs\letter.pdf gives C:\docs\letter_signed.pdf, and the copy always
            ' ends in .pdf.
            signedPath = Path.Combine(Path.GetDirectoryName(document), Path.GetFileNameWithoutExtension(document) & "_signed.pdf")
            Dim reader As New PdfReader(document)
            Dim signer As X509Certificate2 = DialogDSC.Cert
            ' Turns the certificate's .NET private key into the key type that the PDF library's
            ' signer takes.
            Dim key = DotNetUtilities.GetKeyPair(signer.PrivateKey).Private

            ' Append mode keeps the signatures already in the document valid.
            Using output As New FileStream(signedPath, FileMode.Create)
                ' The null char keeps the document's PDF version. FileMode.Create overwrites any
                ' earlier copy at signedPath.
                Dim stamper As PdfStamper = PdfStamper.CreateSignature(reader, output, ControlChars.NullChar, Nothing, True)
                ' The certificate chain holds only the signer's certificate, and no revocation
                ' lists are passed.
                stamper.SignatureAppearance.SetCrypto(key, {DotNetUtilities.FromX509Certificate(signer)}, Nothing, PdfSignatureAppearance.WincerSigned)
                ' Closing the stamper writes the signature, and it must finish before the Using
                ' block disposes the output stream.
                stamper.Close()
            End Using
            reader.Close()

        Catch ex As Exception
            ' The PdfReader opens before the output file is created, so a document that cannot be
            ' read leaves no copy behind.
            MsgBox(ex.Message, vbOKOnly + vbCritical)
            Return
        End Try

        ' Runs only after success, so a second Sign yields letter_signed_signed.pdf.
        TextBoxDocument.Text = signedPath
    End Sub

    Private Sub ButtonSignatures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles ButtonSignatures.Click
        Try
            Dim reader As New PdfReader(TextBoxDocument.Text)
            Dim fields As AcroFields = reader.AcroFields

            ' DialogSignature is reused, so its rows from an earlier listing are cleared first.
            DialogSignature.DGSignatureList.Rows.Clear()
            For Each name As String In fields.GetSignatureNames()
                ' Each row shows the signer's name, date and reason. Verify is not called, so the
                ' list does not show whether a signature is valid.
                Dim signature As PdfPkcs7 = fields.VerifySignature(name)
                DialogSignature.DGSignatureList.Rows.Add(signature.SignName, signature.SignDate, signature.Reason)
            Next
            reader.Close()

        Catch ex As Exception
            ' On failure the dialog stays hidden, and the grid may be left partly filled.
            MsgBox(ex.Message, vbOKOnly + vbCritical)
            Return
        End Try

        DialogSignature.ShowDialog()
    End Sub

End Class

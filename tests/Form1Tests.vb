''' <summary>
''' Checks that Sign writes a copy named with _signed and that signing the copy again keeps both
''' signatures valid. It also checks that Signatures lists one row per signature, and that a missing
''' signer or a file that is not a PDF writes nothing.
''' </summary>
Public Class Form1Tests

    ''' <summary>A one-page PDF in a folder of its own.</summary>
    Private Function MakePdf() As String
        ' A folder of its own means the count at 251 sees only this test's files.
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        IO.Directory.CreateDirectory(folder)
        Dim document As String = IO.Path.Combine(folder, "letter.pdf")
        Dim pdf As New iTextSharp.text.Document()
        PdfWriter.GetInstance(pdf, New IO.FileStream(document, IO.FileMode.Create))
        pdf.Open()
        pdf.Add(New iTextSharp.text.Paragraph("A letter to sign."))
        ' Closing the Document flushes the stream and closes the file that the writer holds.
        pdf.Close()
        Return document
    End Function

    ''' <summary>Presses Signatures... and returns the rows DialogSignature shows.</summary>
    Private Function ListedSigners() As List(Of String)
        Dim signers As New List(Of String)
        ' Form1 fills the grid before ShowDialog, so the rows are read once the dialog waits.
        ' Pressing OK then ends its modal loop.
        Later(Sub()
                  For Each row As DataGridViewRow In Forms.DialogSignature.DGSignatureList.Rows
                      signers.Add(CStr(row.Cells("SignedBy").Value))
                  Next
                  Forms.DialogSignature.OK_Button.PerformClick()
              End Sub)
        Forms.Form1.ButtonSignatures.PerformClick()
        Return signers
    End Function

    <Fact>
    Public Sub SignWritesASignedCopyAndSignaturesListsEachSigner()
        Dim document As String = MakePdf()
        ' ChangeExtension with Nothing drops ".pdf", so folder\letter.pdf becomes
        ' folder\letter_signed_signed.pdf.
        Dim twiceSigned As String = IO.Path.ChangeExtension(document, Nothing) & "_signed_signed.pdf"
        OnUiThread(Sub()
                       ChooseFile("secret")
                       Forms.Form1.TextBoxDocument.Text = document
                       Forms.Form1.ButtonSign.PerformClick()
                       Assert.Equal(IO.Path.ChangeExtension(document, Nothing) & "_signed.pdf", Forms.Form1.TextBoxDocument.Text)
                       Assert.Equal({"BelmeTro Test Signer"}, ListedSigners())

                       ' Signs the _signed copy now shown in the text box.
                       Forms.Form1.ButtonSign.PerformClick()
                       Assert.Equal(twiceSigned, Forms.Form1.TextBoxDocument.Text)
                       Assert.Equal({"BelmeTro Test Signer", "BelmeTro Test Signer"}, ListedSigners())
                   End Sub)
        ' Signing in append mode leaves the first signature valid.
        Dim fields As AcroFields = New PdfReader(twiceSigned).AcroFields
        ' Each signature is checked against the bytes it covers.
        Assert.All(fields.GetSignatureNames(), Sub(name) Assert.True(fields.VerifySignature(name).Verify()))
    End Sub

    <Fact>
    Public Sub SignWritesNothingWithoutASignerOrAReadableDocument()
        Dim document As String = MakePdf()
        Dim notAPdf As String = IO.Path.Combine(IO.Path.GetDirectoryName(document), "notes.pdf")
        IO.File.WriteAllText(notAPdf, "plain text")
        OnUiThread(Sub()
                       ChooseFile("secret")
                       Forms.Form1.TextBoxDocument.Text = notAPdf
                       ' Closes the error box that appears when PdfReader rejects plain text.
                       Later(AddressOf CloseMessageBox)
                       Forms.Form1.ButtonSign.PerformClick()

                       ' As OKClick leaves it for a certificate without a common name.
                       BelmeTro.subjectName = ""
                       ' The document is readable, but the empty subjectName makes the guard show
                       ' its warning.
                       Forms.Form1.TextBoxDocument.Text = document
                       Later(AddressOf CloseMessageBox)
                       Forms.Form1.ButtonSign.PerformClick()
                   End Sub)
        ' Only letter.pdf and notes.pdf are present, so no _signed copy was written.
        Assert.Equal(2, IO.Directory.GetFiles(IO.Path.GetDirectoryName(document)).Length)
    End Sub

End Class

''' <summary>
''' Lets the user pick a signing certificate, either from the current user's personal store, which
''' is listed in a grid on load, or from a file with a password. OK, or a double-click on grid cell
''' content, reads Cert, which loads the certificate only at that moment. On success its common name
''' goes into Form1's signature box and subjectName. Any failure while loading shows a message and
''' closes the dialog with Cancel, leaving Form1 and subjectName as they were.
''' </summary>
Public Class DialogDSC

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles OK_Button.Click
        OKClick()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DialogDSC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid is filled only here, so certificates added to the store later show up only when
        ' the dialog loads again.
        Call RefreshSystemCertificateList()
    End Sub

    Private Sub btnBrowseCert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then tbCert.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub OKClick()
        Dim issuedTo As String

        Try
            ' Reading Cert opens the file or reads the selected row right here, so a wrong path, a
            ' bad password or no selected row throws into the Catch below.
            issuedTo = Cert.SubjectName.CommonName
            ' An empty common name counts as no selection: the box is reset and subjectName
            ' cleared, yet the dialog still closes with OK.
            If issuedTo <> "" Then
                Form1.TextBoxSelSignature.BackColor = Drawing.Color.PaleGreen
                Form1.TextBoxSelSignature.Text = issuedTo
                subjectName = issuedTo
            Else
                Form1.TextBoxSelSignature.BackColor = Drawing.Color.WhiteSmoke
                Form1.TextBoxSelSignature.Text = "Signature Not Selected."
                subjectName = ""
            End If

        Catch
            If rbUseCertFile.Checked Then
                MsgBox("Please check the Digital certificate you have selected or the password you have typed.", vbOKOnly + vbCritical)
            Else
                MsgBox("Please check the Digital certificate you have selected.", vbOKOnly + vbCritical)
            End If

            ' Skips the OK result so the caller sees Cancel after a failed load.
            GoTo NonGoodResultHnd
        End Try

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
        Return

NonGoodResultHnd:
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub DGCertList_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
            Handles DGCertList.CellContentDoubleClick
        ' Acts exactly like OK, using whichever row is selected.
        OKClick()
    End Sub

    Private Sub btnBrowseCert_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseCert.Click
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then tbCert.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub rbUseCertFile_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles rbUseCertFile.CheckedChanged
        ' Both radio handlers read rbUseCertFile, so whichever one fires, the file inputs are
        ' enabled only while the file option is checked.
        btnBrowseCert.Enabled = rbUseCertFile.Checked
        tbCert.Enabled = rbUseCertFile.Checked
        tbCertPassword.Enabled = rbUseCertFile.Checked
    End Sub

    Private Sub rbUseSystemCert_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles rbUseSystemCert.CheckedChanged
        btnBrowseCert.Enabled = rbUseCertFile.Checked
        tbCert.Enabled = rbUseCertFile.Checked
        tbCertPassword.Enabled = rbUseCertFile.Checked
    End Sub

    ''' <summary>
    ''' The chosen certificate, loaded when read: the .pfx file with its password (key exportable, for
    ''' signing) or the selected row of the store list. Throws where neither can be had.
    ''' </summary>
    Public ReadOnly Property Cert As X509Certificate2
        Get
            If rbUseCertFile.Checked Then
                Return New X509Certificate2(tbCert.Text, tbCertPassword.Text, X509KeyStorageFlags.Exportable)
            End If
            ' The Tag was set in RefreshSystemCertificateList; SelectedRows(0) throws when no row
            ' is selected.
            Return DirectCast(DGCertList.SelectedRows(0).Tag, X509Certificate2)
        End Get
    End Property

    Private Sub RefreshSystemCertificateList()
        Dim store As New X509Store(StoreName.My, StoreLocation.CurrentUser)
        store.Open(OpenFlags.ReadOnly)
        DGCertList.Rows.Clear()
        For Each c As X509Certificate2 In store.Certificates
            ' Rows.Add returns the new row's index, which is used to attach the certificate itself
            ' as Tag so the shown columns (subject, issuer, expiry) map back to the object.
            DGCertList.Rows(DGCertList.Rows.Add(c.SubjectName.CommonName, c.IssuerName.CommonName, c.NotAfter)).Tag = c
        Next
        store.Close()
    End Sub
End Class

Public Class Form1

    Private Sub ButtonSelSignature_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles ButtonSelSignature.Click
        DialogDSC.ShowDialog()
    End Sub

    Private Sub ButtonRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles ButtonRegister.Click
        DialogRegister.ShowDialog()
    End Sub

End Class

''' <summary>
''' Shows this computer's ID, takes a PIN and registration code, and passes all three to WriteReg,
''' restarting the application when it returns True.
''' </summary>
Public Class DialogRegister

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Me.DialogResult = System.Windows.Forms.DialogResult.OK

        If WriteReg(TxtComputerID.Text, TxtPIN.Text, TxtReg.Text) Then
            Application.Restart()
            Me.Close()
        End If


    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub DialogRegister_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' The ID is filled in on load, so it is shown before the user types the PIN and code.
        TxtComputerID.Text = ThisComputerID
    End Sub
End Class

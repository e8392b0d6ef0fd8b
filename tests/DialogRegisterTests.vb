''' <summary>
''' Checks that the registration dialog shows this machine's name as the computer ID. It also checks
''' that WriteReg stores the ID, the PIN and the registration number under the current user's
''' registry key.
''' </summary>
Public Class DialogRegisterTests

    <Fact>
    Public Sub RegisterShowsThisComputerAndStoresTheRegistration()
        OnUiThread(Sub()
                       Dim shownID As String = Nothing
                       Later(Sub()
                                 shownID = Forms.DialogRegister.TxtComputerID.Text
                                 ' Cancel closes the dialog, so the PerformClick at 173 returns.
                                 Forms.DialogRegister.Cancel_Button.PerformClick()
                             End Sub)
                       Forms.Form1.ButtonRegister.PerformClick()
                       Assert.Equal(Environment.MachineName, shownID)
                   End Sub)
        ' WriteReg is called directly, off the UI thread.
        Assert.True(BelmeTro.WriteReg(BelmeTro.ThisComputerID, "1234", "REG-5678"))
        Using key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\BelmeTro")
            Assert.Equal(Environment.MachineName, key.GetValue("ComputerID"))
            Assert.Equal("1234", key.GetValue("PIN"))
            Assert.Equal("REG-5678", key.GetValue("RegistrationNumber"))
        End Using
    End Sub

End Class

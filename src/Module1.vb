Module Module1

    ' The common name of the certificate chosen in DialogDSC; "" while none is chosen.
    Public subjectName As String = ""

    ''' <summary>The CN of a distinguished name, "" where it has none.</summary>
    <Runtime.CompilerServices.Extension()>
    Public Function CommonName(ByVal name As X500DistinguishedName) As String
        For Each part As String In name.Decode(X500DistinguishedNameFlags.UseNewLines).Split(ControlChars.Cr, ControlChars.Lf)
            If part.StartsWith("CN=") Then Return part.Substring(3)
        Next
        Return ""
    End Function

    Public ReadOnly Property ThisComputerID As String
        Get
            Return Environment.MachineName
        End Get
    End Property

    ''' <summary>Stores the registration under HKEY_CURRENT_USER\Software\BelmeTro.</summary>
    Public Function WriteReg(ByVal computerID As String, ByVal PIN As String, ByVal registrationNumber As String) As Boolean
        Try
            Using key = My.Computer.Registry.CurrentUser.CreateSubKey("Software\BelmeTro")
                key.SetValue("ComputerID", computerID)
                key.SetValue("PIN", PIN)
                key.SetValue("RegistrationNumber", registrationNumber)
            End Using
            Return True
        Catch
            Return False
        End Try
    End Function

End Module

' Stand-in for the licensing library (TreeksLicensingLibrary2): a licence server that always refuses.
' No licence is ever valid, Register never answers "OK", MyLicense is empty; the hardware id is computed
' from this machine.
Namespace TreeksLicensingLibrary2
    Public Class TLLInterface
        Public ReadOnly Property HWID As New HardwareIdOptions
        Public ReadOnly Property MyLicense As New LicenseInfo

        Public Sub New(initChunk As Byte(), password As String, useRegistry As Boolean)
        End Sub

        Public Function IsLicenseValid() As Boolean
            Return False
        End Function

        Public Function Register(licence As String) As String
            Return "Licenza non valida"
        End Function

        Public Sub DeleteLicenseInRegistry()
        End Sub

        Public Sub DeactivateLicense()
        End Sub

        ''' <summary>32 hexadecimal characters from this machine's name, user domain, OS and processors.</summary>
        Public Function GetActualHardwareID() As String
            Dim origine As String = Environment.MachineName & "|" & Environment.UserDomainName & "|" & Environment.OSVersion.ToString() & "|" & Environment.ProcessorCount
            Using md5 = Security.Cryptography.MD5.Create()
                Return BitConverter.ToString(md5.ComputeHash(Text.Encoding.UTF8.GetBytes(origine))).Replace("-", "")
            End Using
        End Function
    End Class

    Public Class HardwareIdOptions
        Public Property EnableTerminalServicesMode As Boolean
    End Class

    Public Class LicenseInfo
        Public ReadOnly Property ProductName As String = ""
        Public ReadOnly Property OwnerName As String = ""
        Public ReadOnly Property SerialNumber As String = ""
        Public ReadOnly Property HardwareID As New List(Of String)
        Public ReadOnly Property AllowedFeatures As New List(Of String)
        Public ReadOnly Property ExpirationDateEnabled As Boolean = False
        Public ReadOnly Property ExpirationDate As Date = Date.MinValue
        Public ReadOnly Property Info1 As String = ""
        Public ReadOnly Property Info2 As String = ""
        Public ReadOnly Property Info3 As String = ""
        Public ReadOnly Property Info4 As String = ""
        Public ReadOnly Property Info5 As String = ""
        Public ReadOnly Property Info6 As String = ""
        Public ReadOnly Property Info7 As String = ""
        Public ReadOnly Property Info8 As String = ""
        Public ReadOnly Property Info9 As String = ""
        Public ReadOnly Property Info10 As String = ""
    End Class
End Namespace

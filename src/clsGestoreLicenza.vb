' Wraps a TLLInterface from the licensing library to answer license questions for the application:
' validity, product and owner data, hardware binding, allowed features, expiry and ten optional
' info fields. Inizializza must run first, because the other members reach tlli without a null
' check, except HWID, which checks cInizializzata. Validity and the expiry date are read from the
' library once and cached in private flags, and RegistraLicenza sets the validity cache directly
' on success.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Internal
Imports TreeksLicensingLibrary2
Imports TreeksLicensingLibrary2.EasyIntegration
Imports System.Windows.Forms
Public Class clsGestoreLicenza
    Private tlli As TLLInterface
    Private cDataScadenza As Date
    ''' <summary>
    ''' Marks that cDataScadenza already holds the expiry date read from the license. Nothing here
    ''' resets it, so a later registration keeps the date read first.
    ''' </summary>
    Private cDataElaborata As Boolean = False
    Private cLicenzaValida As Boolean = False
    ''' <summary>
    ''' Once true, LicenzaValida returns cLicenzaValida without asking tlli again.
    ''' </summary>
    Private cLicenzaElaborata As Boolean = False
    Private bytInitChunk() As Byte = {0, 0, 0, 0, 0, 0, 0, 0}
    Private cUtenteRegistrato As String = ""
    Private cSerialNumber As String = ""
    Private cInizializzata As Boolean = False
    ReadOnly Property Inizializzata As Boolean
        Get
            Return cInizializzata
        End Get
    End Property

    ''' <summary>
    ''' Deletes the stored license from the registry, then deactivates it. The cached validity flags
    ''' are left as they are, so LicenzaValida keeps returning its earlier answer.
    ''' </summary>
    Sub RimuoviLicenza()
        tlli.DeleteLicenseInRegistry()
        tlli.DeactivateLicense()
    End Sub
    Sub Inizializza()
        tlli = New TLLInterface(bytInitChunk, "LICENSE_PASSWORD_PLACEHOLDER", True)
        cInizializzata = True

    End Sub
    Function LicenzaValida() As Boolean
        If Not cLicenzaElaborata Then
            cLicenzaValida = tlli.IsLicenseValid()
            cLicenzaElaborata = True
        End If
        Return cLicenzaValida
    End Function
    Function NomeProdotto() As String
        If LicenzaValida() Then
            Return tlli.MyLicense.ProductName
        Else
            Return ""
        End If
    End Function
    Function UtenteRegistrato() As String
        Return tlli.MyLicense.OwnerName
    End Function
    Function SerialNumber() As String
        Return tlli.MyLicense.SerialNumber
    End Function
    Function TERMINAL_SERVER() As Boolean
        Return SystemInformation.TerminalServerSession
    End Function
    Function HWID() As String
        ' In a terminal server session, terminal services mode is switched on before the ID is
        ' read, so the returned ID is computed in that mode.
        If cInizializzata AndAlso SystemInformation.TerminalServerSession Then tlli.HWID.EnableTerminalServicesMode = True
        If cInizializzata Then
            Return tlli.GetActualHardwareID.ToString
        Else
            Return ""
        End If
    End Function
    Function HardwareLocked() As Boolean
        ' Any stored hardware ID counts as a hardware-bound license. MyLicense is read here
        ' without checking validity first.
        If tlli.MyLicense.HardwareID.Count > 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    Function VerificaHardware() As Boolean
        If LicenzaValida() Then
            Dim stringAttuale = tlli.GetActualHardwareID.ToString
            ' Needs an exact string match between the current hardware ID and one of the IDs
            ' stored in the license.
            If tlli.MyLicense.HardwareID.Contains(stringAttuale) Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function
    Function VerificaOpzione(vIdOpzione As String) As Boolean
        If LicenzaValida() Then
            If tlli.MyLicense.AllowedFeatures.Contains(vIdOpzione) Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function
    Function RegistraLicenza(vLicenza As String) As Boolean
        ' Only the exact reply "OK" counts as success. On success the cache is marked valid
        ' without calling IsLicenseValid.
        If tlli.Register(vLicenza) = "OK" Then
            cLicenzaValida = True
            cLicenzaElaborata = True
            Return True
        Else
            Return False
        End If
    End Function
    Function LicenzaTemporale() As Boolean
        If LicenzaValida() Then
            Return tlli.MyLicense.ExpirationDateEnabled
        Else
            Return False
        End If
    End Function
    Function DataScadenza() As Date
        If LicenzaValida() Then
            If Not cDataElaborata Then
                cDataScadenza = tlli.MyLicense.ExpirationDate
                cDataElaborata = True
            End If

            Return CDate(cDataScadenza)
        Else
            ' For an invalid license, today's date is returned, so day2end gives 0.
            Return Now.Date
        End If
    End Function
    Function day2end() As Single
        Dim MyDate As Date
        MyDate = DataScadenza()
        ' Counts whole days from today to the expiry date. An expiry three days away gives 3, and
        ' a past expiry gives a negative number.
        Return DateDiff(DateInterval.Day, DateTime.Now.Date, MyDate)

    End Function
    ''' <summary>
    ''' Field numbers 1 to 10 map to Info1 through Info10, and any other number gives "". License
    ''' validity is not checked first.
    ''' </summary>
    Function CampoOpzionale(vNumeroCampo As Short) As String
        Dim pResult As String = ""
        Select Case vNumeroCampo
            Case 1
                pResult = tlli.MyLicense.Info1
            Case 2
                pResult = tlli.MyLicense.Info2
            Case 3
                pResult = tlli.MyLicense.Info3
            Case 4
                pResult = tlli.MyLicense.Info4
            Case 5
                pResult = tlli.MyLicense.Info5
            Case 6
                pResult = tlli.MyLicense.Info6
            Case 7
                pResult = tlli.MyLicense.Info7
            Case 8
                pResult = tlli.MyLicense.Info8
            Case 9
                pResult = tlli.MyLicense.Info9
            Case 10
                pResult = tlli.MyLicense.Info10
            Case Else
                pResult = ""
        End Select
        Return pResult
    End Function
End Class

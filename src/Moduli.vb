Imports System.IO
Imports System.Security.Cryptography

Module Moduli

    Public Enum MSGTYPE
        ERRORE = 5
    End Enum

    ''' <summary>
    ''' Shows a validation or warning message: ERRORE (5) with the critical icon, any other type as a
    ''' warning.
    ''' </summary>
    Public Sub MsgBoxEsteso(vMessaggio As String, vTipo As MSGTYPE)
        MsgBox(vMessaggio, If(vTipo = MSGTYPE.ERRORE, MsgBoxStyle.Critical, MsgBoxStyle.Exclamation), cApplicationName)
    End Sub

    ''' <summary>
    ''' Opens a file with the program the desktop associates with it.
    ''' </summary>
    Public Sub ShellExecute(vPercorso As String)
        ApriFile(vPercorso)
    End Sub

    ''' <summary>
    ''' The ID code as a GUID-shaped identifier (36 characters): the same code always gives the same
    ''' identifier.
    ''' </summary>
    Public Function StoreIdCodeinGuid(vIdCode As String) As String
        Using md5 As MD5 = MD5.Create()
            Return New Guid(md5.ComputeHash(System.Text.Encoding.UTF8.GetBytes(vIdCode))).ToString()
        End Using
    End Function

    ''' <summary>
    ''' As RiempiDataTable, for a command that carries its values as parameters.
    ''' </summary>
    Public Sub RiempiDataTableComando(ByRef vTabella As DataTable, ByVal vCmd As SqlClient.SqlCommand)
        If Connection.State = ConnectionState.Closed Then
            Connection.Open()
        End If
        Try
            Using vAdapter As New SqlClient.SqlDataAdapter
                vAdapter.SelectCommand = vCmd
                vAdapter.Fill(vTabella)
            End Using
        Finally
            Connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Start-up licence check: initialises the licence manager and tells whether the licence is valid.
    ''' </summary>
    Public Function AvvioProgramma() As Boolean
        xgl.Inizializza()
        Return xgl.LicenzaValida()
    End Function

    ''' <summary>
    ''' Runs after the login: the objects and folders the jobs use.
    ''' </summary>
    Public Sub InizializzaProgramma()
        xSys = New clsSISTEMA
        xVersione = New clsD_VERSIONI
        xAppUserDocument = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        xPercorsoAllegatiLocali = Application.StartupPath & "\ALLEGATI"
        Directory.CreateDirectory(xPercorsoAllegatiLocali)
        Directory.CreateDirectory(Application.StartupPath & "\cache")
    End Sub

End Module

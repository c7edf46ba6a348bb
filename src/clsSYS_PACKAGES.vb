Imports System.Data.SqlClient

''' <summary>
''' Packages: files the Developer publishes through FILESTORAGE (id "PKG" + package id) that each
''' workstation installs into the program folder. SYS_PACKAGES_POSTAZIONI records the version each
''' workstation (HWID) has installed.
''' </summary>
Public Class clsSYS_PACKAGES

    ''' <summary>
    ''' The packages whose current version the workstation has not installed.
    ''' </summary>
    Public Function ElencoAggiornamenti(ByVal vHWID As String) As DataTable
        ' A package is listed when this workstation has no record of the package's current
        ' version. For example, a record for version 2 against a package now at version 3 leaves
        ' it listed.
        Dim cmd As New SqlCommand("SELECT ID, NOME_FILE, VERSIONE, DATA FROM SYS_PACKAGES WHERE NOT EXISTS (SELECT ID FROM SYS_PACKAGES_POSTAZIONI WHERE ID_PACKAGE=SYS_PACKAGES.ID AND HWID=@HWID AND VERSIONE=SYS_PACKAGES.VERSIONE) ORDER BY NOME_FILE", Connection)
        cmd.Parameters.AddWithValue("@HWID", vHWID)
        Return Leggi(cmd)
    End Function

    Public Function CreaListaAggiornamentiPostazione() As Boolean
        ' True when the current workstation (xHardwareId) has at least one pending package. The
        ' list itself is discarded.
        Return ElencoAggiornamenti(xHardwareId).Rows.Count > 0
    End Function

    ''' <summary>
    ''' Writes the package's file into the program folder and records the installed version.
    ''' </summary>
    Public Function Installa(ByVal vIdPackage As Long, ByVal vNomeFile As String, ByVal vVersione As Integer, ByVal vHWID As String) As Boolean
        Dim cF As New clsFILESTORAGE
        ' Nothing is recorded unless the download succeeds, so a failed file stays pending for
        ' this workstation.
        If Not cF.DownloadFile("PKG" & vIdPackage.ToString, Application.StartupPath & "\" & vNomeFile, True, True) Then
            Return False
        End If
        ' Removing the earlier records for this package and workstation leaves the row inserted
        ' below as the only one from this path.
        Dim cmd As New SqlCommand("DELETE FROM SYS_PACKAGES_POSTAZIONI WHERE ID_PACKAGE=@ID_PACKAGE AND HWID=@HWID", Connection)
        cmd.Parameters.AddWithValue("@ID_PACKAGE", vIdPackage)
        cmd.Parameters.AddWithValue("@HWID", vHWID)
        Esegui(cmd)
        cmd = New SqlCommand("INSERT INTO SYS_PACKAGES_POSTAZIONI (ID, ID_PACKAGE, HWID, VERSIONE, DATA) VALUES (@ID, @ID_PACKAGE, @HWID, @VERSIONE, @DATA)", Connection)
        cmd.Parameters.AddWithValue("@ID", xSys.GetNextTicket(0))
        cmd.Parameters.AddWithValue("@ID_PACKAGE", vIdPackage)
        cmd.Parameters.AddWithValue("@HWID", vHWID)
        cmd.Parameters.AddWithValue("@VERSIONE", vVersione)
        cmd.Parameters.AddWithValue("@DATA", Now)
        Esegui(cmd)
        Return True
    End Function

    ''' <summary>
    ''' Publishes a file: a new package, or the next version of the package with the same file name.
    ''' </summary>
    Public Function Pubblica(ByVal vFile As String) As Boolean
        ' Only the file name identifies a package. Publishing C:\a\x.dll and then D:\b\x.dll
        ' updates the same package.
        Dim vNomeFile As String = IO.Path.GetFileName(vFile)
        Dim cmd As New SqlCommand("SELECT ID FROM SYS_PACKAGES WHERE NOME_FILE=@NOME_FILE", Connection)
        cmd.Parameters.AddWithValue("@NOME_FILE", vNomeFile)
        Dim dt As DataTable = Leggi(cmd)

        Dim cF As New clsFILESTORAGE
        Dim vId As Long
        If dt.Rows.Count > 0 Then
            vId = dt.Rows(0).Item("ID")
            ' An existing package has its stored file removed and its version raised by one, for
            ' example from 2 to 3. That makes it pending again on every workstation.
            cF.Elimina("PKG" & vId.ToString)
            cmd = New SqlCommand("UPDATE SYS_PACKAGES SET VERSIONE=VERSIONE+1, DATA=@DATA WHERE ID=@ID", Connection)
        Else
            ' A new package starts at version 1.
            vId = xSys.GetNextTicket(0)
            cmd = New SqlCommand("INSERT INTO SYS_PACKAGES (ID, NOME_FILE, VERSIONE, DATA) VALUES (@ID, @NOME_FILE, 1, @DATA)", Connection)
            cmd.Parameters.AddWithValue("@NOME_FILE", vNomeFile)
        End If
        ' @ID is needed by both the UPDATE and the INSERT. Only the INSERT uses @NOME_FILE.
        cmd.Parameters.AddWithValue("@ID", vId)
        cmd.Parameters.AddWithValue("@DATA", Now)
        Esegui(cmd)
        ' The row is written before the upload, so the returned value reports only the upload's
        ' result.
        Return cF.UploadFile(vFile, "PKG" & vId.ToString, "P", True)
    End Function

    Public Sub Elimina(ByVal vIdPackage As Long)
        Dim cF As New clsFILESTORAGE
        ' The stored file goes first, then the workstation records, then the package row.
        cF.Elimina("PKG" & vIdPackage.ToString)
        For Each vSql As String In {"DELETE FROM SYS_PACKAGES_POSTAZIONI WHERE ID_PACKAGE=@ID", "DELETE FROM SYS_PACKAGES WHERE ID=@ID"}
            Dim cmd As New SqlCommand(vSql, Connection)
            cmd.Parameters.AddWithValue("@ID", vIdPackage)
            Esegui(cmd)
        Next
    End Sub

    Private Function Leggi(ByVal cmd As SqlCommand) As DataTable
        Dim dt As New DataTable
        ' RiempiDataTableComando opens the shared connection only if it is closed, and closes it
        ' afterwards.
        RiempiDataTableComando(dt, cmd)
        Return dt
    End Function

    Private Sub Esegui(ByVal cmd As SqlCommand)
        ' The connection is opened without checking its state, so it must be closed on entry. An
        ' already open connection makes Open throw.
        Connection.Open()
        Try
            cmd.ExecuteNonQuery()
        Finally
            Connection.Close()
        End Try
    End Sub

End Class

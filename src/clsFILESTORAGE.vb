' Keeps attachment files in the FILESTORAGE table under a string ID, either with gzip-compressed
' content in the row when the cloud flag is set, or with empty content plus a copy in the local
' attachments folder. UploadFile inserts the row, reloads it through Locate and, in local mode,
' copies the file, first staged in the cache folder under its ID, to that folder. DownloadFile
' locates the row, deletes any existing target and then decompresses the stored bytes or copies
' the local file. The fields loaded by Locate, above all the extension, are the state these steps
' share, while GeneraNomeFile and AggiornaNomeFile build and advance names ending in a three-digit
' version.
Imports System.Data.SqlClient
Imports System.IO

Public Class clsFILESTORAGE
    Dim mvarTableName As String = "FILESTORAGE"
    Private CurrentId As String = ""
    Private connFILESTORAGE As New SqlClient.SqlConnection(FileConfig)
    'inizio parte varibili************************************************
    'VARIABILI DESTINATE AD USO "INTERNO" 
    Private mvarSelezionato As Boolean = False
    'VARIABILI DESTINATE AD USO PUBBLICO
    Private mvarID As String = ""
    Private mvarNOME_FILE As String = ""
    Private mvarTIPO As String = ""
    Private mvarESTENSIONE As String = ""

    ''' <summary>
    ''' Loads the row whose ID equals vData, clearing the fields first so a miss leaves them empty
    ''' and SELEZIONATO False. NULLs are not checked: a NULL in any column fails the String
    ''' conversion, and that error, like any other here, is rethrown after the fields are cleared.
    ''' </summary>
    Public Sub ConnettiDati(ByVal vData As String)
        Dim cmd As New SqlClient.SqlCommand("Select * from " & mvarTableName & " where id=@id", connFILESTORAGE)
        cmd.Parameters.AddWithValue("@id", vData)
        SvuotaCampi()
        connFILESTORAGE.Open()
        Try
        Using drd As SqlClient.SqlDataReader = cmd.ExecuteReader(CommandBehavior.SingleRow)
            Try
                While drd.Read()

                    mvarID = drd.Item("ID")
                    mvarNOME_FILE = drd.Item("NOME_FILE")
                    mvarTIPO = drd.Item("TIPO")
                    mvarESTENSIONE = drd.Item("ESTENSIONE")
                    mvarSelezionato = True
                End While
            Catch ex As Exception
                SvuotaCampi()
                mvarSelezionato = False
                Throw
            End Try
        End Using
        Finally
            connFILESTORAGE.Close()
        End Try
    End Sub
    Public ReadOnly Property SELEZIONATO() As Boolean
        Get
            Return mvarSelezionato
        End Get
    End Property
    'inizio parte variabili pubbliche************************************************
    Public Property ID() As String
        Get
            Return mvarID
        End Get
        Set(ByVal Value As String)
            mvarID = Value
        End Set
    End Property
    Public Property NOME_FILE() As String
        Get
            Return mvarNOME_FILE
        End Get
        Set(value As String)
            mvarNOME_FILE = value
        End Set
    End Property
    Public Property TIPO() As String
        Get
            Return mvarTIPO
        End Get
        Set(value As String)
            mvarTIPO = value
        End Set
    End Property
    Public Property ESTENSIONE() As String
        Get
            Return mvarESTENSIONE
        End Get
        Set(value As String)
            mvarESTENSIONE = value
        End Set
    End Property
    Public Sub SvuotaCampi()
        mvarID = ""
        mvarNOME_FILE = ""
        mvarTIPO = ""
        mvarESTENSIONE = ""
        mvarSelezionato = False
    End Sub

    ''' <summary>
    ''' Loads vId and reports whether the loaded ID equals it; on a miss the fields are cleared and
    ''' False is returned.
    ''' </summary>
    Friend Function Locate(ByVal vId As String) As Boolean
        ConnettiDati(vId)
        If mvarID = vId Then
            CurrentId = vId
            Locate = True
        Else
            CurrentId = 0
            SvuotaCampi()
            mvarSelezionato = False
            Locate = False
        End If
    End Function

    ''' <summary>
    ''' An empty or Nothing ID does nothing, since Len returns 0 for both; otherwise the ID goes to
    ''' EliminaRecordString and the fields are cleared.
    ''' </summary>
    Public Sub Elimina(ByVal xid As String)
        CurrentId = xid
        If Len(CurrentId) <> 0 Then
            EliminaRecordString(mvarTableName, CurrentId)
            SvuotaCampi()
        End If
    End Sub

    Public Function Compress(ByVal raw As Byte()) As Byte()
        Dim d As Byte() = Nothing
        Using memory As MemoryStream = New MemoryStream()

            ' leaveOpen is True so the gzip stream can be disposed, writing its final block and
            ' footer, before ToArray reads the memory stream; reading earlier would give
            ' incomplete data.
            Using gzip As New System.IO.Compression.GZipStream(memory, Compression.CompressionMode.Compress, True)
                gzip.Write(raw, 0, raw.Length)
            End Using

            d = memory.ToArray()
        End Using
        Return d
    End Function

    Public Function DeCompress(ByVal raw As Byte()) As Byte()
        Dim d As Byte() = Nothing
        Using memory As New MemoryStream(raw)
            Using gzip As New System.IO.Compression.GZipStream(memory, Compression.CompressionMode.Decompress)
                Using output As New MemoryStream()
                    gzip.CopyTo(output)
                    d = output.ToArray()
                End Using

            End Using
        End Using
        Return d
    End Function

    ''Upload file vers la BDD
    Friend Function UploadFile(ByVal vFile As String, ByVal vId As String, ByVal vTipo As String, ByVal vCloud As Boolean) As Boolean
        ' Records the file under vId with type vTipo. In cloud mode the row holds the compressed
        ' bytes; otherwise the row's content is empty and the file is copied, via the cache
        ' folder, into the local attachments folder. Returns False on each handled failure, some
        ' after a message box.
        Dim vFileNoEstensione As String = Path.GetFileNameWithoutExtension(vFile)
        Dim NewFileName As String

        'Rimuove il punto della estensione
        Dim SQLQuery As String
        Dim vEstenzione, vPercorsoDestinazione As String

        vEstenzione = Path.GetExtension(vFile)
        NewFileName = vFileNoEstensione & vEstenzione
        If vCloud = False Then
            ' Example: vId "FF00002A001" and source "C:\docs\a.pdf" give cache file
            ' "FF00002A001.pdf", which also becomes NewFileName. File.Copy does not overwrite, so
            ' an existing cache file with that name ends the upload with False.
            Dim cachedFile As String = Application.StartupPath & "\cache\" & vId & vEstenzione
            Try
                File.Copy(vFile, cachedFile)
                vFile = cachedFile
                NewFileName = System.IO.Path.GetFileNameWithoutExtension(vFile) & vEstenzione
            Catch ex As Exception
                MsgBox("Errore nella registrazione dell'allegato", vbCritical, cApplicationName)
                Return False
            End Try
        End If

        ' Strips the leading dot, so ".pdf" becomes "pdf". A file with no extension keeps an empty
        ' extension.
        If Len(vEstenzione) > 0 Then
            vEstenzione = Right(vEstenzione, Len(vEstenzione) - 1)
        End If
        Dim Allegato() As Byte = File.ReadAllBytes(vFile)

        ' The row is recorded in both modes, so that Locate finds a local file again: only the
        ' cloud keeps the content.
        Dim Fichierstream As Byte() = If(vCloud, Compress(Allegato), New Byte() {})

        Dim Cmd As New SqlCommand()
        Cmd.Connection = connFILESTORAGE

        Try
            connFILESTORAGE.Open()
            Cmd.CommandText = "INSERT INTO FILESTORAGE(id, nome_file, contenuto, tipo, estensione)VALUES(@id, @filename, @content, @tipo, @estensione)"
            Cmd.Parameters.Add(New SqlParameter("@id", vId))
            Cmd.Parameters.Add(New SqlParameter("@filename", NewFileName))
            Cmd.Parameters.Add(New SqlParameter("@content", Fichierstream))
            Cmd.Parameters.Add(New SqlParameter("@tipo", vTipo))
            Cmd.Parameters.Add(New SqlParameter("@estensione", vEstenzione))
            Cmd.ExecuteNonQuery()
            connFILESTORAGE.Close()

            ' Refreshes the fields from the row just written. An insert error, such as a duplicate
            ' ID, returns False with no message and no local copy.
            Locate(vId)
        Catch ex As Exception
            connFILESTORAGE.Close()
            Return False
        End Try


        If vCloud = True Then
            Return True
        End If

        ' The local copy is named by ID and extension, e.g. "FF00002A001.pdf", the same path
        ' DownloadFile rebuilds from ID and ESTENSIONE. If it already exists the row stays
        ' inserted but False is returned; an error from the copy below is not caught here.
        vPercorsoDestinazione = VariabiliTALSATIX.xPercorsoAllegatiLocali & "\" & NewFileName
        If File.Exists(vPercorsoDestinazione) Then
            MsgBox("Errore nella registrazione dell'allegato, il file esiste già", vbCritical, cApplicationName)

            Return False
        End If
        File.Copy(vFile, vPercorsoDestinazione)

        Return True

    End Function

    'Download file dalla BDD
    Public Function DownloadFile(ByVal vId As String, ByVal vFileDestinazione As String, ByVal vCloud As Boolean, Optional ByVal vNoEstensione As Boolean = False) As Boolean
        ' Writes the stored file to vFileDestinazione plus a dot and the row's extension, or to
        ' vFileDestinazione as given when vNoEstensione is True. When the ID is not found no
        ' Return runs, so the result is False.
        Try

            Locate(vId)
            If mvarSelezionato = True Then
                Dim NomePercorso As String = ""
                If vNoEstensione = True Then
                    NomePercorso = vFileDestinazione
                Else
                    NomePercorso = vFileDestinazione & "." & mvarESTENSIONE
                End If
                ' An existing target is deleted first; if it is locked, for example open in
                ' another program, the delete fails and False is returned with a message.
                If File.Exists(NomePercorso) Then
                    Try
                        File.Delete(NomePercorso)
                    Catch ex As Exception
                        MsgBox("Il file è aperto In maniera esclusiva, impossibile aprirne una seconda copia per l'anteprima", vbCritical, cApplicationName)
                        Return False
                    End Try
                End If
                If vCloud = True Then
                    Dim Fichierstream As Byte()
                    Dim Fichier As Byte()

                    connFILESTORAGE.Open()
                    Using Cmd As New SqlClient.SqlCommand("SELECT CONTENUTO FROM FILESTORAGE WHERE ID=@FN", connFILESTORAGE)
                        Cmd.Parameters.AddWithValue("@FN", vId)
                        Fichierstream = Cmd.ExecuteScalar()
                    End Using

                    Fichier = DeCompress(Fichierstream)

                    Try
                        File.WriteAllBytes(NomePercorso, Fichier)

                        connFILESTORAGE.Close()
                        Return True
                    Catch ex As Exception
                        connFILESTORAGE.Close()
                        Return False
                    End Try
                Else

                    ' Rebuilt from the row's ID and extension, matching the name UploadFile gives
                    ' the local copy.
                    Dim vPercorsoLocale As String = VariabiliTALSATIX.xPercorsoAllegatiLocali & "\" & mvarID.ToString & "." & mvarESTENSIONE.ToString


                    If File.Exists(vPercorsoLocale) = True Then
                        File.Delete(NomePercorso)
                        File.Copy(vPercorsoLocale, NomePercorso)
                        Return True
                    End If


                    Return False
                End If


            End If


        Catch ex As Exception
            ' Also closes the connection left open when reading or decompressing the content
            ' throws.
            connFILESTORAGE.Close()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Builds "FF", then the number from xSys.GetNextFileNumber as six hexadecimal digits, then the
    ''' version as three digits. Example: number 42 and version 1 give "FF" &amp; "00002A" &amp;
    ''' "001" = "FF00002A001". Longer values keep only their rightmost digits, so version 1000
    ''' becomes "000".
    ''' </summary>
    Public Function GeneraNomeFile(ByVal vVersione As Int16) As String
        Dim i As Long
        Dim NewNome As String
        Dim vPadre As String = "FF"
        Dim vVers As String
        Dim vFile As String
        i = xSys.GetNextFileNumber()

        vVers = Strings.Right("000" & vVersione.ToString, 3)
        vFile = Strings.Right("000000" & Hex(i), 6)
        NewNome = vPadre & vFile & vVers


        Return NewNome
    End Function

    ''' <summary>
    ''' Keeps the first eight characters and appends the last three characters read as a number plus
    ''' one. Example: "FF00002A001" becomes "FF00002A002"; "FF00002A999" gives 1000, kept as "000".
    ''' A name whose last three characters are not a number makes the conversion throw.
    ''' </summary>
    Public Function AggiornaNomeFile(ByVal vNomeFile As String) As String
        Dim vVersione As String
        Dim vTitolo As String
        Dim vVersioneInt As Int16
        vTitolo = Left(vNomeFile, 8)
        vVersioneInt = CType(Strings.Right("000" & vNomeFile, 3), Int16) + 1
        vVersione = Strings.Right("000" & vVersioneInt.ToString, 3)

        Return vTitolo & vVersione
    End Function


End Class

''' <summary>
''' Maps one row of the D_SEZIONI table onto private fields exposed as properties, and can load,
''' update, insert, delete and revalidate that row. ConnettiDati clears the fields, then fills them
''' from the row with the given ID and sets SELEZIONATO only if a row was read; Locate wraps it and
''' records CurrentId. Registra and Inserisci send the current field values as parameters, so
''' callers set the properties first and then call one of them. AggiornaValidazione derives VALIDATO
''' and NOTA_VALIDAZIONE from the related D_GRUPPI rows and saves them through Registra. Every
''' method opens and closes the same per-instance connection around its command.
''' </summary>
Public Class clsD_SEZIONI
    Private mvarTableName As String = "D_SEZIONI"

    ''' <summary>
    ''' Set to the found ID (or 0) by Locate and to the given ID by Elimina.
    ''' </summary>
    Private CurrentId As Long = 0
    ''' <summary>
    ''' One connection per instance, opened just before each command and closed afterwards rather
    ''' than held open.
    ''' </summary>
    Private connD_SEZIONI As New SqlClient.SqlConnection(FileConfig)
    ''' <summary>
    ''' True only after ConnettiDati has actually read a row; SvuotaCampi resets it.
    ''' </summary>
    Private mvarSelezionato As Boolean = False
    Private mvarID As Long = 0
    Private mvarID_T_SEZIONE As Long = 0
    Private mvarID_FASCICOLO As Long = 0
    Private mvarATTIVA As Boolean = False
    Private mvarCOMPILATO As Boolean = False
    Private mvarVALIDATO As Boolean = False
    Private mvarNOTA_VALIDAZIONE As String = ""


    Public Sub ConnettiDati(vData As Long)
        ' Eseguo apertura tabella e assegnamento proprietà
        Dim comm As New SqlClient.SqlCommand("Select * from " & mvarTableName & " where id=" & vData.ToString, connD_SEZIONI)
        ' Clearing first means an ID with no matching row leaves every field at its default and
        ' SELEZIONATO False.
        SvuotaCampi()
        ' Open sits outside the Try, so a failure to connect reaches the caller instead of being
        ' caught.
        connD_SEZIONI.Open()
        Try

        ' SingleRow asks for at most one row, so the loop body runs at most once.
        Using reader As SqlClient.SqlDataReader = comm.ExecuteReader(CommandBehavior.SingleRow)
            Try
                While reader.Read
                    mvarID = reader("ID")
                    ' A NULL column keeps the default from SvuotaCampi; for example, a NULL
                    ' ID_FASCICOLO leaves 0.
                    If Not IsDBNull(reader("ID_T_SEZIONE")) Then mvarID_T_SEZIONE = reader("ID_T_SEZIONE")
                    If Not IsDBNull(reader("ID_FASCICOLO")) Then mvarID_FASCICOLO = reader("ID_FASCICOLO")
                    If Not IsDBNull(reader("ATTIVA")) Then mvarATTIVA = reader("ATTIVA")
                    If Not IsDBNull(reader("COMPILATO")) Then mvarCOMPILATO = reader("COMPILATO")
                    If Not IsDBNull(reader("VALIDATO")) Then mvarVALIDATO = reader("VALIDATO")
                    If Not IsDBNull(reader("NOTA_VALIDAZIONE")) Then mvarNOTA_VALIDAZIONE = reader("NOTA_VALIDAZIONE")
                    mvarSelezionato = True
                End While
            Catch ex As Exception
                ' A read or conversion error clears the half-filled fields and is swallowed, so
                ' the caller only sees SELEZIONATO False.
                SvuotaCampi()
                mvarSelezionato = False
            End Try
        End Using
        Finally
            connD_SEZIONI.Close()
        End Try
    End Sub
    Public ReadOnly Property SELEZIONATO As Boolean
        Get
            SELEZIONATO = mvarSelezionato
        End Get
    End Property

    Public Property ID As Long
        Get
            ID = mvarID
        End Get
        Set(value As Long)
            mvarID = value
        End Set
    End Property
    Public Property ID_T_SEZIONE As Long
        Get
            ID_T_SEZIONE = mvarID_T_SEZIONE
        End Get
        Set(value As Long)
            mvarID_T_SEZIONE = value
        End Set
    End Property
    Public Property ID_FASCICOLO As Long
        Get
            ID_FASCICOLO = mvarID_FASCICOLO
        End Get
        Set(value As Long)
            mvarID_FASCICOLO = value
        End Set
    End Property
    Public Property ATTIVA As Boolean
        Get
            ATTIVA = mvarATTIVA
        End Get
        Set(value As Boolean)
            mvarATTIVA = value
        End Set
    End Property
    Public Property COMPILATO As Boolean
        Get
            COMPILATO = mvarCOMPILATO
        End Get
        Set(value As Boolean)
            mvarCOMPILATO = value
        End Set
    End Property
    Public Property VALIDATO As Boolean
        Get
            VALIDATO = mvarVALIDATO
        End Get
        Set(value As Boolean)
            mvarVALIDATO = value
        End Set
    End Property
    Public Property NOTA_VALIDAZIONE As String
        Get
            NOTA_VALIDAZIONE = mvarNOTA_VALIDAZIONE
        End Get
        Set(value As String)
            mvarNOTA_VALIDAZIONE = value
        End Set
    End Property
    ''' <summary>
    ''' Restores the same defaults the fields are declared with, including SELEZIONATO.
    ''' </summary>
    Public Sub SvuotaCampi()
        mvarID = 0
        mvarID_T_SEZIONE = 0
        mvarID_FASCICOLO = 0
        mvarATTIVA = False
        mvarCOMPILATO = False
        mvarVALIDATO = False
        mvarNOTA_VALIDAZIONE = ""
        mvarSelezionato = False
    End Sub
    ''' <summary>
    ''' Writes all six non-key columns from the current fields to the row whose ID equals mvarID; if
    ''' no row has that ID, for example 0 after SvuotaCampi, nothing is changed and no error is
    ''' raised.
    ''' </summary>
    Public Sub Registra()
        Dim cmd As String = String.Empty

        cmd = cmd & "UPDATE  " & mvarTableName.ToString() & " SET "
        cmd = cmd & "ID_T_SEZIONE=@colID_T_SEZIONE, "
        cmd = cmd & "ID_FASCICOLO=@colID_FASCICOLO, "
        cmd = cmd & "ATTIVA=@colATTIVA, "
        cmd = cmd & "COMPILATO=@colCOMPILATO, "
        cmd = cmd & "VALIDATO=@colVALIDATO, "
        cmd = cmd & "NOTA_VALIDAZIONE=@colNOTA_VALIDAZIONE "

        cmd = cmd & "WHERE ID=" & mvarID.ToString

        Dim comm As New SqlClient.SqlCommand With {
            .Connection = connD_SEZIONI,
            .CommandType = CommandType.Text,
            .CommandText = cmd
        }
        With comm
            .Parameters.AddWithValue("@colID_T_SEZIONE", mvarID_T_SEZIONE)
            .Parameters.AddWithValue("@colID_FASCICOLO", mvarID_FASCICOLO)
            .Parameters.AddWithValue("@colATTIVA", mvarATTIVA)
            .Parameters.AddWithValue("@colCOMPILATO", mvarCOMPILATO)
            .Parameters.AddWithValue("@colVALIDATO", mvarVALIDATO)
            .Parameters.AddWithValue("@colNOTA_VALIDAZIONE", mvarNOTA_VALIDAZIONE)
        End With
        Try
            connD_SEZIONI.Open()
            comm.ExecuteNonQuery()
            connD_SEZIONI.Close()

        Catch ex As Exception

            ' The error is shown in a message box and not rethrown, so the caller cannot tell that
            ' the update failed.
            MessageBox.Show(ex.Message.ToString(), "Error Messag")
        Finally
            connD_SEZIONI.Close()
        End Try
    End Sub
    Friend Function Locate(vId As Long) As Boolean
        ConnettiDati(vId)
        ' After ConnettiDati, SELEZIONATO is True and mvarID equals vId only when the row was found,
        ' because a missing row leaves SELEZIONATO False.
        If mvarSelezionato AndAlso mvarID = vId Then
            CurrentId = vId
            Locate = True
        Else
            ' A failed lookup leaves no stale values from an earlier record.
            CurrentId = 0
            SvuotaCampi()
            mvarSelezionato = False

            Locate = False
        End If
    End Function
    Friend Function Inserisci(Optional Vid As Long = 0) As Long
        ' With no ID supplied, the key comes from GetNextTicket(0) rather than from the database.
        If Vid = 0 Then Vid = xSys.GetNextTicket(0)
        Dim cmd As String = String.Empty

        cmd = cmd & "INSERT INTO " & mvarTableName.ToString() & " "
        cmd = cmd & "([ID], [ID_T_SEZIONE], [ID_FASCICOLO], [ATTIVA], [COMPILATO], [VALIDATO], [NOTA_VALIDAZIONE]) "
        cmd = cmd & " VALUES (@colID, @colID_T_SEZIONE, @colID_FASCICOLO, @colATTIVA, @colCOMPILATO, @colVALIDATO, @colNOTA_VALIDAZIONE) "

        Dim comm As New SqlClient.SqlCommand With {
            .Connection = connD_SEZIONI,
            .CommandType = CommandType.Text,
            .CommandText = cmd
        }
        With comm
            .Parameters.AddWithValue("@colID", Vid)
            .Parameters.AddWithValue("@colID_T_SEZIONE", mvarID_T_SEZIONE)
            .Parameters.AddWithValue("@colID_FASCICOLO", mvarID_FASCICOLO)
            .Parameters.AddWithValue("@colATTIVA", mvarATTIVA)
            .Parameters.AddWithValue("@colCOMPILATO", mvarCOMPILATO)
            .Parameters.AddWithValue("@colVALIDATO", mvarVALIDATO)
            .Parameters.AddWithValue("@colNOTA_VALIDAZIONE", mvarNOTA_VALIDAZIONE)
        End With
        Try
            connD_SEZIONI.Open()
            comm.ExecuteNonQuery()
            connD_SEZIONI.Close()
            ' mvarID changes only after the insert succeeds; on failure it keeps its old value and
            ' the function returns 0.
            mvarID = Vid
            Inserisci = mvarID

        Catch ex As Exception

            MessageBox.Show(ex.Message.ToString(), "Error Message")
            Inserisci = 0
        Finally
            connD_SEZIONI.Close()
        End Try

    End Function
    ''' <summary>
    ''' An ID of 0 deletes nothing; otherwise the row is removed through EliminaRecord and the
    ''' fields are cleared.
    ''' </summary>
    Public Sub Elimina(xid As Long)
        CurrentId = xid
        If CurrentId <> 0 Then
            EliminaRecord(mvarTableName, CurrentId)
            SvuotaCampi()
        End If
    End Sub

    Sub AggiornaValidazione()
        ' mvarID of 0 means no row is loaded or inserted, so there is nothing to validate or save.
        If mvarID = 0 Then Exit Sub
        ' Any group of this section with VALIDATO=0 makes the section unvalidated. For example,
        ' two such groups give VALIDATO False with the note, and zero groups give True with an
        ' empty note.
        Dim cntGrpNonValidati As Long = RowCountSqlGenerico("SELECT ID FROM D_GRUPPI WHERE VALIDATO=0 AND ID_SEZIONE=" & mvarID.ToString)
        If cntGrpNonValidati > 0 Then
            mvarVALIDATO = False
            mvarNOTA_VALIDAZIONE = "SONO PRESENTI GRUPPI NON VALIDATI"

        Else
            mvarVALIDATO = True
            mvarNOTA_VALIDAZIONE = ""

        End If
        ' Registra rewrites every column from the fields, so any other unsaved property changes
        ' are saved along with the validation result.
        Registra()

    End Sub
End Class

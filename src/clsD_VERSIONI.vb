' Maps one row of the D_VERSIONI table onto private fields, loading it by id with ConnettiDati or
' Locate and writing it back with a parameterised UPDATE (Registra) or INSERT (Inserisci). Each
' instance owns a single SqlConnection that every method opens and closes around its own command.
' On top of that row, the class drives the whole tree hanging off a version record.
' CreaNuovoFascicolo fills it from the T_ template tables, EliminaFascicolo removes it child-first
' together with its attachments, and DuplicaFascicolo copies it under a new id. Fields must be
' loaded, or ID set, before Registra, because the UPDATE targets whatever mvarID currently holds.
Imports System.Data.SqlClient
Public Class clsD_VERSIONI
    ''' <summary>
    ''' Table name concatenated into every SELECT, UPDATE and INSERT built here, and passed to
    ''' EliminaRecord by Elimina.
    ''' </summary>
    Private mvarTableName As String = "D_VERSIONI"
    ''' <summary>
    ''' Set by Locate (the found id, or 0) and by Elimina. No other member reads it.
    ''' </summary>
    Private CurrentId As Long = 0
    ''' <summary>
    ''' One connection per instance, built from Variabili.FileConfig. Opening an already-open
    ''' SqlConnection throws, so each method closes it before another method on the same instance
    ''' opens it again.
    ''' </summary>
    Private connD_VERSIONI As New SqlConnection(Variabili.FileConfig)

    ''' <summary>
    ''' True only after ConnettiDati has read a row. SvuotaCampi and a read error reset it to False.
    ''' </summary>
    Private mvarSelezionato As Boolean = False
    Private mvarID As Long = 0
    Private mvarID_STUDIO As Long = 0
    Private mvarID_AZIENDA As Long = 0
    Private mvarID_T_VERSIONI As Long = 0
    Private mvarDESCRIZIONE As String = ""
    Private mvarVERSIONE As Short = 0
    Private mvarREVISIONE As Short = 0
    Private mvarATTIVA As Boolean = False
    Private mvarANNO As Short = 0
    ''' <summary>
    ''' 1900-01-01 is the "no date" default. SvuotaCampi restores it, and Registra or Inserisci
    ''' write it as is when the field was never set.
    ''' </summary>
    Private mvarDATA As Date = #1/1/1900#
    Private mvarDATA_AGGIORNAMENTO As Date = #1/1/1900#
    Private mvarNOTE As String = ""
    Private mvarBLOCCATO As Boolean = False
    Private mvarVALIDATO As Boolean = False
    Private mvarNOTA_VALIDAZIONE As String = ""

    ''' <summary>
    ''' Clears all fields first, so an id with no matching row leaves the defaults and SELEZIONATO
    ''' False. Locate relies on this to detect a miss.
    ''' </summary>
    Public Sub ConnettiDati(ByVal vData As Long)
        Dim cmd As SqlCommand = New SqlCommand("Select * from " & mvarTableName & " where id=" & vData.ToString(), connD_VERSIONI)

        Me.SvuotaCampi()
        Try
        connD_VERSIONI.Open()
        ' Exceptions from Open or ExecuteReader are not caught here. They reach the caller after
        ' the Finally has closed the connection.
        Using reader As SqlDataReader = cmd.ExecuteReader(CommandBehavior.SingleRow)
            Try
                While reader.Read()
                    mvarID = reader("ID")
                    ' A NULL column keeps the default SvuotaCampi just set. ID is read without a
                    ' check, being the row key.
                    If Not IsDBNull(reader("ID_STUDIO")) Then mvarID_STUDIO = reader("ID_STUDIO")
                    If Not IsDBNull(reader("ID_AZIENDA")) Then mvarID_AZIENDA = reader("ID_AZIENDA")
                    If Not IsDBNull(reader("ID_T_VERSIONI")) Then mvarID_T_VERSIONI = reader("ID_T_VERSIONI")
                    If Not IsDBNull(reader("DESCRIZIONE")) Then mvarDESCRIZIONE = reader("DESCRIZIONE")
                    If Not IsDBNull(reader("VERSIONE")) Then mvarVERSIONE = reader("VERSIONE")
                    If Not IsDBNull(reader("REVISIONE")) Then mvarREVISIONE = reader("REVISIONE")
                    If Not IsDBNull(reader("ATTIVA")) Then mvarATTIVA = reader("ATTIVA")
                    If Not IsDBNull(reader("ANNO")) Then mvarANNO = reader("ANNO")
                    If Not IsDBNull(reader("DATA")) Then mvarDATA = reader("DATA")
                    If Not IsDBNull(reader("DATA_AGGIORNAMENTO")) Then mvarDATA_AGGIORNAMENTO = reader("DATA_AGGIORNAMENTO")
                    If Not IsDBNull(reader("NOTE")) Then mvarNOTE = reader("NOTE")
                    If Not IsDBNull(reader("BLOCCATO")) Then mvarBLOCCATO = reader("BLOCCATO")
                    If Not IsDBNull(reader("VALIDATO")) Then mvarVALIDATO = reader("VALIDATO")
                    If Not IsDBNull(reader("NOTA_VALIDAZIONE")) Then mvarNOTA_VALIDAZIONE = reader("NOTA_VALIDAZIONE")

                    mvarSelezionato = True
                End While

            Catch ex As Exception
                ' A conversion failure, such as a value that does not fit a Short field, discards
                ' the partly filled fields instead of leaving a mix of old and new values.
                Me.SvuotaCampi()
                mvarSelezionato = False
            End Try
        End Using
        Finally
            connD_VERSIONI.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Reports only whether the last load found a row. Changing properties afterwards does not
    ''' affect it.
    ''' </summary>
    Public ReadOnly Property SELEZIONATO() As Boolean
        Get
            SELEZIONATO = mvarSelezionato
        End Get
    End Property
    ''' <summary>
    ''' Changing ID redirects which row a later Registra updates.
    ''' </summary>
    Public Property [ID]() As Long
        Get
            [ID] = mvarID
        End Get
        Set(ByVal value As Long)
            mvarID = value
        End Set
    End Property
    Public Property [ID_STUDIO]() As Long
        Get
            [ID_STUDIO] = mvarID_STUDIO
        End Get
        Set(ByVal value As Long)
            mvarID_STUDIO = value
        End Set
    End Property
    Public Property [ID_AZIENDA]() As Long
        Get
            [ID_AZIENDA] = mvarID_AZIENDA
        End Get
        Set(ByVal value As Long)
            mvarID_AZIENDA = value
        End Set
    End Property
    Public Property [ID_T_VERSIONI]() As Long
        Get
            [ID_T_VERSIONI] = mvarID_T_VERSIONI
        End Get
        Set(ByVal value As Long)
            mvarID_T_VERSIONI = value
        End Set
    End Property
    Public Property [DESCRIZIONE]() As String
        Get
            [DESCRIZIONE] = mvarDESCRIZIONE
        End Get
        Set(ByVal value As String)
            mvarDESCRIZIONE = value
        End Set
    End Property
    Public Property [VERSIONE]() As Short
        Get
            [VERSIONE] = mvarVERSIONE
        End Get
        Set(ByVal value As Short)
            mvarVERSIONE = value
        End Set
    End Property
    Public Property [REVISIONE]() As Short
        Get
            [REVISIONE] = mvarREVISIONE
        End Get
        Set(ByVal value As Short)
            mvarREVISIONE = value
        End Set
    End Property
    Public Property [ATTIVA]() As Boolean
        Get
            [ATTIVA] = mvarATTIVA
        End Get
        Set(ByVal value As Boolean)
            mvarATTIVA = value
        End Set
    End Property
    Public Property [ANNO]() As Short
        Get
            [ANNO] = mvarANNO
        End Get
        Set(ByVal value As Short)
            mvarANNO = value
        End Set
    End Property
    Public Property [DATA]() As Date
        Get
            [DATA] = mvarDATA
        End Get
        Set(ByVal value As Date)
            mvarDATA = value
        End Set
    End Property
    Public Property [DATA_AGGIORNAMENTO]() As Date
        Get
            [DATA_AGGIORNAMENTO] = mvarDATA_AGGIORNAMENTO
        End Get
        Set(ByVal value As Date)
            mvarDATA_AGGIORNAMENTO = value
        End Set
    End Property
    Public Property [NOTE]() As String
        Get
            [NOTE] = mvarNOTE
        End Get
        Set(ByVal value As String)
            mvarNOTE = value
        End Set
    End Property
    Public Property [BLOCCATO]() As Boolean
        Get
            [BLOCCATO] = mvarBLOCCATO
        End Get
        Set(ByVal value As Boolean)
            mvarBLOCCATO = value
        End Set
    End Property
    Public Property [VALIDATO]() As Boolean
        Get
            [VALIDATO] = mvarVALIDATO
        End Get
        Set(ByVal value As Boolean)
            mvarVALIDATO = value
        End Set
    End Property
    Public Property [NOTA_VALIDAZIONE]() As String
        Get
            [NOTA_VALIDAZIONE] = mvarNOTA_VALIDAZIONE
        End Get
        Set(value As String)
            mvarNOTA_VALIDAZIONE = value
        End Set
    End Property

    ''' <summary>
    ''' Resets every field to the same defaults as the declarations, SELEZIONATO included, but
    ''' leaves CurrentId untouched. Callers use it before filling an object for Inserisci, so values
    ''' from a previous row do not leak into the new one.
    ''' </summary>
    Sub SvuotaCampi()
        mvarID = 0
        mvarID_STUDIO = 0
        mvarID_AZIENDA = 0
        mvarID_T_VERSIONI = 0
        mvarDESCRIZIONE = ""
        mvarVERSIONE = 0
        mvarREVISIONE = 0
        mvarATTIVA = False
        mvarANNO = 0
        mvarDATA = #1/1/1900#
        mvarDATA_AGGIORNAMENTO = #1/1/1900#
        mvarNOTE = ""
        mvarBLOCCATO = False
        mvarVALIDATO = False
        mvarNOTA_VALIDAZIONE = ""
        mvarSelezionato = False
    End Sub

    ''' <summary>
    ''' Overwrites all fourteen non-key columns with the in-memory values, so any field not loaded
    ''' or set is written back as its default. If mvarID matches no row, ExecuteNonQuery affects
    ''' zero rows and no error is raised.
    ''' </summary>
    Public Sub Registra()
        Dim StrSql As String = String.Empty

        StrSql += "UPDATE  " & mvarTableName.ToString & " SET "
        StrSql += "ID_STUDIO=@colID_STUDIO, "
        StrSql += "ID_AZIENDA=@colID_AZIENDA, "
        StrSql += "ID_T_VERSIONI=@colID_T_VERSIONI, "
        StrSql += "DESCRIZIONE=@colDESCRIZIONE, "
        StrSql += "VERSIONE=@colVERSIONE, "
        StrSql += "REVISIONE=@colREVISIONE, "
        StrSql += "ATTIVA=@colATTIVA, "
        StrSql += "ANNO=@colANNO, "
        StrSql += "DATA=@colDATA, "
        StrSql += "DATA_AGGIORNAMENTO=@colDATA_AGGIORNAMENTO, "
        StrSql += "NOTE=@colNOTE, "
        StrSql += "BLOCCATO=@colBLOCCATO, "
        StrSql += "VALIDATO=@colVALIDATO, "
        StrSql += "NOTA_VALIDAZIONE=@colNOTA_VALIDAZIONE "
        ' The key comes from mvarID at call time. After Inserisci that is the id of the newly
        ' inserted row.
        StrSql += "WHERE ID=" & mvarID.ToString

        Dim Comando As SqlCommand = New SqlCommand()
        Comando.Connection = connD_VERSIONI
        Comando.CommandType = CommandType.Text
        Comando.CommandText = StrSql

        With Comando
            ' AddWithValue takes the SQL type from the .NET value: Long becomes bigint, Short
            ' smallint, Boolean bit, Date datetime and String nvarchar.
            .Parameters.AddWithValue("@colID_STUDIO", mvarID_STUDIO)
            .Parameters.AddWithValue("@colID_AZIENDA", mvarID_AZIENDA)
            .Parameters.AddWithValue("@colID_T_VERSIONI", mvarID_T_VERSIONI)
            .Parameters.AddWithValue("@colDESCRIZIONE", mvarDESCRIZIONE)
            .Parameters.AddWithValue("@colVERSIONE", mvarVERSIONE)
            .Parameters.AddWithValue("@colREVISIONE", mvarREVISIONE)
            .Parameters.AddWithValue("@colATTIVA", mvarATTIVA)
            .Parameters.AddWithValue("@colANNO", mvarANNO)
            .Parameters.AddWithValue("@colDATA", mvarDATA)
            .Parameters.AddWithValue("@colDATA_AGGIORNAMENTO", mvarDATA_AGGIORNAMENTO)
            .Parameters.AddWithValue("@colNOTE", mvarNOTE)
            .Parameters.AddWithValue("@colBLOCCATO", mvarBLOCCATO)
            .Parameters.AddWithValue("@colVALIDATO", mvarVALIDATO)
            .Parameters.AddWithValue("@colNOTA_VALIDAZIONE", mvarNOTA_VALIDAZIONE)
        End With

        Try
            connD_VERSIONI.Open()
            Comando.ExecuteNonQuery()
            connD_VERSIONI.Close()
        Catch ex As Exception
            ' Errors are only shown in a message box, so the caller cannot tell a failed update
            ' from a successful one.
            MessageBox.Show(ex.Message.ToString(), "Error Messag")
        Finally
            ' Calling Close on an already closed SqlConnection does nothing, so the second Close
            ' after the one in the Try block does not throw.
            connD_VERSIONI.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reloads through ConnettiDati and succeeds when the loaded ID equals the requested one. For
    ''' example, Locate(42) with no row 42 leaves mvarID at 0, and 0 ≠ 42 gives False with CurrentId
    ''' 0. With vId = 0 the comparison is 0 = 0, so True is returned whatever was read.
    ''' </summary>
    Friend Function Locate(vId As Long) As Boolean
        Me.ConnettiDati(vId)

        If mvarID = vId Then
            Me.CurrentId = vId
            Return True
        Else
            Me.CurrentId = 0
            Call SvuotaCampi()
            mvarSelezionato = False
            Return False
        End If
    End Function
    ''' <summary>
    ''' Inserts the current field values under Vid, or under the next id from xSys.GetNextTicket(0)
    ''' when Vid is 0. After a Locate this writes a copy of the loaded row, which is how
    ''' DuplicaFascicolo copies records. On failure it returns Nothing, which for Long is 0. Callers
    ''' test for 0.
    ''' </summary>
    Friend Function Inserisci(Optional Vid As Long = 0) As Long
        If Vid = 0 Then Vid = xSys.GetNextTicket(0)
        Dim StrSql As String = String.Empty
        StrSql += "INSERT INTO " & mvarTableName.ToString & " ([ID], [ID_STUDIO], [ID_AZIENDA], [ID_T_VERSIONI], [DESCRIZIONE], [VERSIONE], [REVISIONE], [ATTIVA], [ANNO], [DATA], [DATA_AGGIORNAMENTO], [NOTE], [BLOCCATO], [VALIDATO], [NOTA_VALIDAZIONE]) "
        StrSql += " VALUES (@colID, @colID_STUDIO, @colID_AZIENDA, @colID_T_VERSIONI, @colDESCRIZIONE, @colVERSIONE, @colREVISIONE, @colATTIVA, @colANNO, @colDATA, @colDATA_AGGIORNAMENTO, @colNOTE, @colBLOCCATO, @colVALIDATO, @colNOTA_VALIDAZIONE) "

        Dim Comando As SqlCommand = New SqlCommand()
        Comando.Connection = connD_VERSIONI
        Comando.CommandType = CommandType.Text
        Comando.CommandText = StrSql
        With Comando
            .Parameters.AddWithValue("@colID", Vid)
            .Parameters.AddWithValue("@colID_STUDIO", mvarID_STUDIO)
            .Parameters.AddWithValue("@colID_AZIENDA", mvarID_AZIENDA)
            .Parameters.AddWithValue("@colID_T_VERSIONI", mvarID_T_VERSIONI)
            .Parameters.AddWithValue("@colDESCRIZIONE", mvarDESCRIZIONE)
            .Parameters.AddWithValue("@colVERSIONE", mvarVERSIONE)
            .Parameters.AddWithValue("@colREVISIONE", mvarREVISIONE)
            .Parameters.AddWithValue("@colATTIVA", mvarATTIVA)
            .Parameters.AddWithValue("@colANNO", mvarANNO)
            .Parameters.AddWithValue("@colDATA", mvarDATA)
            .Parameters.AddWithValue("@colDATA_AGGIORNAMENTO", mvarDATA_AGGIORNAMENTO)
            .Parameters.AddWithValue("@colNOTE", mvarNOTE)
            .Parameters.AddWithValue("@colBLOCCATO", mvarBLOCCATO)
            .Parameters.AddWithValue("@colVALIDATO", mvarVALIDATO)
            .Parameters.AddWithValue("@colNOTA_VALIDAZIONE", mvarNOTA_VALIDAZIONE)
        End With

        Try
            connD_VERSIONI.Open()
            Comando.ExecuteNonQuery()
            connD_VERSIONI.Close()
            ' mvarID changes only after a successful insert, so a later Registra updates the new
            ' row rather than the one that was loaded.
            mvarID = Vid
            Return mvarID
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString(), "Error Message")
            Return Nothing
        Finally
            connD_VERSIONI.Close()
        End Try
    End Function


    ''' <summary>
    ''' An id of 0 is ignored. Only the D_VERSIONI row is removed here; its sections, groups, debt
    ''' and crisis rows are handled by EliminaFascicolo.
    ''' </summary>
    Public Sub Elimina(ByVal xid As Long)
        CurrentId = xid
        If CurrentId <> 0 Then
            EliminaRecord(mvarTableName, CurrentId)
            SvuotaCampi()
        End If
    End Sub

    ''' <summary>
    ''' Builds the child rows of the existing version row vIdFascicolo from the template of version
    ''' vIdVersione. First come the debt and crisis rows, then one D_SEZIONI row per T_SEZIONI row,
    ''' one D_GRUPPI row per template group under the new section id, and one D_DOMANDE row per
    ''' template question under the new group id. The same helper objects and DataTables are reused
    ''' on every pass.
    ''' </summary>
    Public Function CreaNuovoFascicolo(ByVal vIdVersione As Long, ByVal vIdFascicolo As Long) As Boolean
        Dim xT_Versioni As New clsT_VERSIONI
        Dim xT_Sezioni As New clsT_SEZIONI
        Dim xT_Gruppi As New clsT_GRUPPI
        Dim xT_Domande As New clsT_DOMANDE
        Dim xD_Sezioni As New clsD_SEZIONI
        Dim xD_Gruppi As New clsD_GRUPPI
        Dim xD_Questionario As New clsD_DOMANDE
        Dim xD_Debito As New clsD_DEBITO
        Dim xD_Crisi As New clsD_CRISI
        Dim aIdNewSezione As Long
        Dim aIdNewGruppo As Long
        Dim aRowSez As DataRow
        Dim aRowGruppo As DataRow
        Dim aRowDomanda As DataRow
        Dim xRichiesta As Boolean = False
        Dim aDtSezioni As New DataTable
        Dim aDtGruppi As New DataTable
        Dim aDtDomande As New DataTable

        ' Loads this instance's own fields. The result is not checked, so the build continues even
        ' when the version row is absent.
        Call Locate(vIdFascicolo)
        'INIZIALIZZO DEBITO
        xD_Debito.SvuotaCampi()
        ' Only the parent id is set. Every other debt field keeps its SvuotaCampi default.
        xD_Debito.ID_D_VERSIONE = vIdFascicolo
        xD_Debito.Inserisci()
        'INIZIALIZZO CRISI
        xD_Crisi.SvuotaCampi()
        xD_Crisi.ID_D_VERSIONE = vIdFascicolo
        xD_Crisi.Inserisci()


        Call RiempiDataTable(aDtSezioni, "SELECT ID FROM T_SEZIONI WHERE ID_T_VERSIONE=" & vIdVersione)
        For Each aRowSez In aDtSezioni.Rows
            'SCARICO LA SEZIONE
            xT_Sezioni.Locate(Convert.ToInt64(aRowSez("ID")))

            ' Cleared on every pass so the previous section's values are not inserted again.
            xD_Sezioni.SvuotaCampi()
            xD_Sezioni.ID_FASCICOLO = vIdFascicolo
            xD_Sezioni.ID_T_SEZIONE = xT_Sezioni.ID
            xD_Sezioni.ATTIVA = True
            aIdNewSezione = xD_Sezioni.Inserisci()
            ' Rows already inserted (debt, crisis and earlier sections) stay in the database,
            ' since no transaction wraps the loop.
            If aIdNewSezione = 0 Then Return False

            ' The table is reused, so it is emptied before refilling. Otherwise the previous
            ' section's groups would be processed again.
            aDtGruppi.Clear()
            Call RiempiDataTable(aDtGruppi, "SELECT ID FROM T_GRUPPI WHERE ID_T_SEZIONE=" & xT_Sezioni.ID.ToString)
            For Each aRowGruppo In aDtGruppi.Rows
                'SCARICO IL GRUPPO
                xT_Gruppi.Locate(Convert.ToInt64(aRowGruppo("ID")))

                xD_Gruppi.SvuotaCampi()

                xD_Gruppi.ATTIVA = True
                xD_Gruppi.ID_SEZIONE = aIdNewSezione
                xD_Gruppi.ID_T_GRUPPO = xT_Gruppi.ID
                xD_Gruppi.COMPILATO = False
                ' Deadline and frequency come from the template group. Both derived dates start at
                ' today's date with the time stripped.
                xD_Gruppi.SCADENZA = xT_Gruppi.SCADENZA
                xD_Gruppi.FREQUENZA = xT_Gruppi.FREQUENZA
                xD_Gruppi.SCADUTO = False
                xD_Gruppi.DATA_PREAVVISO = Now.Date
                xD_Gruppi.DATA_SCADENZA = Now.Date

                aIdNewGruppo = xD_Gruppi.Inserisci()
                If aIdNewGruppo = 0 Then Return False

                aDtDomande.Clear()
                Call RiempiDataTable(aDtDomande, "SELECT ID FROM T_DOMANDE WHERE ID_T_GRUPPO=" & xT_Gruppi.ID.ToString)
                For Each aRowDomanda In aDtDomande.Rows
                    xT_Domande.Locate(Convert.ToInt64(aRowDomanda("ID")))
                    xD_Questionario.SvuotaCampi()
                    xD_Questionario.ID_GRUPPO = aIdNewGruppo
                    xD_Questionario.ID_T_DOMANDE = xT_Domande.ID
                    xD_Questionario.COMPILATO = False
                    xD_Questionario.R_RISPOSTA = ""
                    xD_Questionario.ATTIVA = True
                    xD_Questionario.APPROFONDIMENTO = xT_Domande.APPROFONDIMENTO
                    xRichiesta = False
                    ' The company type selects which template flag marks the question as required.
                    ' For example, type 3 with M3 True gives RICHIESTA True. Any value outside 1–4
                    ' leaves RICHIESTA False.
                    Select Case xAziTipologiaAzienda
                        Case 1
                            If xT_Domande.M1 Then xRichiesta = True
                        Case 2
                            If xT_Domande.M2 Then xRichiesta = True
                        Case 3
                            If xT_Domande.M3 Then xRichiesta = True
                        Case 4
                            If xT_Domande.M4 Then xRichiesta = True
                    End Select
                    xD_Questionario.RICHIESTA = xRichiesta
                    xD_Questionario.COMPILATO = False
                    ' VALIDATO is forced to False only for required questions. Otherwise it keeps
                    ' whatever SvuotaCampi left.
                    If xRichiesta Then xD_Questionario.VALIDATO = False
                    xD_Questionario.Inserisci()
                Next aRowDomanda
            Next aRowGruppo
        Next aRowSez
        ' A failed section or group insert returns False before any child is given parent id 0.
        ' Other failures surface only through their own handling.
        Return True
    End Function

    ''' <summary>
    ''' Deletes the tree of version vIdFascicolo children first: for each section, each group's
    ''' questions, its attachment links and the group itself, then the section. After that come the
    ''' debt attachments, debt and crisis rows, and finally the version row, so no parent is removed
    ''' while its children remain. The result is True on every path that returns.
    ''' </summary>
    Public Function EliminaFascicolo(ByVal vIdFascicolo As Long) As Boolean
        Dim xIdSezione As Long
        Dim xIdGruppo As Long
        Dim aRow As DataRow
        Dim xD_All As New clsD_ALLEGATI
        Dim xD_All_Gruppi As New clsD_ALLEGATI_GRUPPO
        Dim xD_All_Debito As New clsD_ALLEGATI_DEBITO
        Dim xStorage As New clsFILESTORAGE
        Dim aDtSezioni As New DataTable
        Dim aDtGruppi As New DataTable
        Dim aDtTmp As New DataTable

        Call RiempiDataTable(aDtSezioni, "SELECT ID FROM D_SEZIONI WHERE ID_FASCICOLO=" & vIdFascicolo.ToString)
        For Each aRow In aDtSezioni.Rows
            xIdSezione = Convert.ToInt64(aRow("ID"))
            aDtGruppi.Clear()
            Call RiempiDataTable(aDtGruppi, "SELECT ID FROM D_GRUPPI WHERE ID_SEZIONE=" & xIdSezione.ToString)
            For Each aRowGruppo As DataRow In aDtGruppi.Rows
                xIdGruppo = Convert.ToInt64(aRowGruppo("ID"))
                EseguiSql("DELETE FROM D_DOMANDE WHERE ID_GRUPPO=" & xIdGruppo.ToString)
                'CANCELLO ALLEGATI 
                aDtTmp.Clear()
                Call RiempiDataTable(aDtTmp, "SELECT ID, ID_ALLEGATO FROM D_ALLEGATI_GRUPPO WHERE ID_D_GRUPPO=" & xIdGruppo.ToString)
                For Each xrw As DataRow In aDtTmp.Rows
                    'SE E' L'ULTIMA ISTANZA DELL'ALLEGATO ELIMINO ANCHE IL FILE 
                    If xD_All.VerificaAllegatoGruppo(xrw("ID_ALLEGATO"), xIdGruppo) Then
                        xD_All_Gruppi.Locate(xrw("ID"))
                        xD_All.Locate(xD_All_Gruppi.ID_ALLEGATO)
                        ' The stored file is removed before the attachment record, because
                        ' IDENTIFICATIVO is read from that record, which Locate has just loaded.
                        xStorage.Elimina(xD_All.IDENTIFICATIVO)
                        xD_All.Elimina(xD_All_Gruppi.ID_ALLEGATO)
                    End If
                    xD_All_Gruppi.Elimina(xrw("ID"))
                Next xrw
                Call EliminaRecord("D_GRUPPI", xIdGruppo)
            Next aRowGruppo
            Call EliminaRecord("D_SEZIONI", xIdSezione)

        Next aRow

        'CANCELLOD DEBITO 
        aDtTmp.Clear()
        ' Same pattern as the group attachments, keyed on the version id instead of the group id.
        Call RiempiDataTable(aDtTmp, "SELECT ID, ID_ALLEGATO FROM D_ALLEGATI_DEBITO WHERE ID_D_VERSIONE=" & vIdFascicolo.ToString)
        For Each xrw As DataRow In aDtTmp.Rows
            'SE E' L'ULTIMA ISTANZA DELL'ALLEGATO ELIMINO ANCHE IL FILE 
            If xD_All.VerificaAllegatoDebito(xrw("ID_ALLEGATO"), vIdFascicolo) Then
                xD_All_Debito.Locate(xrw("ID"))
                xD_All.Locate(xD_All_Debito.ID_ALLEGATO)
                xStorage.Elimina(xD_All.IDENTIFICATIVO)
                xD_All.Elimina(xD_All_Debito.ID_ALLEGATO)
            End If
            xD_All_Debito.Elimina(xrw("ID"))
        Next xrw
        Call EseguiSql("DELETE FROM D_DEBITO WHERE ID_D_VERSIONE=" & vIdFascicolo.ToString)
        'CANCELLO CRISI 
        Call EseguiSql("DELETE FROM D_CRISI WHERE ID_D_VERSIONE=" & vIdFascicolo.ToString)

        Call EliminaRecord("D_VERSIONI", vIdFascicolo)

        Return True
    End Function
    ''' <summary>
    ''' Copies version vIdFascicolo with its debt, crisis, debt attachment links, sections, groups,
    ''' questions and group attachment links, each by locating the source row, changing its parent
    ''' id and calling Inserisci. It uses a separate clsD_VERSIONI instance, so this instance's
    ''' fields are not touched. The result is the new version id, or 0 if the version, a section or
    ''' a group insert returned 0.
    ''' </summary>
    Public Function DuplicaFascicolo(ByVal vIdFascicolo As Long, ByVal vBloccare As Boolean) As Long
        Dim xD_Versione As New clsD_VERSIONI
        Dim xD_Sezioni As New clsD_SEZIONI
        Dim xD_Gruppi As New clsD_GRUPPI
        Dim xD_Domande As New clsD_DOMANDE
        Dim xD_Debito As New clsD_DEBITO
        Dim xD_Crisi As New clsD_CRISI
        Dim xIdNewSezione As Long
        Dim xIdNewGruppo As Long
        Dim xIdNewFascicolo As Long
        Dim aRowSez As DataRow
        Dim aRowGruppo As DataRow
        Dim aRowDomande As DataRow
        Dim aRowAllegati As DataRow
        Dim aDtFascicoloSezione As New DataTable
        Dim aDtSezioneGruppo As New DataTable
        Dim aDtGruppoDomande As New DataTable
        Dim aDtDebitoAllegati As New DataTable
        Dim aDtGruppoAllegati As New DataTable

        xD_Versione.Locate(vIdFascicolo)
        ' The copy carries every field of the source, BLOCCATO and VALIDATO included.
        xIdNewFascicolo = xD_Versione.Inserisci()
        If xIdNewFascicolo = 0 Then Return 0
        'PER FAR PARTIRE TT I PROGRESSIVI 
        xD_Versione.DATA = xSys.GetDataServer
        xD_Versione.DATA_AGGIORNAMENTO = xSys.GetDataServer
        xD_Versione.Registra()
        'PER MAL FUNZIONAMENTO DUPLICO ANCHE DEBITO E CRISI 
        xD_Debito.LocateVersione(vIdFascicolo)
        xD_Debito.ID_D_VERSIONE = xIdNewFascicolo
        xD_Debito.Inserisci()

        'CARICO IN DT GLI ALLEGATI DEBITO 
        Dim xD_All_Debito_NEW As clsD_ALLEGATI_DEBITO
        xD_All_Debito_NEW = New clsD_ALLEGATI_DEBITO
        ' Only link rows are copied, each pointing at the new version. No attachment record or
        ' stored file is duplicated, so the same attachment ends up referenced from both versions.
        Call RiempiDataTable(aDtDebitoAllegati, "SELECT ID FROM D_ALLEGATI_DEBITO WHERE ID_D_VERSIONE=" & vIdFascicolo.ToString)
        For Each aRowAllegati In aDtDebitoAllegati.Rows
            xD_All_Debito_NEW.Locate(aRowAllegati("ID"))
            xD_All_Debito_NEW.ID_D_VERSIONE = xIdNewFascicolo
            xD_All_Debito_NEW.Inserisci()
        Next aRowAllegati

        xD_Crisi.LocateVersione(vIdFascicolo)
        xD_Crisi.ID_D_VERSIONE = xIdNewFascicolo
        xD_Crisi.Inserisci()
        'CARICO LE SEZIONI DEL FASCICOLO  
        Call RiempiDataTable(aDtFascicoloSezione, "SELECT ID FROM D_SEZIONI WHERE ID_FASCICOLO=" & vIdFascicolo.ToString)
        For Each aRowSez In aDtFascicoloSezione.Rows
            xD_Sezioni.Locate(Convert.ToInt64(aRowSez("ID")))
            xD_Sezioni.ID_FASCICOLO = xIdNewFascicolo
            xIdNewSezione = xD_Sezioni.Inserisci
            If xIdNewSezione = 0 Then Return 0

            aDtSezioneGruppo.Clear()
            ' Children are looked up by the source section id, then re-parented to xIdNewSezione.
            Call RiempiDataTable(aDtSezioneGruppo, "SELECT ID FROM D_GRUPPI WHERE ID_SEZIONE=" & Convert.ToInt64(aRowSez("ID")))
            For Each aRowGruppo In aDtSezioneGruppo.Rows
                'DUPLICO I GRUPPI 
                xD_Gruppi.Locate(Convert.ToInt64(aRowGruppo("ID")))
                xD_Gruppi.ID_SEZIONE = xIdNewSezione
                xIdNewGruppo = xD_Gruppi.Inserisci()
                If xIdNewGruppo = 0 Then Return 0

                'DUPLICO LE DOMANDE
                aDtGruppoDomande.Clear()
                Call RiempiDataTable(aDtGruppoDomande, "SELECT ID FROM D_DOMANDE WHERE ID_GRUPPO=" & Convert.ToInt64(aRowGruppo("ID")))
                For Each aRowDomande In aDtGruppoDomande.Rows
                    xD_Domande.Locate(Convert.ToInt64(aRowDomande("ID")))
                    xD_Domande.ID_GRUPPO = xIdNewGruppo
                    xD_Domande.Inserisci()
                Next aRowDomande

                'DUPLICO ALLEGATI
                aDtGruppoAllegati.Clear()
                ' A new link object is created for each group. The group's attachment links are
                ' copied the same way as the debt ones.
                Dim xD_All_Gruppi_NEW As New clsD_ALLEGATI_GRUPPO

                Call RiempiDataTable(aDtGruppoAllegati, "SELECT ID FROM D_ALLEGATI_GRUPPO WHERE ID_D_GRUPPO=" & Convert.ToInt64(aRowGruppo("ID")))
                For Each aRowAllegati In aDtGruppoAllegati.Rows
                    xD_All_Gruppi_NEW.Locate(aRowAllegati("ID"))
                    xD_All_Gruppi_NEW.ID_D_GRUPPO = xIdNewGruppo
                    xD_All_Gruppi_NEW.Inserisci()
                Next aRowAllegati

            Next aRowGruppo
        Next aRowSez

        If vBloccare Then
            ' xD_Versione now points at the copy, so the source must be located again. The lock is
            ' applied to the source version, not to the new one.
            xD_Versione.Locate(vIdFascicolo)
            xD_Versione.BLOCCATO = True
            xD_Versione.Registra()
        End If
        Return xIdNewFascicolo
    End Function

    ''' <summary>
    ''' Uses the row already loaded if there is one, without comparing it to vIdFascicolo. Otherwise
    ''' it loads vIdFascicolo and returns False if that fails. A locked row, or an unchanged date,
    ''' returns True without writing. For example, with BLOCCATO True nothing is saved.
    ''' </summary>
    Public Function AggiornaDataAggiornamento(ByVal vIdFascicolo As Long, ByVal vData As Date) As Boolean
        If Not mvarSelezionato Then
            Call Locate(vIdFascicolo)
            If Not mvarSelezionato Then Return False
        End If
        If Not mvarBLOCCATO Then
            If mvarDATA_AGGIORNAMENTO <> vData Then
                mvarDATA_AGGIORNAMENTO = vData
                Call Registra()
            End If
        End If
        Return True
    End Function
    '========================================================================
    ' Cerca i dati di Validazione e aggiorna il record 
    '========================================================================
    Public Sub AggiornaValidazione()
        Dim xKeyNV As String = "SONO PRESENTI SEZIONI NON VALIDATE"

        If mvarID = 0 Then Exit Sub
        ' Any D_SEZIONI row of this version with VALIDATO=0 marks the version not validated and
        ' sets the note. For example, a count of 2 gives False plus the note, while 0 gives True
        ' and clears the note.
        If RowCountSqlGenerico("SELECT ID FROM D_SEZIONI WHERE VALIDATO=0 AND ID_FASCICOLO=" & mvarID.ToString) > 0 Then
            mvarVALIDATO = False
            mvarNOTA_VALIDAZIONE = xKeyNV
        Else
            mvarVALIDATO = True
            mvarNOTA_VALIDAZIONE = ""
        End If
        ' Registra writes every field, so unsaved changes to other properties are saved here as
        ' well.
        Call Registra()
    End Sub

End Class

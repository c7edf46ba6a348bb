''' <summary>
''' Maps one row of the D_ALLEGATI table, keyed by a numeric ID, onto private fields exposed as
''' read-write properties. ConnettiDati or Locate loads a row into the fields, Registra writes them
''' back over the row with the current ID, Inserisci adds them as a new row, and Elimina hands an ID
''' to EliminaRecord and clears them. Every load starts by clearing the fields and SELEZIONATO, so
''' after a miss or a read error they hold zeros and empty strings. The two Verifica functions only
''' count rows in link tables and leave the fields alone.
''' </summary>
Public Class clsD_ALLEGATI
    Dim mvarTableName As String = "D_ALLEGATI"
    Private CurrentId As Long = 0
    ''' <summary>
    ''' One connection per instance, opened and closed around each statement, so calls on the same
    ''' instance must run one at a time.
    ''' </summary>
    Private connD_ALLEGATI As New SqlClient.SqlConnection(FileConfig)
    'inizio parte varibili************************************************
    'VARIABILI DESTINATE AD USO "INTERNO" 
    Private mvarSelezionato As Boolean = False
    'VARIABILI DESTINATE AD USO PUBBLICO
    Private mvarID As Long = 0
    Private mvarID_AZIENDA As Long = 0
    Private mvarID_FASCICOLO As Long = 0
    Private mvarIDENTIFICATIVO As String = ""
    Private mvarNOMECOMPLETO As String = ""
    Private mvarVERSIONE As Int16 = 0
    Private mvarDESCRIZIONE As String = ""
    ''' <summary>
    ''' Loads the row whose ID equals vData. The fields are cleared first, so when no row matches
    ''' they keep zeros and empty strings and SELEZIONATO stays False. A read or conversion error
    ''' inside the loop is swallowed and the fields are cleared again; errors from Open or
    ''' ExecuteReader are not caught here and reach the caller.
    ''' </summary>
    Public Sub ConnettiDati(ByVal vData As Long)
        Dim cmd As New SqlClient.SqlCommand("Select * from " & mvarTableName & " where id=" & vData.ToString(), connD_ALLEGATI)
        SvuotaCampi()
        connD_ALLEGATI.Open()
        Try

        Using drd As SqlClient.SqlDataReader = cmd.ExecuteReader(CommandBehavior.SingleRow)
            Try
                While drd.Read()
                    mvarID = drd.Item("ID")
                    ' A NULL column is skipped and keeps the default set by SvuotaCampi.
                    If Not IsDBNull(drd.Item("ID_AZIENDA")) Then
                        mvarID_AZIENDA = drd.Item("ID_AZIENDA")
                    End If
                    If Not IsDBNull(drd.Item("ID_FASCICOLO")) Then
                        mvarID_FASCICOLO = drd.Item("ID_FASCICOLO")
                    End If
                    If Not IsDBNull(drd.Item("IDENTIFICATIVO")) Then
                        mvarIDENTIFICATIVO = drd.Item("IDENTIFICATIVO")
                    End If
                    If Not IsDBNull(drd.Item("NOMECOMPLETO")) Then
                        mvarNOMECOMPLETO = drd.Item("NOMECOMPLETO")
                    End If
                    If Not IsDBNull(drd.Item("VERSIONE")) Then
                        mvarVERSIONE = drd.Item("VERSIONE")
                    End If
                    If Not IsDBNull(drd.Item("DESCRIZIONE")) Then
                        mvarDESCRIZIONE = drd.Item("DESCRIZIONE")
                    End If





                    ' Set only after every column is copied, so an error midway leaves it False
                    ' through the Catch below.
                    mvarSelezionato = True
                End While
            Catch ex As Exception
                SvuotaCampi()
                mvarSelezionato = False
            End Try
        End Using
        Finally
            connD_ALLEGATI.Close()
        End Try
    End Sub
    Public ReadOnly Property SELEZIONATO() As Boolean
        Get
            Return mvarSelezionato
        End Get
    End Property
    'inizio parte variabili pubbliche************************************************
    Public Property ID() As Long
        Get
            Return mvarID
        End Get
        Set(ByVal Value As Long)
            mvarID = Value
        End Set
    End Property
    Public Property ID_AZIENDA() As Long
        Get
            Return mvarID_AZIENDA
        End Get
        Set(value As Long)
            mvarID_AZIENDA = value
        End Set
    End Property
    Public Property ID_FASCICOLO() As Long
        Get
            Return mvarID_FASCICOLO
        End Get
        Set(value As Long)
            mvarID_FASCICOLO = value
        End Set
    End Property
    Public Property IDENTIFICATIVO() As String
        Get
            Return mvarIDENTIFICATIVO
        End Get
        Set(value As String)
            mvarIDENTIFICATIVO = value
        End Set
    End Property
    Public Property NOMECOMPLETO() As String
        Get
            Return mvarNOMECOMPLETO
        End Get
        Set(value As String)
            mvarNOMECOMPLETO = value
        End Set
    End Property
    Public Property VERSIONE() As Int16
        Get
            Return mvarVERSIONE
        End Get
        Set(value As Int16)
            mvarVERSIONE = value
        End Set
    End Property
    Public Property DESCRIZIONE() As String
        Get
            Return mvarDESCRIZIONE
        End Get
        Set(value As String)
            mvarDESCRIZIONE = value
        End Set
    End Property
    ''' <summary>
    ''' Clearing also resets SELEZIONATO, so a cleared object reads as not loaded; the ID becomes 0,
    ''' which Registra would then use as its WHERE key.
    ''' </summary>
    Public Sub SvuotaCampi()
        mvarID = 0
        mvarID_AZIENDA = 0
        mvarID_FASCICOLO = 0
        mvarIDENTIFICATIVO = ""
        mvarNOMECOMPLETO = ""
        mvarVERSIONE = 0
        mvarDESCRIZIONE = ""
        mvarSelezionato = False
    End Sub
    ''' <summary>
    ''' Overwrites every column but ID on the row whose ID is mvarID, using the fields as they
    ''' stand. If no row has that ID nothing changes and nothing is reported; a database error only
    ''' shows a message box, so the caller cannot tell success from failure.
    ''' </summary>
    Public Sub Registra()
        Dim SQLQuery As String = String.Empty
        SQLQuery = "UPDATE  " & mvarTableName.ToString & " SET ID_AZIENDA=@colID_AZIENDA, ID_FASCICOLO=@colID_FASCICOLO, IDENTIFICATIVO=@colIDENTIFICATIVO, NOMECOMPLETO=@colNOMECOMPLETO, VERSIONE=@colVERSIONE, DESCRIZIONE=@colDESCRIZIONE WHERE ID=" & mvarID.ToString
        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = connD_ALLEGATI
        cmd.CommandType = CommandType.Text
        cmd.CommandText = SQLQuery
        With cmd
            .Parameters.AddWithValue("@colID_AZIENDA", mvarID_AZIENDA)
            .Parameters.AddWithValue("@colID_FASCICOLO", mvarID_FASCICOLO)
            .Parameters.AddWithValue("@colIDENTIFICATIVO", mvarIDENTIFICATIVO)
            .Parameters.AddWithValue("@colNOMECOMPLETO", mvarNOMECOMPLETO)
            .Parameters.AddWithValue("@colVERSIONE", mvarVERSIONE)
            .Parameters.AddWithValue("@colDESCRIZIONE", mvarDESCRIZIONE)
        End With
        Try
            connD_ALLEGATI.Open()
            cmd.ExecuteNonQuery()
            connD_ALLEGATI.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Error Messag")
        Finally
            connD_ALLEGATI.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Loads vId and reports whether the loaded ID matches it. Example: Locate(42) with no row 42
    ''' leaves mvarID at 0, so the test fails, CurrentId becomes 0 and False is returned; with the
    ''' row present mvarID is 42 and True is returned.
    ''' </summary>
    Friend Function Locate(ByVal vId As Long) As Boolean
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
    ''' Inserts the current field values as a new row. With Vid 0 the ID is taken from
    ''' xSys.GetNextTicket(0); any other value is used as given. Returns the new ID, or 0 after
    ''' showing a message box when the insert fails.
    ''' </summary>
    Friend Function Inserisci(Optional ByVal Vid As Long = 0) As Long
        If Vid = 0 Then
            Vid = xSys.GetNextTicket(0)
        End If
        Dim SQLQuery As String = String.Empty
        SQLQuery = "INSERT INTO " & mvarTableName.ToString & " ([ID], [ID_AZIENDA], [ID_FASCICOLO], [IDENTIFICATIVO], [NOMECOMPLETO], [VERSIONE], [DESCRIZIONE]) "
        SQLQuery = SQLQuery & " VALUES (@colID, @colID_AZIENDA, @colID_FASCICOLO, @colIDENTIFICATIVO, @colNOMECOMPLETO, @colVERSIONE, @colDESCRIZIONE) "
        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = connD_ALLEGATI
        cmd.CommandType = CommandType.Text
        cmd.CommandText = SQLQuery
        With cmd
            .Parameters.AddWithValue("@colID", Vid)
            .Parameters.AddWithValue("@colID_AZIENDA", mvarID_AZIENDA)
            .Parameters.AddWithValue("@colID_FASCICOLO", mvarID_FASCICOLO)
            .Parameters.AddWithValue("@colIDENTIFICATIVO", mvarIDENTIFICATIVO)
            .Parameters.AddWithValue("@colNOMECOMPLETO", mvarNOMECOMPLETO)
            .Parameters.AddWithValue("@colVERSIONE", mvarVERSIONE)
            .Parameters.AddWithValue("@colDESCRIZIONE", mvarDESCRIZIONE)
        End With
        Try
            connD_ALLEGATI.Open()
            cmd.ExecuteNonQuery()
            connD_ALLEGATI.Close()
            ' Updated only after the insert succeeds, so a later Registra targets the new row; on
            ' failure mvarID keeps its old value.
            mvarID = Vid
            Inserisci = mvarID

        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Error Message")
            Inserisci = 0
        Finally
            connD_ALLEGATI.Close()
        End Try
    End Function


    ''' <summary>
    ''' An ID of 0 does nothing. Otherwise the ID goes to EliminaRecord with the table name and the
    ''' fields are cleared, whatever row was loaded before.
    ''' </summary>
    Public Sub Elimina(ByVal xid As Long)
        CurrentId = xid
        If CurrentId <> 0 Then
            EliminaRecord(mvarTableName, CurrentId)
            SvuotaCampi()
        End If
    End Sub

    ''' <summary>
    ''' Returns False when the attachment has a link in D_ALLEGATI_GRUPPO to any group other than
    ''' vIdGruppo, else True, also when it has no links. Example: links to groups 5 and 7 checked
    ''' with 5 leave the row for 7, so False.
    ''' </summary>
    Public Function VerificaAllegatoGruppo(ByVal vIdAllegato As Long, ByVal vIdGruppo As Long) As Boolean


        If RowCountSqlGenerico("SELECT ID FROM D_ALLEGATI_GRUPPO WHERE ID_ALLEGATO=" & vIdAllegato.ToString & " AND ID_D_GRUPPO<>" & vIdGruppo.ToString) > 0 Then
            Return False
        End If


        Return True
    End Function

    ''' <summary>
    ''' Same test on D_ALLEGATI_DEBITO, with versions in place of groups.
    ''' </summary>
    Public Function VerificaAllegatoDebito(ByVal vIdAllegato As Long, ByVal vIdVersione As Long) As Boolean


        If RowCountSqlGenerico("SELECT ID FROM D_ALLEGATI_DEBITO WHERE ID_ALLEGATO=" & vIdAllegato.ToString & " AND ID_D_VERSIONE<>" & vIdVersione.ToString) > 0 Then
            Return False
        End If


        Return True
    End Function

End Class

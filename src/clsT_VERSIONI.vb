''' <summary>
''' Maps one row of the T_VERSIONI table onto private fields that are exposed as properties, and
''' loads, inserts, updates and deletes that row through a single SqlConnection built from
''' FileConfig. Locate calls ConnettiDati to fill the fields and then checks the loaded ID.
''' Inserisci and Registra write back whatever the fields hold at that moment, so callers load or
''' set the fields first. DuplicaFascicolo chains these calls to copy a version, with its sections,
''' groups and questions, into new rows. The loading and writing methods open and close the shared
''' connection themselves, so calls on one instance must not overlap.
''' </summary>
Public Class clsT_VERSIONI

    Private mvarTableName As String = "T_VERSIONI"
    ''' <summary>
    ''' Locate sets this to the found ID, or to 0 when the row is not found. Elimina sets it to its
    ''' argument.
    ''' </summary>
    Private CurrentId As Long = 0
    Private mvarSelezionato As Boolean
    ''' <summary>
    ''' One connection per instance, opened and closed around each command rather than held open.
    ''' </summary>
    Private connT_VERSIONI As New SqlClient.SqlConnection(FileConfig)

    ''' <summary>
    ''' Loads the row whose id equals vData. If no row matches, the fields stay at the defaults set
    ''' by SvuotaCampi and SELEZIONATO stays False.
    ''' </summary>
    Public Sub ConnettiDati(ByVal vData As Long)
        Dim cmdT_VERSIONI As New SqlClient.SqlCommand("Select * from " & mvarTableName & " where id=" & vData.ToString, connT_VERSIONI)

        ' Clearing first means a missing row cannot leave values from a previously loaded row.
        SvuotaCampi()
        connT_VERSIONI.Open()
        Dim readerT_VERSIONI As SqlClient.SqlDataReader
        Try
            ' SingleRow returns at most one row, so the While below runs at most once.
            readerT_VERSIONI = cmdT_VERSIONI.ExecuteReader(CommandBehavior.SingleRow)
        Catch
            ' Closing before rethrowing lets later calls reopen the shared connection.
            connT_VERSIONI.Close()
            Throw
        End Try
        Using readerT_VERSIONI
            ' Call Read before accessing data.
            Try
                While readerT_VERSIONI.Read()
                    mvarID = readerT_VERSIONI("ID")
                    ' A NULL column is skipped and keeps its default from SvuotaCampi (0, "" or
                    ' False).
                    If Not IsDBNull(readerT_VERSIONI("ID_STUDIO")) Then mvarID_STUDIO = readerT_VERSIONI("ID_STUDIO")
                    If Not IsDBNull(readerT_VERSIONI("DESCRIZIONE")) Then mvarDESCRIZIONE = readerT_VERSIONI("DESCRIZIONE")
                    If Not IsDBNull(readerT_VERSIONI("VERSIONE")) Then mvarVERSIONE = readerT_VERSIONI("VERSIONE")
                    If Not IsDBNull(readerT_VERSIONI("REVISIONE")) Then mvarREVISIONE = readerT_VERSIONI("REVISIONE")
                    If Not IsDBNull(readerT_VERSIONI("ATTIVA")) Then mvarATTIVA = readerT_VERSIONI("ATTIVA")
                    If Not IsDBNull(readerT_VERSIONI("PREDEFINITA")) Then mvarPREDEFINITA = readerT_VERSIONI("PREDEFINITA")

                    ' This flag is set only when a row was actually read.
                    mvarSelezionato = True
                End While
            Catch ex As Exception
                ' A failed conversion partway through, such as a VERSIONE outside the Short range,
                ' wipes the half-filled fields rather than keeping a partial record.
                SvuotaCampi()
                mvarSelezionato = False
            End Try

        End Using
        connT_VERSIONI.Close()

    End Sub
    Public ReadOnly Property SELEZIONATO() As Boolean
        Get
            SELEZIONATO = mvarSelezionato
        End Get
    End Property


#Region "VARIABILI DI CLASSE"

    Private mvarID As Long
    Public Property ID() As Long
        Get
            ID = mvarID
        End Get
        Set(ByVal Value As Long)
            mvarID = Value
        End Set
    End Property

    Private mvarID_STUDIO As Long
    Public Property ID_STUDIO() As Long
        Get
            ID_STUDIO = mvarID_STUDIO
        End Get
        Set(ByVal Value As Long)
            mvarID_STUDIO = Value
        End Set
    End Property

    Private mvarDESCRIZIONE As String = ""
    Public Property DESCRIZIONE() As String
        Get
            DESCRIZIONE = mvarDESCRIZIONE
        End Get
        Set(ByVal Value As String)
            mvarDESCRIZIONE = Value
        End Set
    End Property

    Private mvarVERSIONE As Short = 0
    Public Property VERSIONE() As Short
        Get
            VERSIONE = mvarVERSIONE
        End Get
        Set(ByVal Value As Short)
            mvarVERSIONE = Value
        End Set
    End Property

    Private mvarREVISIONE As Short = 0
    Public Property REVISIONE() As Short
        Get
            REVISIONE = mvarREVISIONE
        End Get
        Set(ByVal Value As Short)
            mvarREVISIONE = Value
        End Set
    End Property
    Private mvarATTIVA As Boolean = False
    Public Property ATTIVA() As Boolean
        Get
            ATTIVA = mvarATTIVA
        End Get
        Set(ByVal Value As Boolean)
            mvarATTIVA = Value
        End Set
    End Property
    Private mvarPREDEFINITA As Boolean = False
    Public Property PREDEFINITA() As Boolean
        Get
            PREDEFINITA = mvarPREDEFINITA
        End Get
        Set(ByVal Value As Boolean)
            mvarPREDEFINITA = Value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Resets every field to the same defaults as its initializer and clears the selection flag.
    ''' </summary>
    Public Sub SvuotaCampi()

        mvarID = 0
        mvarID_STUDIO = 0
        mvarDESCRIZIONE = ""
        mvarVERSIONE = 0
        mvarREVISIONE = 0
        mvarATTIVA = False
        mvarPREDEFINITA = False

        mvarSelezionato = False
    End Sub

    ''' <summary>
    ''' Updates every column except ID for the row whose ID equals mvarID. If no row matches,
    ''' nothing changes and no error appears. Errors are shown in a message box and are not raised
    ''' to the caller.
    ''' </summary>
    Public Sub Registra()
        Dim sSQL As String = String.Empty

        sSQL &= "UPDATE  " & mvarTableName.ToString
        sSQL &= " SET ID_STUDIO=@colID_STUDIO, DESCRIZIONE=@colDESCRIZIONE, VERSIONE=@colVERSIONE, REVISIONE=@colREVISIONE, ATTIVA=@colATTIVA, PREDEFINITA=@colPREDEFINITA"
        ' Only the ID is joined into the text. All column values travel as parameters.
        sSQL &= " WHERE ID=" & mvarID.ToString

        Dim myCommand As New SqlClient.SqlCommand
        myCommand.Connection = connT_VERSIONI
        myCommand.CommandType = CommandType.Text
        myCommand.CommandText = sSQL

        With myCommand
            .Parameters.AddWithValue("@colID_STUDIO", mvarID_STUDIO)
            .Parameters.AddWithValue("@colDESCRIZIONE", mvarDESCRIZIONE)
            .Parameters.AddWithValue("@colVERSIONE", mvarVERSIONE)
            .Parameters.AddWithValue("@colREVISIONE", mvarREVISIONE)
            .Parameters.AddWithValue("@colATTIVA", mvarATTIVA)
            .Parameters.AddWithValue("@colPREDEFINITA", mvarPREDEFINITA)
        End With
        Try
            connT_VERSIONI.Open()
            myCommand.ExecuteNonQuery()
            connT_VERSIONI.Close()
        Catch ex As Exception
            connT_VERSIONI.Close()
            MessageBox.Show(ex.Message.ToString, "Error Messag")
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the loaded ID equals the requested one. Locate(42) with no row 42
    ''' leaves mvarID at 0, so 0 &lt;&gt; 42 returns False. Locate(0) with no row 0 leaves mvarID at
    ''' 0, which matches, so it returns True with empty fields.
    ''' </summary>
    Friend Function Locate(vId As Long) As Boolean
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
    ''' Inserts the current field values as a new row. When Vid is 0, the ID comes from
    ''' xSys.GetNextTicket(0). Returns the new ID, or 0 after showing the error, in which case
    ''' mvarID keeps its old value.
    ''' </summary>
    Friend Function Inserisci(Optional Vid As Long = 0) As Long

        If Vid = 0 Then
            Vid = xSys.GetNextTicket(0)
        End If

        Dim sSQL As String = String.Empty

        sSQL &= "INSERT INTO " & mvarTableName.ToString & " ([ID], [ID_STUDIO], [DESCRIZIONE], [VERSIONE], [REVISIONE], [ATTIVA], [PREDEFINITA]) "
        sSQL &= " VALUES (@colID, @colID_STUDIO, @colDESCRIZIONE, @colVERSIONE, @colREVISIONE, @colATTIVA, @colPREDEFINITA) "

        Dim myCommand As New SqlClient.SqlCommand
        myCommand.Connection = connT_VERSIONI
        myCommand.CommandType = CommandType.Text
        myCommand.CommandText = sSQL

        With myCommand
            .Parameters.AddWithValue("@colID", Vid)
            .Parameters.AddWithValue("@colID_STUDIO", mvarID_STUDIO)
            .Parameters.AddWithValue("@colDESCRIZIONE", mvarDESCRIZIONE)
            .Parameters.AddWithValue("@colVERSIONE", mvarVERSIONE)
            .Parameters.AddWithValue("@colREVISIONE", mvarREVISIONE)
            .Parameters.AddWithValue("@colATTIVA", mvarATTIVA)
            .Parameters.AddWithValue("@colPREDEFINITA", mvarPREDEFINITA)
        End With
        Try
            connT_VERSIONI.Open()
            myCommand.ExecuteNonQuery()
            connT_VERSIONI.Close()
            ' After a successful insert the instance points at the new row, so a later Registra
            ' updates the copy and not the source.
            mvarID = Vid
            Inserisci = mvarID
        Catch ex As Exception
            connT_VERSIONI.Close()
            MessageBox.Show(ex.Message.ToString, "Error Message")
            Inserisci = 0
        End Try

    End Function

    ''' <summary>
    ''' Deletes by the given argument, not by the loaded ID. A zero argument does nothing.
    ''' </summary>
    Public Sub Elimina(xid As Long)
        CurrentId = xid
        If CurrentId <> 0 Then
            EliminaRecord(mvarTableName, CurrentId)
            SvuotaCampi()
        End If

    End Sub


    ''' <summary>
    ''' Copies version vIdFascicolo to a new ID. Each of its sections is inserted again pointing at
    ''' the new version, each group of an old section points at the new section, and each question
    ''' of an old group points at the new group. Uses a separate instance, so this object's fields
    ''' are untouched. Returns the new version ID, or 0 if that first insert fails.
    ''' </summary>
    Public Function DuplicaFascicolo(vIdFascicolo As Long) As Long

        Dim mRec As New clsT_VERSIONI
        Dim mSez As New clsT_SEZIONI
        Dim mGrp As New clsT_GRUPPI
        Dim mDom As New clsT_DOMANDE
        Dim dRow As DataRow
        Dim dRowDom As DataRow
        Dim dRowGrp As DataRow
        Dim dtSez As New DataTable
        Dim dtGrp As New DataTable
        Dim dtDom As New DataTable

        Dim aIdNuovaVersione As Long
        Dim aIdNuoveSezioni As Long

        ' The result is not checked. If the row is missing, the copy is built from empty fields.
        mRec.Locate(vIdFascicolo)

        aIdNuovaVersione = mRec.Inserisci
        ' Only this insert is checked. A section, group or question insert returning 0 does not
        ' stop the loop. mRec now holds the new ID, so the Registra below rewrites the copy with
        ' the same values.
        If aIdNuovaVersione = 0 Then Return 0

        '************************************************************************

        mRec.Registra()

        Call RiempiDataTable(dtSez, "SELECT ID FROM T_SEZIONI WHERE ID_T_VERSIONE=" & vIdFascicolo.ToString)

        For Each dRow In dtSez.Rows

            mSez.Locate(Convert.ToInt64(dRow.Item("ID")))
            mSez.ID_T_VERSIONE = aIdNuovaVersione
            aIdNuoveSezioni = mSez.Inserisci
            ' The table is reused for every section, so its rows are cleared to avoid carrying
            ' over the previous section's groups.
            dtGrp.Clear()

            ' Children are looked up by the old section ID taken from dRow.
            Call RiempiDataTable(dtGrp, "SELECT ID FROM T_GRUPPI WHERE ID_T_SEZIONE=" & Convert.ToInt64(dRow.Item("ID")))

            For Each dRowGrp In dtGrp.Rows

                ' One instance is reused, and Locate overwrites its fields on each pass.
                mGrp.Locate(Convert.ToInt64(dRowGrp.Item("ID")))
                mGrp.ID_T_SEZIONE = aIdNuoveSezioni
                Dim aIdNuoviGruppi As Long = mGrp.Inserisci

                dtDom.Clear()

                Call RiempiDataTable(dtDom, "SELECT ID FROM T_DOMANDE WHERE ID_T_GRUPPO=" & Convert.ToInt64(dRowGrp.Item("ID")))
                For Each dRowDom In dtDom.Rows
                    mDom.Locate(Convert.ToInt64(dRowDom.Item("ID")))
                    ' Each copied question is attached to the group inserted just above.
                    mDom.ID_T_GRUPPO = aIdNuoviGruppi
                    Dim aIdNuoveDomande As Long = mDom.Inserisci
                Next
            Next

        Next

        Return aIdNuovaVersione

    End Function


End Class

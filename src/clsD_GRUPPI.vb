' Loads, edits, inserts, updates and deletes single rows of table D_GRUPPI, holding one row's
' columns in private fields that the public properties expose. ConnettiDati or Locate fill the
' fields from the row with a given ID. Callers then change properties and call Registra to update
' the row matching mvarID, or Inserisci to add a new row. AggiornaValidazione works out VALIDATO
' and NOTA_VALIDAZIONE from the linked D_DOMANDE rows and saves through Registra. Every method
' opens and closes the same SqlConnection around its command, so calls on one instance must not
' overlap, since opening an already open SqlConnection throws.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms

Public Class clsD_GRUPPI
     ''' <summary>
     ''' Table name concatenated into every SELECT, UPDATE and INSERT built here, and passed to
     ''' EliminaRecord.
     ''' </summary>
     Private mvarTableName As String = "D_GRUPPI"
     ''' <summary>
     ''' Holds the ID last matched by Locate or passed to Elimina. Locate resets it to 0 when no row
     ''' matches.
     ''' </summary>
     Private CurrentId As Long = 0
     ''' <summary>
     ''' One connection per instance, built from FileConfig when the object is created. Each method
     ''' opens it just before its command and closes it afterwards.
     ''' </summary>
     Private connD_GRUPPI As New SqlConnection(FileConfig)
     ''' <summary>
     ''' Becomes True only when ConnettiDati reads a row without error. SvuotaCampi, a read error
     ''' and a failed Locate set it back to False.
     ''' </summary>
     Private mvarSelezionato As Boolean = False

    Private mvarID As Long = 0
    Private mvarID_SEZIONE As Long = 0
    Private mvarID_T_GRUPPO As Long = 0
    Private mvarCOMPILATO As Boolean = False
    Private mvarDESCRIZIONE_ALLEGATO As String = ""
    Private mvarNOTA As String = ""
    Private mvarSCADENZA As Boolean = False
    ''' <summary>
    ''' 1/1/1900 is the value used when no date is loaded. SvuotaCampi restores it, and Registra and
    ''' Inserisci write it to the database unchanged.
    ''' </summary>
    Private mvarDATA_SCADENZA As Date = #1/1/1900#
    Private mvarSCADUTO As Boolean = False
    Private mvarPREAVVISO As Boolean = False
    Private mvarGG_PREAVVISO As Short = 0
    Private mvarDATA_PREAVVISO As Date = #1/1/1900#
    Private mvarFREQUENZA_3 As Boolean = False
    Private mvarFREQUENZA_6 As Boolean = False
    Private mvarFREQUENZA_12 As Boolean = False
    Private mvarATTIVA As Boolean = False
    Private mvarD_ALLEGATI As String = ""
    Private mvarVALIDATO As Boolean = False
    Private mvarNOTA_VALIDAZIONE As String = ""
    Private mvarFREQUENZA As Boolean = False


    ''' <summary>
    ''' Clears every field first, so if no row has this ID, all fields keep their defaults and
    ''' SELEZIONATO stays False. The ID is concatenated as digits from a Long, so only numeric text
    ''' reaches the query. If Open fails, the exception propagates to the caller.
    ''' </summary>
    Public Sub ConnettiDati(ByVal vData As Long)
        Dim cmdD_GRUPPI As New SqlCommand("Select * from " & mvarTableName & " where id=" & vData.ToString, connD_GRUPPI)
        SvuotaCampi()

        connD_GRUPPI.Open()
        Try

        ' SingleRow asks the provider for one row. If more rows did arrive, each would overwrite
        ' the fields, and the last row read would win.
        Using rdr As SqlDataReader = cmdD_GRUPPI.ExecuteReader(CommandBehavior.SingleRow)
            Try
                Do While rdr.Read()
                    ' ID has no DBNull check, unlike the other columns. A NULL column keeps the
                    ' default that SvuotaCampi set.
                    mvarID = rdr("ID")
                    If Not IsDBNull(rdr("ID_SEZIONE")) Then mvarID_SEZIONE = rdr("ID_SEZIONE")
                    If Not IsDBNull(rdr("ID_T_GRUPPO")) Then mvarID_T_GRUPPO = rdr("ID_T_GRUPPO")
                    If Not IsDBNull(rdr("COMPILATO")) Then mvarCOMPILATO = rdr("COMPILATO")
                    If Not IsDBNull(rdr("DESCRIZIONE_ALLEGATO")) Then mvarDESCRIZIONE_ALLEGATO = rdr("DESCRIZIONE_ALLEGATO")
                    If Not IsDBNull(rdr("NOTA")) Then mvarNOTA = rdr("NOTA")
                    If Not IsDBNull(rdr("SCADENZA")) Then mvarSCADENZA = rdr("SCADENZA")
                    If Not IsDBNull(rdr("DATA_SCADENZA")) Then mvarDATA_SCADENZA = rdr("DATA_SCADENZA")
                    If Not IsDBNull(rdr("SCADUTO")) Then mvarSCADUTO = rdr("SCADUTO")
                    If Not IsDBNull(rdr("PREAVVISO")) Then mvarPREAVVISO = rdr("PREAVVISO")
                    ' A stored value outside the Short range (-32768 to 32767) fails here and ends
                    ' in the Catch below.
                    If Not IsDBNull(rdr("GG_PREAVVISO")) Then mvarGG_PREAVVISO = rdr("GG_PREAVVISO")
                    If Not IsDBNull(rdr("DATA_PREAVVISO")) Then mvarDATA_PREAVVISO = rdr("DATA_PREAVVISO")
                    If Not IsDBNull(rdr("FREQUENZA_3")) Then mvarFREQUENZA_3 = rdr("FREQUENZA_3")
                    If Not IsDBNull(rdr("FREQUENZA_6")) Then mvarFREQUENZA_6 = rdr("FREQUENZA_6")
                    If Not IsDBNull(rdr("FREQUENZA_12")) Then mvarFREQUENZA_12 = rdr("FREQUENZA_12")
                    If Not IsDBNull(rdr("ATTIVA")) Then mvarATTIVA = rdr("ATTIVA")
                    If Not IsDBNull(rdr("D_ALLEGATI")) Then mvarD_ALLEGATI = rdr("D_ALLEGATI")
                    If Not IsDBNull(rdr("VALIDATO")) Then mvarVALIDATO = rdr("VALIDATO")
                    If Not IsDBNull(rdr("NOTA_VALIDAZIONE")) Then mvarNOTA_VALIDAZIONE = rdr("NOTA_VALIDAZIONE")
                    If Not IsDBNull(rdr("FREQUENZA")) Then mvarFREQUENZA = rdr("FREQUENZA")

                    mvarSelezionato = True
                Loop
            Catch ex As System.Exception
                ' Any read or conversion error clears all fields again, so no half-filled record
                ' remains and SELEZIONATO is False.
                SvuotaCampi()
                mvarSelezionato = False
            End Try
        End Using
        Finally
            connD_GRUPPI.Close()
        End Try
    End Sub


    Public ReadOnly Property SELEZIONATO() As Boolean
        Get
            SELEZIONATO = mvarSelezionato
        End Get
    End Property

    ''' <summary>
    ''' Setting ID does not reload anything. It only changes which row the next Registra updates.
    ''' </summary>
    Public Property ID() As Long
        Get
            ID = mvarID
        End Get
        Set(ByVal Value As Long)
            mvarID = Value
        End Set
    End Property

    Public Property ID_SEZIONE() As Long
        Get
            ID_SEZIONE = mvarID_SEZIONE
        End Get
        Set(ByVal Value As Long)
            mvarID_SEZIONE = Value
        End Set
    End Property

    Public Property ID_T_GRUPPO() As Long
        Get
            ID_T_GRUPPO = mvarID_T_GRUPPO
        End Get
        Set(ByVal Value As Long)
            mvarID_T_GRUPPO = Value
        End Set
    End Property

    Public Property COMPILATO() As Boolean
        Get
            COMPILATO = mvarCOMPILATO
        End Get
        Set(ByVal Value As Boolean)
            mvarCOMPILATO = Value
        End Set
    End Property

    Public Property DESCRIZIONE_ALLEGATO() As String
        Get
            DESCRIZIONE_ALLEGATO = mvarDESCRIZIONE_ALLEGATO
        End Get
        Set(ByVal Value As String)
            mvarDESCRIZIONE_ALLEGATO = Value
        End Set
    End Property

    Public Property NOTA() As String
        Get
            NOTA = mvarNOTA
        End Get
        Set(ByVal Value As String)
            mvarNOTA = Value
        End Set
    End Property

    Public Property SCADENZA() As Boolean
        Get
            SCADENZA = mvarSCADENZA
        End Get
        Set(ByVal Value As Boolean)
            mvarSCADENZA = Value
        End Set
    End Property

    Public Property DATA_SCADENZA() As Date
        Get
            DATA_SCADENZA = mvarDATA_SCADENZA
        End Get
        Set(ByVal Value As Date)
            mvarDATA_SCADENZA = Value
        End Set
    End Property

    Public Property SCADUTO() As Boolean
        Get
            SCADUTO = mvarSCADUTO
        End Get
        Set(ByVal Value As Boolean)
            mvarSCADUTO = Value
        End Set
    End Property

    Public Property PREAVVISO() As Boolean
        Get
            PREAVVISO = mvarPREAVVISO
        End Get
        Set(ByVal Value As Boolean)
            mvarPREAVVISO = Value
        End Set
    End Property

    Public Property GG_PREAVVISO() As Short
        Get
            GG_PREAVVISO = mvarGG_PREAVVISO
        End Get
        Set(ByVal Value As Short)
            mvarGG_PREAVVISO = Value
        End Set
    End Property

    Public Property DATA_PREAVVISO() As Date
        Get
            DATA_PREAVVISO = mvarDATA_PREAVVISO
        End Get
        Set(ByVal Value As Date)
            mvarDATA_PREAVVISO = Value
        End Set
    End Property

    Public Property FREQUENZA_3() As Boolean
        Get
            FREQUENZA_3 = mvarFREQUENZA_3
        End Get
        Set(ByVal Value As Boolean)
            mvarFREQUENZA_3 = Value
        End Set
    End Property

    Public Property FREQUENZA_6() As Boolean
        Get
            FREQUENZA_6 = mvarFREQUENZA_6
        End Get
        Set(ByVal Value As Boolean)
            mvarFREQUENZA_6 = Value
        End Set
    End Property

    Public Property FREQUENZA_12() As Boolean
        Get
            FREQUENZA_12 = mvarFREQUENZA_12
        End Get
        Set(ByVal Value As Boolean)
            mvarFREQUENZA_12 = Value
        End Set
    End Property

    Public Property ATTIVA() As Boolean
        Get
            ATTIVA = mvarATTIVA
        End Get
        Set(ByVal Value As Boolean)
            mvarATTIVA = Value
        End Set
    End Property

    Public Property D_ALLEGATI() As String
        Get
            D_ALLEGATI = mvarD_ALLEGATI
        End Get
        Set(ByVal Value As String)
            mvarD_ALLEGATI = Value
        End Set
    End Property

    Public Property VALIDATO() As Boolean
        Get
            VALIDATO = mvarVALIDATO
        End Get
        Set(ByVal Value As Boolean)
            mvarVALIDATO = Value
        End Set
    End Property

    Public Property NOTA_VALIDAZIONE() As String
        Get
            NOTA_VALIDAZIONE = mvarNOTA_VALIDAZIONE
        End Get
        Set(ByVal Value As String)
            mvarNOTA_VALIDAZIONE = Value
        End Set
    End Property

    Public Property FREQUENZA() As Boolean
        Get
            FREQUENZA = mvarFREQUENZA
        End Get
        Set(ByVal Value As Boolean)
            mvarFREQUENZA = Value
        End Set
    End Property

    ''' <summary>
    ''' Resets every field to the same values as the field initializers, including SELEZIONATO.
    ''' ConnettiDati, Locate and Elimina all rely on it to leave an empty record.
    ''' </summary>
    Public Sub SvuotaCampi()
        mvarID = 0
        mvarID_SEZIONE = 0
        mvarID_T_GRUPPO = 0
        mvarCOMPILATO = False
        mvarDESCRIZIONE_ALLEGATO = ""
        mvarNOTA = ""
        mvarSCADENZA = False
        mvarDATA_SCADENZA = #1/1/1900#
        mvarSCADUTO = False
        mvarPREAVVISO = False
        mvarGG_PREAVVISO = 0
        mvarDATA_PREAVVISO = #1/1/1900#
        mvarFREQUENZA_3 = False
        mvarFREQUENZA_6 = False
        mvarFREQUENZA_12 = False
        mvarATTIVA = False
        mvarD_ALLEGATI = ""
        mvarVALIDATO = False
        mvarNOTA_VALIDAZIONE = ""
        mvarFREQUENZA = False
        mvarSelezionato = False
    End Sub

    ''' <summary>
    ''' Writes every field except ID to the row whose ID equals mvarID. After a failed load mvarID
    ''' is 0, so the UPDATE targets ID 0. The number of affected rows is not checked. Errors are
    ''' shown in a message box and not rethrown, so the method returns normally either way.
    ''' </summary>
    Public Sub Registra()
           Dim strSQL As String = String.Empty

        ' Only the key is concatenated into the text. All column values go through parameters, so
        ' text fields need no quoting.
        strSQL = strSQL & "UPDATE  " & mvarTableName.ToString & " SET ID_SEZIONE=@colID_SEZIONE, ID_T_GRUPPO=@colID_T_GRUPPO, COMPILATO=@colCOMPILATO, DESCRIZIONE_ALLEGATO=@colDESCRIZIONE_ALLEGATO, NOTA=@colNOTA, SCADENZA=@colSCADENZA, DATA_SCADENZA=@colDATA_SCADENZA, SCADUTO=@colSCADUTO, PREAVVISO=@colPREAVVISO, GG_PREAVVISO=@colGG_PREAVVISO, DATA_PREAVVISO=@colDATA_PREAVVISO, FREQUENZA_3=@colFREQUENZA_3, FREQUENZA_6=@colFREQUENZA_6, FREQUENZA_12=@colFREQUENZA_12, ATTIVA=@colATTIVA, D_ALLEGATI=@colD_ALLEGATI, VALIDATO=@colVALIDATO, NOTA_VALIDAZIONE=@colNOTA_VALIDAZIONE, FREQUENZA=@colFREQUENZA WHERE ID=" & mvarID.ToString

        Dim sqlCMD As New SqlCommand
        With sqlCMD
            .Connection = connD_GRUPPI
            .CommandType = CommandType.Text
            .CommandText = strSQL
        End With

        ' AddWithValue infers each SQL type from the field's .NET type: Long as bigint, Boolean as
        ' bit, Short as smallint, Date as datetime and String as nvarchar.
        With sqlCMD
            .Parameters.AddWithValue("@colID_SEZIONE", mvarID_SEZIONE)
            .Parameters.AddWithValue("@colID_T_GRUPPO", mvarID_T_GRUPPO)
            .Parameters.AddWithValue("@colCOMPILATO", mvarCOMPILATO)
            .Parameters.AddWithValue("@colDESCRIZIONE_ALLEGATO", mvarDESCRIZIONE_ALLEGATO)
            .Parameters.AddWithValue("@colNOTA", mvarNOTA)
            .Parameters.AddWithValue("@colSCADENZA", mvarSCADENZA)
            .Parameters.AddWithValue("@colDATA_SCADENZA", mvarDATA_SCADENZA)
            .Parameters.AddWithValue("@colSCADUTO", mvarSCADUTO)
            .Parameters.AddWithValue("@colPREAVVISO", mvarPREAVVISO)
            .Parameters.AddWithValue("@colGG_PREAVVISO", mvarGG_PREAVVISO)
            .Parameters.AddWithValue("@colDATA_PREAVVISO", mvarDATA_PREAVVISO)
            .Parameters.AddWithValue("@colFREQUENZA_3", mvarFREQUENZA_3)
            .Parameters.AddWithValue("@colFREQUENZA_6", mvarFREQUENZA_6)
            .Parameters.AddWithValue("@colFREQUENZA_12", mvarFREQUENZA_12)
            .Parameters.AddWithValue("@colATTIVA", mvarATTIVA)
            .Parameters.AddWithValue("@colD_ALLEGATI", mvarD_ALLEGATI)
            .Parameters.AddWithValue("@colVALIDATO", mvarVALIDATO)
            .Parameters.AddWithValue("@colNOTA_VALIDAZIONE", mvarNOTA_VALIDAZIONE)
            .Parameters.AddWithValue("@colFREQUENZA", mvarFREQUENZA)
        End With
        ' Close is called on both paths. If Open itself fails, Close on a connection that never
        ' opened does nothing, and the message is still shown.
        Try
            connD_GRUPPI.Open()
            sqlCMD.ExecuteNonQuery()
            connD_GRUPPI.Close()
        Catch ex As System.Exception
            connD_GRUPPI.Close()
            MessageBox.Show(ex.Message.ToString, "Error Messag")
        End Try

    End Sub

    ''' <summary>
    ''' Loads the row through ConnettiDati and reports success by comparing the loaded ID with vId.
    ''' Example: Locate(57) with no such row leaves mvarID = 0, which is not 57, so it returns False
    ''' and CurrentId becomes 0. Locate(0) always returns True, because mvarID is 0 whether or not a
    ''' row was read.
    ''' </summary>
    Friend Function Locate(vId As Long) As Boolean
        Call ConnettiDati(vId)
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
    ''' Inserts a new row from the current field values and returns its ID, or returns 0 after
    ''' showing an error. SELEZIONATO is left as it was.
    ''' </summary>
    Friend Function Inserisci(Optional ByVal Vid As Long = 0) As Long
        ' A caller that passes no ID gets one from xSys.GetNextTicket(0). A nonzero Vid is used as
        ' given, so a duplicate key would fail in the INSERT and return 0.
        If Vid = 0 Then Vid = xSys.GetNextTicket(0)

        Dim strSQL As String = String.Empty
        strSQL = strSQL & "INSERT INTO " & mvarTableName.ToString & " ([ID], [ID_SEZIONE], [ID_T_GRUPPO], [COMPILATO], [DESCRIZIONE_ALLEGATO], [NOTA], [SCADENZA], [DATA_SCADENZA], [SCADUTO], [PREAVVISO], [GG_PREAVVISO], [DATA_PREAVVISO], [FREQUENZA_3], [FREQUENZA_6], [FREQUENZA_12], [ATTIVA], [D_ALLEGATI], [VALIDATO], [NOTA_VALIDAZIONE], [FREQUENZA]) "
        strSQL = strSQL & " VALUES (@colID, @colID_SEZIONE, @colID_T_GRUPPO, @colCOMPILATO, @colDESCRIZIONE_ALLEGATO, @colNOTA, @colSCADENZA, @colDATA_SCADENZA, @colSCADUTO, @colPREAVVISO, @colGG_PREAVVISO, @colDATA_PREAVVISO, @colFREQUENZA_3, @colFREQUENZA_6, @colFREQUENZA_12, @colATTIVA, @colD_ALLEGATI, @colVALIDATO, @colNOTA_VALIDAZIONE, @colFREQUENZA) "

        Dim sqlCMD As New SqlCommand
        With sqlCMD
            .Connection = connD_GRUPPI
            .CommandType = CommandType.Text
            .CommandText = strSQL
        End With

        With sqlCMD
            .Parameters.AddWithValue("@colID", Vid)
            .Parameters.AddWithValue("@colID_SEZIONE", mvarID_SEZIONE)
            .Parameters.AddWithValue("@colID_T_GRUPPO", mvarID_T_GRUPPO)
            .Parameters.AddWithValue("@colCOMPILATO", mvarCOMPILATO)
            .Parameters.AddWithValue("@colDESCRIZIONE_ALLEGATO", mvarDESCRIZIONE_ALLEGATO)
            .Parameters.AddWithValue("@colNOTA", mvarNOTA)
            .Parameters.AddWithValue("@colSCADENZA", mvarSCADENZA)
            .Parameters.AddWithValue("@colDATA_SCADENZA", mvarDATA_SCADENZA)
            .Parameters.AddWithValue("@colSCADUTO", mvarSCADUTO)
            .Parameters.AddWithValue("@colPREAVVISO", mvarPREAVVISO)
            .Parameters.AddWithValue("@colGG_PREAVVISO", mvarGG_PREAVVISO)
            .Parameters.AddWithValue("@colDATA_PREAVVISO", mvarDATA_PREAVVISO)
            .Parameters.AddWithValue("@colFREQUENZA_3", mvarFREQUENZA_3)
            .Parameters.AddWithValue("@colFREQUENZA_6", mvarFREQUENZA_6)
            .Parameters.AddWithValue("@colFREQUENZA_12", mvarFREQUENZA_12)
            .Parameters.AddWithValue("@colATTIVA", mvarATTIVA)
            .Parameters.AddWithValue("@colD_ALLEGATI", mvarD_ALLEGATI)
            .Parameters.AddWithValue("@colVALIDATO", mvarVALIDATO)
            .Parameters.AddWithValue("@colNOTA_VALIDAZIONE", mvarNOTA_VALIDAZIONE)
            .Parameters.AddWithValue("@colFREQUENZA", mvarFREQUENZA)
        End With
        Try
            connD_GRUPPI.Open()
            sqlCMD.ExecuteNonQuery()
            connD_GRUPPI.Close()
            ' mvarID changes only after the INSERT succeeds, so a later Registra updates the new
            ' row. On failure mvarID keeps its previous value.
            mvarID = Vid
            Return mvarID
        Catch ex As System.Exception
            connD_GRUPPI.Close()
            MessageBox.Show(ex.Message.ToString, "Error Message")
            Return 0
        End Try

    End Function
    ''' <summary>
    ''' Deletes through EliminaRecord by table name and ID, then clears the fields. The fields are
    ''' cleared even when xid is not the loaded record. An xid of 0 does nothing.
    ''' </summary>
    Public Sub Elimina(xid As Long)
        CurrentId = xid
        If CurrentId <> 0 Then
            Call EliminaRecord(mvarTableName, CurrentId)
            SvuotaCampi()
        End If
    End Sub

    ''' <summary>
    ''' Runs only when a record is loaded or inserted (mvarID not 0). It counts the D_DOMANDE rows
    ''' for this group that have VALIDATO = 0. Example: 3 such rows set VALIDATO False and store the
    ''' note. 0 rows set VALIDATO True and clear the note.
    ''' </summary>
    Public Sub AggiornaValidazione()
        If mvarID <> 0 Then
            Dim conteggio As Long = 0
            conteggio = RowCountSqlGenerico("SELECT ID FROM D_DOMANDE WHERE VALIDATO=0 AND ID_GRUPPO=" & mvarID.ToString)
            If conteggio > 0 Then
                mvarVALIDATO = False
                mvarNOTA_VALIDAZIONE = "SONO PRESENTI DOMANDE NON VALIDATE"
            Else
                mvarVALIDATO = True
                mvarNOTA_VALIDAZIONE = ""
            End If
            ' Registra writes every field, not just the two set above, so any unsaved property
            ' changes are saved here as well.
            Call Me.Registra()
        End If
    End Sub

End Class

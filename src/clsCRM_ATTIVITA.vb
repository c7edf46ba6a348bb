' Maps one row of the CRM_ATTIVITA table onto private fields exposed as read/write properties, and
' moves it to and from SQL Server over a connection the instance owns. ConnettiDati or Locate
' fills the fields from the row with a given ID. Callers then set properties and call Registra to
' UPDATE that row, or Inserisci to add a row under a supplied or newly drawn ID. Every load starts
' with SvuotaCampi, so nothing from an earlier record survives a later load.
Imports System.Data.SqlDataReader
Imports System.Data.SqlClient
Imports System.Data.SqlClient.SqlConnection

Public Class clsCRM_ATTIVITA

    Private mvarTableName As String = "CRM_ATTIVITA"
    Private CurrentId As Long = 0
    ''' <summary>
    ''' Created closed from the FileConfig connection string. ConnettiDati, Registra and Inserisci
    ''' each open and close it around their own command, so calls on one instance must not run at
    ''' the same time.
    ''' </summary>
    Private connCRM_ATTIVITA As New SqlConnection(FileConfig)

    ''' <summary>
    ''' True only after ConnettiDati has read a row without error; SvuotaCampi puts it back to
    ''' False.
    ''' </summary>
    Private mvarSelezionato As Boolean = False
    '#INIZIOCAMPI
    Private mvarID As Long = 0
    Private mvarID_DASHBOARD As Long = 0
    Private mvarDATA As Date = New Date(1900, 1, 1)
    Private mvarCOMPLETATA As Boolean = False
    Private mvarTITOLO As String = ""
    Private mvarDESCRIZIONE As String = ""
    Private mvarSET_STATUS As Boolean = False
    Private mvarID_STATUS As Long = 0
    Private mvarINCARICATO As String = ""
    '#FINECAMPI


    Public Sub ConnettiDati(ByVal vData As Long)
        Dim cmd As New SqlCommand("Select * from " + mvarTableName + " where id=" + vData.ToString, connCRM_ATTIVITA)
        Dim reader As SqlDataReader

        ' Clearing first means a missing row leaves ID 0, default values and SELEZIONATO False,
        ' with no error raised.
        SvuotaCampi()
        connCRM_ATTIVITA.Open()
        reader = cmd.ExecuteReader(CommandBehavior.SingleRow)

        Using reader
            Try
                While reader.Read()
                    '#INIZIOREAD
                    mvarID = reader("ID")
                    ' Nullable columns are copied only when not NULL, so a NULL keeps the cleared
                    ' default (0, False, empty string or 1900-01-01). The ID column above is read
                    ' without that check.
                    If Not IsDBNull(reader("ID_DASHBOARD")) Then mvarID_DASHBOARD = reader("ID_DASHBOARD")
                    If Not IsDBNull(reader("DATA")) Then mvarDATA = reader("DATA")
                    If Not IsDBNull(reader("COMPLETATA")) Then mvarCOMPLETATA = reader("COMPLETATA")
                    If Not IsDBNull(reader("TITOLO")) Then mvarTITOLO = reader("TITOLO")
                    If Not IsDBNull(reader("DESCRIZIONE")) Then mvarDESCRIZIONE = reader("DESCRIZIONE")
                    If Not IsDBNull(reader("SET_STATUS")) Then mvarSET_STATUS = reader("SET_STATUS")
                    If Not IsDBNull(reader("ID_STATUS")) Then mvarID_STATUS = reader("ID_STATUS")
                    If Not IsDBNull(reader("INCARICATO")) Then mvarINCARICATO = reader("INCARICATO")

                    mvarSelezionato = True

                    '#FINEREAD

                End While
            Catch ex As Exception
                ' A read error, such as a missing column or a value that will not convert,
                ' discards whatever was already copied and leaves the object empty; the exception
                ' is not rethrown.
                Me.SvuotaCampi()
                mvarSelezionato = False
            End Try

        End Using
        ' An exception from Open or ExecuteReader is outside the Try, so it goes to the caller
        ' before this line runs.
        connCRM_ATTIVITA.Close()
    End Sub

    Public ReadOnly Property SELEZIONATO As Boolean
        Get
            Return mvarSelezionato
        End Get
    End Property


    '#INIZIOGETSET
    Public Property ID As Long
        Get
            Return mvarID
        End Get
        Set(ByVal value As Long)
            mvarID = value
        End Set
    End Property

    Public Property ID_DASHBOARD As Long
        Get
            Return mvarID_DASHBOARD
        End Get
        Set(ByVal value As Long)
            mvarID_DASHBOARD = value
        End Set
    End Property

    Public Property DATA As Date
        Get
            Return mvarDATA
        End Get
        Set(ByVal value As Date)
            mvarDATA = value
        End Set
    End Property

    Public Property COMPLETATA As Boolean
        Get
            Return mvarCOMPLETATA
        End Get
        Set(ByVal value As Boolean)
            mvarCOMPLETATA = value
        End Set
    End Property

    Public Property TITOLO As String
        Get
            Return mvarTITOLO
        End Get
        Set(ByVal value As String)
            mvarTITOLO = value
        End Set
    End Property

    Public Property DESCRIZIONE As String
        Get
            Return mvarDESCRIZIONE
        End Get
        Set(ByVal value As String)
            mvarDESCRIZIONE = value
        End Set
    End Property

    Public Property SET_STATUS As Boolean
        Get
            Return mvarSET_STATUS
        End Get
        Set(ByVal value As Boolean)
            mvarSET_STATUS = value
        End Set
    End Property

    Public Property ID_STATUS As Long
        Get
            Return mvarID_STATUS
        End Get
        Set(ByVal value As Long)
            mvarID_STATUS = value
        End Set
    End Property

    Public Property INCARICATO As String
        Get
            Return mvarINCARICATO
        End Get
        Set(ByVal value As String)
            mvarINCARICATO = value
        End Set
    End Property

    '#FINEGETSET

    Public Sub SvuotaCampi()
        '#INIZIOSVUOTA
        mvarID = 0
        mvarID_DASHBOARD = 0
        mvarDATA = New Date(1900, 1, 1)
        mvarCOMPLETATA = False
        mvarTITOLO = ""
        mvarDESCRIZIONE = ""
        mvarSET_STATUS = False
        mvarID_STATUS = 0
        mvarINCARICATO = ""
        '#FINESVUOTA
        mvarSelezionato = False
    End Sub

    Public Sub Registra()
        Dim strSql As String = String.Empty
        ' Writes every non-key field to the row whose ID equals mvarID. The count returned by
        ' ExecuteNonQuery is ignored, so if no row has that ID nothing changes and no error is
        ' raised.
        strSql = "UPDATE  " & mvarTableName.ToString & " " &
        "SET " &
        "ID_DASHBOARD=@colID_DASHBOARD, " &
        "DATA=@colDATA, " &
        "COMPLETATA=@colCOMPLETATA, " &
        "TITOLO=@colTITOLO, " &
        "DESCRIZIONE=@colDESCRIZIONE, " &
        "SET_STATUS=@colSET_STATUS, " &
        "ID_STATUS=@colID_STATUS, " &
        "INCARICATO=@colINCARICATO " &
                "WHERE ID=" + mvarID.ToString
        Dim MyCommand As New SqlCommand
        With MyCommand
            .Connection = connCRM_ATTIVITA
            .CommandType = CommandType.Text
            .CommandText = strSql
        End With
        ' AddWithValue takes the SQL type from each field's .NET type. Empty strings go in as
        ' empty text, not NULL, so a NULL column that is loaded and saved back becomes its
        ' default.
        With MyCommand.Parameters
            '#INIZIOUPDATEPARAM
            .AddWithValue("@colID_DASHBOARD", mvarID_DASHBOARD)
            .AddWithValue("@colDATA", mvarDATA)
            .AddWithValue("@colCOMPLETATA", mvarCOMPLETATA)
            .AddWithValue("@colTITOLO", mvarTITOLO)
            .AddWithValue("@colDESCRIZIONE", mvarDESCRIZIONE)
            .AddWithValue("@colSET_STATUS", mvarSET_STATUS)
            .AddWithValue("@colID_STATUS", mvarID_STATUS)
            .AddWithValue("@colINCARICATO", mvarINCARICATO)
            '#FINEUPDATEPARAM
        End With
        Try

            connCRM_ATTIVITA.Open()
            MyCommand.ExecuteNonQuery()
            connCRM_ATTIVITA.Close()

        Catch ex As Exception
            ' Errors end in a message box and are swallowed, so the caller cannot tell whether the
            ' save succeeded.
            MessageBox.Show(ex.Message.ToString(), "Error Messag")
        Finally
            connCRM_ATTIVITA.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Compares the loaded ID with the requested one. Locate(42) with no such row leaves mvarID at
    ''' 0, so it returns False on a cleared object. Locate(0) on a miss returns True, because both
    ''' values are 0.
    ''' </summary>
    Friend Function Locate(ByVal vId As Long) As Boolean
        ConnettiDati(vId)
        If mvarID = vId Then
            CurrentId = vId
            Locate = True
        Else
            CurrentId = 0
            Me.SvuotaCampi()
            mvarSelezionato = False
            Locate = False
        End If
    End Function

    Friend Function Inserisci(Optional ByVal Vid As Long = 0) As Long
        ' An ID of 0 means none was supplied, so one is drawn from xSys.GetNextTicket(0); any
        ' other value is used as given.
        If Vid = 0 Then Vid = xSys.GetNextTicket(0)
        Dim strSql As String = String.Empty
        strSql = "INSERT INTO " & mvarTableName.ToString & " " &
        "([ID], [ID_DASHBOARD], [DATA], [COMPLETATA], [TITOLO], [DESCRIZIONE], [SET_STATUS], [ID_STATUS], [INCARICATO]) " &
        " VALUES " &
        "(@colID, @colID_DASHBOARD, @colDATA, @colCOMPLETATA, @colTITOLO, @colDESCRIZIONE, @colSET_STATUS, @colID_STATUS, @colINCARICATO) "
        Dim MyCommand As New SqlCommand
        With MyCommand
            .Connection = connCRM_ATTIVITA
            .CommandType = CommandType.Text
            .CommandText = strSql
        End With
        With MyCommand.Parameters
            .AddWithValue("@colID", Vid)
            '#INIZIOINSERTPARAM
            .AddWithValue("@colID_DASHBOARD", mvarID_DASHBOARD)
            .AddWithValue("@colDATA", mvarDATA)
            .AddWithValue("@colCOMPLETATA", mvarCOMPLETATA)
            .AddWithValue("@colTITOLO", mvarTITOLO)
            .AddWithValue("@colDESCRIZIONE", mvarDESCRIZIONE)
            .AddWithValue("@colSET_STATUS", mvarSET_STATUS)
            .AddWithValue("@colID_STATUS", mvarID_STATUS)
            .AddWithValue("@colINCARICATO", mvarINCARICATO)
            '#FINEINSERTPARAM
        End With
        Try
            connCRM_ATTIVITA.Open()
            MyCommand.ExecuteNonQuery()
            connCRM_ATTIVITA.Close()
            ' The object takes the new ID only after a successful insert, so a following Registra
            ' updates this row; SELEZIONATO is left as it was.
            mvarID = Vid
            Inserisci = mvarID

        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString(), "Error Message")
            ' A return of 0 signals failure, and mvarID keeps its previous value.
            Inserisci = 0
        Finally
            connCRM_ATTIVITA.Close()
        End Try
    End Function

    ''' <summary>
    ''' Deletes by the ID passed in, not by the loaded record's ID, then clears the fields; an ID of
    ''' 0 does nothing.
    ''' </summary>
    Public Sub Elimina(ByVal xid As Long)
        CurrentId = xid
        If CurrentId <> 0 Then
            EliminaRecord(mvarTableName, CurrentId)
            SvuotaCampi()
        End If
    End Sub

End Class

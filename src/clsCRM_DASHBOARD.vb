' Holds one row of the CRM_DASHBOARD table in private fields behind read/write properties.
' ConnettiDati or Locate fills them from the row with a given ID, Registra writes them back to
' that ID, and Inserisci adds a new row. SvuotaCampi resets all fields and runs at the start of
' every load, so SELEZIONATO tells a real record from an empty one.
Imports System.Data.SqlDataReader
Imports System.Data.SqlClient
Imports System.Data.SqlClient.SqlConnection

Public Class clsCRM_DASHBOARD

    Private mvarTableName As String = "CRM_DASHBOARD"
    Private CurrentId As Long = 0
    ''' <summary>
    ''' One connection per instance, opened and closed around each command by ConnettiDati, Registra
    ''' and Inserisci.
    ''' </summary>
    Private connCRM_DASHBOARD As New SqlConnection(FileConfig)

    Private mvarSelezionato As Boolean = False
    '#INIZIOCAMPI
    Private mvarID As Long = 0
    Private mvarSTATUS As Long = 0
    ''' <summary>
    ''' Dates here default to 2000-01-01, not 1900-01-01 as in the other two classes. SvuotaCampi
    ''' restores the same value, and Inserisci writes it if a date was never set.
    ''' </summary>
    Private mvarDATA As Date = New Date(2000, 1, 1)
    Private mvarDATA_SCADENZA As Date = New Date(2000, 1, 1)
    Private mvarAZIENDA_COMMERCIALE As Boolean = False
    Private mvarNOTE As String = ""
    '#FINECAMPI


    Public Sub ConnettiDati(ByVal vData As Long)
        Dim cmd As New SqlCommand("Select * from " + mvarTableName + " where id=" + vData.ToString, connCRM_DASHBOARD)
        Dim reader As SqlDataReader

        ' A missing row leaves every field at its default and SELEZIONATO False.
        SvuotaCampi()
        connCRM_DASHBOARD.Open()
        reader = cmd.ExecuteReader(CommandBehavior.SingleRow)

        Using reader
            Try
                While reader.Read()
                    '#INIZIOREAD
                    mvarID = reader("ID")
                    ' A NULL column keeps the default set by SvuotaCampi, so a NULL STATUS reads
                    ' as 0 and a NULL DATA_SCADENZA reads as 2000-01-01; ID is read without that
                    ' check.
                    If Not IsDBNull(reader("STATUS")) Then mvarSTATUS = reader("STATUS")
                    If Not IsDBNull(reader("DATA")) Then mvarDATA = reader("DATA")
                    If Not IsDBNull(reader("DATA_SCADENZA")) Then mvarDATA_SCADENZA = reader("DATA_SCADENZA")
                    If Not IsDBNull(reader("AZIENDA_COMMERCIALE")) Then mvarAZIENDA_COMMERCIALE = reader("AZIENDA_COMMERCIALE")
                    If Not IsDBNull(reader("NOTE")) Then mvarNOTE = reader("NOTE")

                    mvarSelezionato = True

                    '#FINEREAD

                End While
            Catch ex As Exception
                ' Read errors clear any partly copied values and are not rethrown; errors from
                ' Open or ExecuteReader are not caught here.
                Me.SvuotaCampi()
                mvarSelezionato = False
            End Try

        End Using
        connCRM_DASHBOARD.Close()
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

    Public Property STATUS As Long
        Get
            Return mvarSTATUS
        End Get
        Set(ByVal value As Long)
            mvarSTATUS = value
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

    Public Property DATA_SCADENZA As Date
        Get
            Return mvarDATA_SCADENZA
        End Get
        Set(ByVal value As Date)
            mvarDATA_SCADENZA = value
        End Set
    End Property

    Public Property AZIENDA_COMMERCIALE As Boolean
        Get
            Return mvarAZIENDA_COMMERCIALE
        End Get
        Set(ByVal value As Boolean)
            mvarAZIENDA_COMMERCIALE = value
        End Set
    End Property

    Public Property NOTE As String
        Get
            Return mvarNOTE
        End Get
        Set(ByVal value As String)
            mvarNOTE = value
        End Set
    End Property

    '#FINEGETSET

    Public Sub SvuotaCampi()
        '#INIZIOSVUOTA
        mvarID = 0
        mvarSTATUS = 0
        mvarDATA = New Date(2000, 1, 1)
        mvarDATA_SCADENZA = New Date(2000, 1, 1)
        mvarAZIENDA_COMMERCIALE = False
        mvarNOTE = ""
        '#FINESVUOTA
        mvarSelezionato = False
    End Sub

    Public Sub Registra()
        Dim strSql As String = String.Empty
        ' Targets the row whose ID equals mvarID. With mvarID 0 or an unknown ID the UPDATE
        ' matches nothing, and because the row count is ignored, nothing is reported.
        strSql = "UPDATE  " & mvarTableName.ToString & " " &
        "SET " &
        "STATUS=@colSTATUS, " &
        "DATA=@colDATA, " &
        "DATA_SCADENZA=@colDATA_SCADENZA, " &
        "AZIENDA_COMMERCIALE=@colAZIENDA_COMMERCIALE, " &
        "NOTE=@colNOTE " &
                "WHERE ID=" + mvarID.ToString
        Dim MyCommand As New SqlCommand
        With MyCommand
            .Connection = connCRM_DASHBOARD
            .CommandType = CommandType.Text
            .CommandText = strSql
        End With
        With MyCommand.Parameters
            '#INIZIOUPDATEPARAM
            .AddWithValue("@colSTATUS", mvarSTATUS)
            .AddWithValue("@colDATA", mvarDATA)
            .AddWithValue("@colDATA_SCADENZA", mvarDATA_SCADENZA)
            .AddWithValue("@colAZIENDA_COMMERCIALE", mvarAZIENDA_COMMERCIALE)
            .AddWithValue("@colNOTE", mvarNOTE)
            '#FINEUPDATEPARAM
        End With
        Try

            connCRM_DASHBOARD.Open()
            MyCommand.ExecuteNonQuery()
            connCRM_DASHBOARD.Close()

        Catch ex As Exception
            ' Errors are shown and swallowed; the Finally closes the connection on both paths.
            MessageBox.Show(ex.Message.ToString(), "Error Messag")
        Finally
            connCRM_DASHBOARD.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Succeeds only when the loaded ID equals the requested one. Locate(7) with no row 7 finds
    ''' mvarID 0 and returns False, while Locate(0) on a miss returns True because both values are
    ''' 0.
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
        ' Zero means no ID was supplied, so xSys.GetNextTicket(0) provides one.
        If Vid = 0 Then Vid = xSys.GetNextTicket(0)
        Dim strSql As String = String.Empty
        strSql = "INSERT INTO " & mvarTableName.ToString & " " &
        "([ID], [STATUS], [DATA], [DATA_SCADENZA], [AZIENDA_COMMERCIALE], [NOTE]) " &
        " VALUES " &
        "(@colID, @colSTATUS, @colDATA, @colDATA_SCADENZA, @colAZIENDA_COMMERCIALE, @colNOTE) "
        Dim MyCommand As New SqlCommand
        With MyCommand
            .Connection = connCRM_DASHBOARD
            .CommandType = CommandType.Text
            .CommandText = strSql
        End With
        With MyCommand.Parameters
            .AddWithValue("@colID", Vid)
            '#INIZIOINSERTPARAM
            .AddWithValue("@colSTATUS", mvarSTATUS)
            .AddWithValue("@colDATA", mvarDATA)
            .AddWithValue("@colDATA_SCADENZA", mvarDATA_SCADENZA)
            .AddWithValue("@colAZIENDA_COMMERCIALE", mvarAZIENDA_COMMERCIALE)
            .AddWithValue("@colNOTE", mvarNOTE)
            '#FINEINSERTPARAM
        End With
        Try
            connCRM_DASHBOARD.Open()
            MyCommand.ExecuteNonQuery()
            connCRM_DASHBOARD.Close()
            ' The new ID is adopted only after success; on failure the function returns 0 and
            ' mvarID is unchanged.
            mvarID = Vid
            Inserisci = mvarID

        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString(), "Error Message")
            Inserisci = 0
        Finally
            connCRM_DASHBOARD.Close()
        End Try
    End Function

    ''' <summary>
    ''' Deletes by the given ID through EliminaRecord and clears the fields; 0 skips the delete.
    ''' </summary>
    Public Sub Elimina(ByVal xid As Long)
        CurrentId = xid
        If CurrentId <> 0 Then
            EliminaRecord(mvarTableName, CurrentId)
            SvuotaCampi()
        End If
    End Sub

End Class

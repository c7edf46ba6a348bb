' Holds one row of the CRM_DIARIO table in private fields behind read/write properties.
' ConnettiDati or Locate loads a row by ID, Registra updates the row matching the current ID, and
' Inserisci adds a row under a supplied or newly drawn ID. Its load differs from the other two
' classes in one way: the connection is closed in a Finally even when opening or querying fails.
Imports System.Data.SqlDataReader
Imports System.Data.SqlClient
Imports System.Data.SqlClient.SqlConnection

Public Class clsCRM_DIARIO

    Private mvarTableName As String = "CRM_DIARIO"
    Private CurrentId As Long = 0
    ''' <summary>
    ''' One connection per instance; each command opens it and closes it again before returning.
    ''' </summary>
    Private connCRM_DIARIO As New SqlConnection(FileConfig)

    Private mvarSelezionato As Boolean = False
    '#INIZIOCAMPI
    Private mvarID As Long = 0
    Private mvarID_DASHBOARD As Long = 0
    ''' <summary>
    ''' The 1900-01-01 default is restored by SvuotaCampi and kept when the DATA column is NULL.
    ''' </summary>
    Private mvarDATA As Date = New Date(1900, 1, 1)
    Private mvarID_TIPOLOGIA As Long = 0
    Private mvarDESCRIZIONE As String = ""
    '#FINECAMPI


    Public Sub ConnettiDati(ByVal vData As Long)
        Dim cmd As New SqlCommand("Select * from " + mvarTableName + " where id=" + vData.ToString, connCRM_DIARIO)
        Dim reader As SqlDataReader

        ' A missing row leaves ID 0, default values and SELEZIONATO False.
        SvuotaCampi()
        ' This outer Try/Finally closes the connection even when Open or ExecuteReader throws. It
        ' has no Catch, so that exception still reaches the caller.
        Try
        connCRM_DIARIO.Open()
        reader = cmd.ExecuteReader(CommandBehavior.SingleRow)

        Using reader
            Try
                While reader.Read()
                    '#INIZIOREAD
                    mvarID = reader("ID")
                    ' NULL columns keep their cleared defaults, such as 0 for ID_TIPOLOGIA and an
                    ' empty DESCRIZIONE; ID is read without a NULL check.
                    If Not IsDBNull(reader("ID_DASHBOARD")) Then mvarID_DASHBOARD = reader("ID_DASHBOARD")
                    If Not IsDBNull(reader("DATA")) Then mvarDATA = reader("DATA")
                    If Not IsDBNull(reader("ID_TIPOLOGIA")) Then mvarID_TIPOLOGIA = reader("ID_TIPOLOGIA")
                    If Not IsDBNull(reader("DESCRIZIONE")) Then mvarDESCRIZIONE = reader("DESCRIZIONE")

                    mvarSelezionato = True

                    '#FINEREAD

                End While
            Catch ex As Exception
                ' A read error discards partly copied values and is not rethrown.
                Me.SvuotaCampi()
                mvarSelezionato = False
            End Try

        End Using
        Finally
        connCRM_DIARIO.Close()
        End Try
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

    Public Property ID_TIPOLOGIA As Long
        Get
            Return mvarID_TIPOLOGIA
        End Get
        Set(ByVal value As Long)
            mvarID_TIPOLOGIA = value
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

    '#FINEGETSET

    Public Sub SvuotaCampi()
        '#INIZIOSVUOTA
        mvarID = 0
        mvarID_DASHBOARD = 0
        mvarDATA = New Date(1900, 1, 1)
        mvarID_TIPOLOGIA = 0
        mvarDESCRIZIONE = ""
        '#FINESVUOTA
        mvarSelezionato = False
    End Sub

    Public Sub Registra()
        Dim strSql As String = String.Empty
        ' Updates the row whose ID equals mvarID; an ID with no row changes nothing, and the
        ' ignored row count means nothing is reported.
        strSql = "UPDATE  " & mvarTableName.ToString & " " &
        "SET " &
        "ID_DASHBOARD=@colID_DASHBOARD, " &
        "DATA=@colDATA, " &
        "ID_TIPOLOGIA=@colID_TIPOLOGIA, " &
        "DESCRIZIONE=@colDESCRIZIONE " &
                "WHERE ID=" + mvarID.ToString
        Dim MyCommand As New SqlCommand
        With MyCommand
            .Connection = connCRM_DIARIO
            .CommandType = CommandType.Text
            .CommandText = strSql
        End With
        With MyCommand.Parameters
            '#INIZIOUPDATEPARAM
            .AddWithValue("@colID_DASHBOARD", mvarID_DASHBOARD)
            .AddWithValue("@colDATA", mvarDATA)
            .AddWithValue("@colID_TIPOLOGIA", mvarID_TIPOLOGIA)
            .AddWithValue("@colDESCRIZIONE", mvarDESCRIZIONE)
            '#FINEUPDATEPARAM
        End With
        Try

            connCRM_DIARIO.Open()
            MyCommand.ExecuteNonQuery()
            connCRM_DIARIO.Close()

        Catch ex As Exception
            ' Errors are shown in a message box and swallowed; the Finally still closes the
            ' connection.
            MessageBox.Show(ex.Message.ToString(), "Error Messag")
        Finally
            connCRM_DIARIO.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only if the loaded ID matches. Locate(5) with no row 5 returns False on a
    ''' cleared object, while Locate(0) on a miss returns True because both values are 0.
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
        ' Zero means no ID was supplied, so one comes from xSys.GetNextTicket(0).
        If Vid = 0 Then Vid = xSys.GetNextTicket(0)
        Dim strSql As String = String.Empty
        strSql = "INSERT INTO " & mvarTableName.ToString & " " &
        "([ID], [ID_DASHBOARD], [DATA], [ID_TIPOLOGIA], [DESCRIZIONE]) " &
        " VALUES " &
        "(@colID, @colID_DASHBOARD, @colDATA, @colID_TIPOLOGIA, @colDESCRIZIONE) "
        Dim MyCommand As New SqlCommand
        With MyCommand
            .Connection = connCRM_DIARIO
            .CommandType = CommandType.Text
            .CommandText = strSql
        End With
        With MyCommand.Parameters
            .AddWithValue("@colID", Vid)
            '#INIZIOINSERTPARAM
            .AddWithValue("@colID_DASHBOARD", mvarID_DASHBOARD)
            .AddWithValue("@colDATA", mvarDATA)
            .AddWithValue("@colID_TIPOLOGIA", mvarID_TIPOLOGIA)
            .AddWithValue("@colDESCRIZIONE", mvarDESCRIZIONE)
            '#FINEINSERTPARAM
        End With
        Try
            connCRM_DIARIO.Open()
            MyCommand.ExecuteNonQuery()
            connCRM_DIARIO.Close()
            ' The object takes the new ID only after a successful insert; a failed insert returns
            ' 0 and leaves mvarID unchanged.
            mvarID = Vid
            Inserisci = mvarID

        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString(), "Error Message")
            Inserisci = 0
        Finally
            connCRM_DIARIO.Close()
        End Try
    End Function

    ''' <summary>
    ''' Deletes by the ID passed in through EliminaRecord, then clears the fields; 0 does nothing.
    ''' </summary>
    Public Sub Elimina(ByVal xid As Long)
        CurrentId = xid
        If CurrentId <> 0 Then
            EliminaRecord(mvarTableName, CurrentId)
            SvuotaCampi()
        End If
    End Sub

End Class

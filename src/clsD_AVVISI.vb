' Keeps one row of the D_AVVISI table in private fields and moves it between the database and
' callers. ConnettiDati or Locate load a row by ID after clearing the fields, callers read and
' change the values through the properties, and Registra, Inserisci and Elimina write them back by
' update, insert or delete. All methods share one SqlConnection built from FileConfig, which each
' call opens and closes around its own command. SELEZIONATO tells whether the last load read a
' row.
Imports System.Data.SqlClient


Public Class clsD_AVVISI
    Private mvarTableName As String = "D_AVVISI"
    ''' <summary>
    ''' Set by Locate to the ID it found, or to 0 when no row matches, and by Elimina to the ID
    ''' passed in.
    ''' </summary>
    Private CurrentId As Long = 0
    ''' <summary>
    ''' One connection per instance, closed between calls, so every method must open it before
    ''' running its command.
    ''' </summary>
    Dim connD_AVVISI As New SqlConnection(FileConfig)
    Public Sub ConnettiDati(ByVal vData As Long)

        Dim objComm As SqlCommand = New SqlCommand("Select * from " & mvarTableName & " where id=" & vData.ToString, connD_AVVISI)

        ' Clearing first means that when no row matches, the fields stay at zero and SELEZIONATO
        ' stays False.
        SvuotaCampi()
        connD_AVVISI.Open()
        Try
        ' SingleRow asks the provider for at most one row, so the loop is expected to run once or
        ' not at all.
        Using objdr As SqlDataReader = objComm.ExecuteReader(CommandBehavior.SingleRow)
            Try
                Do While objdr.Read()
                    mvarID = objdr.Item("ID")
                    ' A NULL column is skipped and keeps the zero set by SvuotaCampi.
                    If Not IsDBNull(objdr.Item("ID_FASCICOLO")) Then
                        mvarID_FASCICOLO = objdr.Item("ID_FASCICOLO")
                    End If
                    If Not IsDBNull(objdr.Item("ID_SEZIONE")) Then
                        mvarID_SEZIONE = objdr.Item("ID_SEZIONE")
                    End If
                    If Not IsDBNull(objdr.Item("ID_GRUPPO")) Then
                        mvarID_GRUPPO = objdr.Item("ID_GRUPPO")
                    End If
                    If Not IsDBNull(objdr.Item("TIPO")) Then
                        mvarTIPO = objdr.Item("TIPO")
                    End If

                    ' Set only once a row has actually been read.
                    mvarSelezionato = True
                Loop

            Catch ex As Exception
                ' A failure while reading drops the values of the half-read row, so the instance
                ' goes back to the empty state.
                SvuotaCampi()
                mvarSelezionato = False
            End Try
        End Using
        Finally
            ' The connection is closed even if ExecuteReader throws, and that error still reaches
            ' the caller because only the inner Try catches.
            connD_AVVISI.Close()
        End Try

    End Sub
#Region "CAMPI"


    Private mvarSelezionato As Boolean = False
    Private mvarID As Long = 0
    Private mvarID_FASCICOLO As Long = 0
    Private mvarID_SEZIONE As Long = 0
    Private mvarID_GRUPPO As Long = 0
    Private mvarTIPO As Integer = 0

    Public ReadOnly Property SELEZIONATO() As Boolean
        Get
            SELEZIONATO = mvarSelezionato
        End Get
    End Property

    Public Property ID() As Long
        Get
            ID = mvarID
        End Get
        Set(ByVal value As Long)
            mvarID = value
        End Set
    End Property

    Public Property ID_FASCICOLO() As Long
        Get
            ID_FASCICOLO = mvarID_FASCICOLO
        End Get
        Set(ByVal value As Long)
            mvarID_FASCICOLO = value
        End Set
    End Property

    Public Property ID_SEZIONE() As Long
        Get
            ID_SEZIONE = mvarID_SEZIONE
        End Get
        Set(ByVal value As Long)
            mvarID_SEZIONE = value
        End Set
    End Property

    Public Property ID_GRUPPO() As Long
        Get
            ID_GRUPPO = mvarID_GRUPPO
        End Get
        Set(ByVal value As Long)
            mvarID_GRUPPO = value
        End Set
    End Property

    Public Property TIPO() As Integer
        Get
            TIPO = mvarTIPO
        End Get
        Set(ByVal value As Integer)
            mvarTIPO = value
        End Set
    End Property

    ''' <summary>
    ''' Zero in every field plus SELEZIONATO False is the "no record" state that ConnettiDati,
    ''' Locate and Elimina rely on.
    ''' </summary>
    Public Sub SvuotaCampi()
        mvarID = 0
        mvarID_FASCICOLO = 0
        mvarID_SEZIONE = 0
        mvarID_GRUPPO = 0
        mvarTIPO = 0
        mvarSelezionato = False
    End Sub

#End Region

    ''' <summary>
    ''' Writes the current field values to the row whose ID is mvarID. Errors are shown in a message
    ''' box and not rethrown, so the caller cannot tell whether the update succeeded.
    ''' </summary>
    Public Sub Registra()

        Dim txtsql As String = String.Empty
        txtsql = txtsql & "UPDATE  " & mvarTableName.ToString & " SET " & _
                         "ID_FASCICOLO=@colID_FASCICOLO, " & _
                        "ID_SEZIONE=@colID_SEZIONE, " & _
                        "ID_GRUPPO=@colID_GRUPPO, " & _
                        "TIPO=@colTIPO" & _
                        " WHERE ID=" & mvarID.ToString

        Dim cmdUPD As New SqlCommand
        cmdUPD.Connection = connD_AVVISI
        cmdUPD.CommandType = CommandType.Text
        cmdUPD.CommandText = txtsql

        With cmdUPD
            .Parameters.AddWithValue("@colID_FASCICOLO", mvarID_FASCICOLO)
            .Parameters.AddWithValue("@colID_SEZIONE", mvarID_SEZIONE)
            .Parameters.AddWithValue("@colID_GRUPPO", mvarID_GRUPPO)
            .Parameters.AddWithValue("@colTIPO", mvarTIPO)
        End With

        Try
            connD_AVVISI.Open()
            cmdUPD.ExecuteNonQuery()
            connD_AVVISI.Close()
        Catch ex As Exception
            connD_AVVISI.Close()
            System.Windows.Forms.MessageBox.Show(ex.Message.ToString, "Error Message")
        End Try

    End Sub


    Friend Function Locate(ByVal vId As Long) As Boolean
        ConnettiDati(vId)
        ' For example, Locate(42) with no matching row leaves mvarID at 0 from SvuotaCampi, and
        ' since 0 differs from 42 it returns False.
        If mvarID = vId Then
            CurrentId = vId
            Return True
        Else
            CurrentId = 0
            SvuotaCampi()
            mvarSelezionato = False
            Return False
        End If
    End Function

    Friend Function Inserisci(Optional ByVal Vid As Long = 0) As Long

        ' A Vid of 0 takes a new ID from xSys.GetNextTicket(0); a caller can pass its own ID
        ' instead.
        If Vid = 0 Then Vid = xSys.GetNextTicket(0)
        Dim txtsql As String = String.Empty
        txtsql = txtsql & "INSERT INTO " & mvarTableName.ToString & " ([ID], [ID_FASCICOLO], [ID_SEZIONE], [ID_GRUPPO], [TIPO]) "
        txtsql = txtsql & " VALUES (@colID, @colID_FASCICOLO, @colID_SEZIONE, @colID_GRUPPO, @colTIPO) "

        Dim cmdUPD As New SqlCommand
        cmdUPD.Connection = connD_AVVISI
        cmdUPD.CommandType = CommandType.Text
        cmdUPD.CommandText = txtsql

        With cmdUPD
            .Parameters.AddWithValue("@colID", Vid)
            .Parameters.AddWithValue("@colID_FASCICOLO", mvarID_FASCICOLO)
            .Parameters.AddWithValue("@colID_SEZIONE", mvarID_SEZIONE)
            .Parameters.AddWithValue("@colID_GRUPPO", mvarID_GRUPPO)
            .Parameters.AddWithValue("@colTIPO", mvarTIPO)
        End With


        Try
            connD_AVVISI.Open()
            cmdUPD.ExecuteNonQuery()
            connD_AVVISI.Close()
            ' The new ID is adopted only after the insert succeeds, so a later Registra targets
            ' this row; the failure path returns 0.
            mvarID = Vid
            Return mvarID
        Catch ex As Exception
            connD_AVVISI.Close()
            System.Windows.Forms.MessageBox.Show(ex.Message.ToString, "Error Message")
            Return 0
        End Try

    End Function

    Public Sub Elimina(ByVal xid As Long)
        CurrentId = xid

        ' An ID of 0 deletes nothing; otherwise the row is removed through EliminaRecord and the
        ' fields are cleared.
        If CurrentId <> 0 Then
            EliminaRecord(mvarTableName, CurrentId)
            Call SvuotaCampi()
        End If
    End Sub

End Class

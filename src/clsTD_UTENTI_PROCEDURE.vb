' Maps one row of the TD_UTENTI_PROCEDURE table (columns ID, ID_AZIENDA, ID_UTENTE, ID_PROCEDURA,
' ABILITATO) onto private fields exposed as properties. ConnettiDati and Locate load a row by ID
' into the fields, Registra writes the fields back to the row whose ID is in mvarID, Inserisci
' writes them as a new row, and Elimina passes the table name and an id to EliminaRecord. Every
' database method uses the one shared connection, opening it and closing it in Finally within the
' call, so calls must not overlap on one instance.
Imports System.Data.SqlClient
Public Class clsTD_UTENTI_PROCEDURE
    Private mvarTableName As String = "TD_UTENTI_PROCEDURE"
    ''' <summary>
    ''' Set by Locate (found id or 0) and by Elimina; otherwise only read by Elimina's zero check.
    ''' </summary>
    Dim CurrentId As Long = 0
    Private connTD_UTENTI_PROCEDURE As SqlConnection = New SqlConnection(FileConfig)

    ''' <summary>
    ''' True only after ConnettiDati has read a row; SvuotaCampi and a failed read reset it.
    ''' </summary>
    Private mvarSelezionato As Boolean = False
    Private mvarID As Long = 0
    Private mvarID_AZIENDA As Long = 0
    Private mvarID_UTENTE As Long = 0
    Private mvarID_PROCEDURA As Long = 0
    Private mvarABILITATO As Boolean = False

    Public Sub ConnettiDati(vData As Long)
        ' CommandBehavior.SingleRow below keeps the result to at most one row, and clearing the
        ' fields first means a missing id leaves every field at zero and SELEZIONATO False.
        Dim command As SqlCommand = New SqlCommand("Select * from " & mvarTableName & " where id=" & vData.ToString(), connTD_UTENTI_PROCEDURE)
        SvuotaCampi()
        connTD_UTENTI_PROCEDURE.Open()
        Try

        Using callBackReader As SqlDataReader = command.ExecuteReader(CommandBehavior.SingleRow)
            Try

                ' Runs at most once; with no matching row the loop body never executes and the
                ' cleared values stand.
                While callBackReader.Read()
                    mvarID = callBackReader("ID")
                    mvarID_AZIENDA = callBackReader("ID_AZIENDA")
                    mvarID_UTENTE = callBackReader("ID_UTENTE")
                    mvarID_PROCEDURA = callBackReader("ID_PROCEDURA")
                    mvarABILITATO = callBackReader("ABILITATO")
                    mvarSelezionato = True
                End While
            Catch ex As Exception
                ' A conversion failure partway through the row (for example a NULL column cast to
                ' Long) would leave some fields loaded, so all are reset.
                SvuotaCampi()
                mvarSelezionato = False
            End Try

        End Using

        Finally
            connTD_UTENTI_PROCEDURE.Close()
        End Try

    End Sub

    Public ReadOnly Property SELEZIONATO() As Boolean

        Get
            Return mvarSelezionato
        End Get
    End Property
    Public Property ID() As Long

        Get
            ID = mvarID
        End Get
        Set(ByVal Value As Long)
            mvarID = Value
        End Set
    End Property
    Public Property ID_AZIENDA() As Long

        Get
            ID_AZIENDA = mvarID_AZIENDA
        End Get
        Set(ByVal Value As Long)
            mvarID_AZIENDA = Value
        End Set
    End Property
    Public Property ID_UTENTE() As Long

        Get
            ID_UTENTE = mvarID_UTENTE

        End Get

        Set(ByVal Value As Long)

            mvarID_UTENTE = Value

        End Set

    End Property

    Public Property ID_PROCEDURA() As Long

        Get
            ID_PROCEDURA = mvarID_PROCEDURA

        End Get

        Set(ByVal Value As Long)

            mvarID_PROCEDURA = Value

        End Set

    End Property

    Public Property ABILITATO() As Boolean

        Get
            ABILITATO = mvarABILITATO
        End Get
        Set(ByVal Value As Boolean)
            mvarABILITATO = Value
        End Set
    End Property

    Sub SvuotaCampi()
        mvarID = 0
        mvarID_AZIENDA = 0
        mvarID_UTENTE = 0
        mvarID_PROCEDURA = 0
        ' Assigning 0 to a Boolean stores False.
        mvarABILITATO = 0
        mvarSelezionato = False
    End Sub

    Public Sub Registra()
        Dim mySQL As String = String.Empty

        ' The target row is whatever ID sits in mvarID at call time, so Locate, ConnettiDati or
        ' Inserisci should have set it first.
        mySQL = "UPDATE  " & mvarTableName.ToString() & " SET ID_AZIENDA=@colID_AZIENDA, ID_UTENTE=@colID_UTENTE, ID_PROCEDURA=@colID_PROCEDURA, ABILITATO=@colABILITATO WHERE ID=" & mvarID.ToString()

        Dim myCommand As SqlCommand = New SqlCommand()
        myCommand.Connection = connTD_UTENTI_PROCEDURE
        myCommand.CommandType = CommandType.Text
        myCommand.CommandText = mySQL

        With myCommand
            .Parameters.AddWithValue("@colID_AZIENDA", mvarID_AZIENDA)
            .Parameters.AddWithValue("@colID_UTENTE", mvarID_UTENTE)
            .Parameters.AddWithValue("@colID_PROCEDURA", mvarID_PROCEDURA)
            .Parameters.AddWithValue("@colABILITATO", mvarABILITATO)

            Try

                connTD_UTENTI_PROCEDURE.Open()
                myCommand.ExecuteNonQuery()
                connTD_UTENTI_PROCEDURE.Close()

            Catch ex As Exception

                ' The error is shown and swallowed, so the caller gets no signal that the update
                ' failed.
                System.Windows.Forms.MessageBox.Show(ex.Message.ToString(), "Error Messag")
            Finally
                connTD_UTENTI_PROCEDURE.Close()
            End Try
        End With

    End Sub
    Friend Function Locate(vId As Long) As Boolean
        ConnettiDati(vId)
        ' Example: Locate(57) with no such row leaves mvarID at 0 after the clear, 0 differs from
        ' 57, so CurrentId becomes 0 and the result is False.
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

    Friend Function Inserisci(Optional Vid As Long = 0) As Long

        If Vid = 0 Then
            ' A zero id means none was supplied, so one is taken from xSys.GetNextTicket(0).
            Vid = Variabili.xSys.GetNextTicket(0)
        End If
        Dim mySQL As String = String.Empty

        mySQL = "INSERT INTO " & mvarTableName.ToString & " ([ID], [ID_AZIENDA], [ID_UTENTE], [ID_PROCEDURA], [ABILITATO]) "
        mySQL = mySQL & " VALUES (@colID, @colID_AZIENDA, @colID_UTENTE, @colID_PROCEDURA, @colABILITATO) "

        Dim myCommand As SqlCommand = New SqlCommand()
        myCommand.Connection = connTD_UTENTI_PROCEDURE
        myCommand.CommandType = CommandType.Text
        myCommand.CommandText = mySQL

        With myCommand
            .Parameters.AddWithValue("@colID", Vid)
            .Parameters.AddWithValue("@colID_AZIENDA", mvarID_AZIENDA)
            .Parameters.AddWithValue("@colID_UTENTE", mvarID_UTENTE)
            .Parameters.AddWithValue("@colID_PROCEDURA", mvarID_PROCEDURA)
            .Parameters.AddWithValue("@colABILITATO", mvarABILITATO)

            Try
                connTD_UTENTI_PROCEDURE.Open()
                myCommand.ExecuteNonQuery()
                connTD_UTENTI_PROCEDURE.Close()
                ' mvarID changes only after the insert succeeds; on failure the method returns 0
                ' and the fields keep their previous ID.
                mvarID = Vid

                Inserisci = mvarID
            Catch ex As Exception
                System.Windows.Forms.MessageBox.Show(ex.Message.ToString(), "Error Message")
                Inserisci = 0
            Finally
                connTD_UTENTI_PROCEDURE.Close()
            End Try
        End With

    End Function

    Public Sub Elimina(xid As Long)

        ' An id of 0 skips the delete entirely; after a delete the fields are cleared but
        ' CurrentId keeps the deleted id.
        CurrentId = xid
        If CurrentId <> 0 Then
            EliminaRecord(mvarTableName, CurrentId)
            SvuotaCampi()
        End If

    End Sub

End Class

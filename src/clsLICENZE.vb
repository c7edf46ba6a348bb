' Holds one row of the LICENZE table in private fields exposed through properties, loading it by
' ID with ConnettiDati and writing it back with Registra (UPDATE) or Inserisci (INSERT). Locate
' and LocateIdCode find a row by ID or by IDCODE and leave it loaded for the other methods. Edit
' and Nuovo copy fields to and from a frmEditLicenza dialog before saving, and Seleziona loads the
' row picked in frmLicenze. Every query runs on the single connLICENZE connection, opened and
' closed around each command, and mvarSelezionato records whether the fields currently hold a
' loaded row. The Verifica functions answer checks against LICENZE and LICENZE_HWID.
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports DevExpress.XtraGrid.Views.Grid

Public Class clsLICENZE
    ''' <summary>
    ''' Used by ConnettiDati, Registra, Inserisci and Elimina; LocateIdCode, VerificaPostazione and
    ''' the LICENZE_HWID delete write their table names directly.
    ''' </summary>
    Private mvarTableName As String = "LICENZE"

    ''' <summary>
    ''' Set by Locate to the id found (or 0) and by Elimina to the id being removed; Elimina passes
    ''' it to EliminaRecord after Locate has run.
    ''' </summary>
    Private CurrentId As Long = 0
    ''' <summary>
    ''' One connection per instance; each method opens it and closes it again, so calls on the same
    ''' instance must not overlap, since opening an already open SqlConnection throws.
    ''' </summary>
    Private connLICENZE As New SqlClient.SqlConnection(FileConfig)
    ''' <summary>
    ''' True only after ConnettiDati has read a row; SvuotaCampi and failed lookups put it back to
    ''' False.
    ''' </summary>
    Private mvarSelezionato As Boolean = False
    Private mvarID As Long = 0
    Private mvarIDCODE As String = ""
    ''' <summary>
    ''' 1900-01-01 is the empty date, matching the value SvuotaCampi restores.
    ''' </summary>
    Private mvarSCADENZA As Date = CDate("1900-01-01")
    Private mvarSCADUTO As Boolean = False
    Private mvarUTENZA As String = ""
    Private mvarVERSIONE As String = ""
    Private mvarDATA As Date = CDate("1900-01-01")
    Private mvarAUTH_IDCODE As String = ""
    Private mvarAUTH_UTENZA As String = ""
    Private mvarACC_Q As Boolean = False
    Private mvarPROFESSIONISTA As Boolean = False
    Private mvarAZIENDE_MAX As Int16 = 0
    Private mvarAZIENDE_CNT As Int16 = 0
    Private mvarDATA_ORA As String = ""
    ''' <summary>
    ''' Clears the fields first, so when no row has this id the loop never runs and every field
    ''' keeps its default with SELEZIONATO False. SingleRow means at most one row is read. A failed
    ''' column conversion (for example a NULL in a non-string field) is caught and clears the fields
    ''' again, while errors from Open or ExecuteReader reach the caller.
    ''' </summary>
    Public Sub ConnettiDati(ByVal vData As Long)
        Dim sqlComm As SqlCommand = New SqlCommand("Select * from " & mvarTableName & " where id=" & vData.ToString, connLICENZE)

        SvuotaCampi()
        connLICENZE.Open()
        Using DR As SqlDataReader = sqlComm.ExecuteReader(CommandBehavior.SingleRow)
            Try
                While DR.Read
                    mvarID = DR("ID")
                    mvarIDCODE = DR("IDCODE")
                    mvarSCADENZA = DR("SCADENZA")
                    mvarSCADUTO = DR("SCADUTO")
                    mvarUTENZA = DR("UTENZA")
                    mvarVERSIONE = DR("VERSIONE")
                    mvarDATA = DR("DATA")
                    mvarAUTH_IDCODE = DR("AUTH_IDCODE")
                    mvarAUTH_UTENZA = DR("AUTH_UTENZA")
                    mvarACC_Q = DR("ACC_Q")
                    mvarPROFESSIONISTA = DR("PROFESSIONISTA")
                    mvarAZIENDE_MAX = DR("AZIENDE_MAX")
                    mvarAZIENDE_CNT = DR("AZIENDE_CNT")

                    ' DATA_ORA is read on its own so that a missing column or a NULL leaves it ""
                    ' without discarding the rest of the row.
                    Try
                        mvarDATA_ORA = DR("DATA_ORA")
                    Catch ex As Exception

                    End Try

                    mvarSelezionato = True
                End While
            Catch ex As Exception
                ' Clearing again drops the fields assigned before the failing column.
                SvuotaCampi()
                mvarSelezionato = False
            End Try
        End Using

        connLICENZE.Close()
    End Sub
    'Proprieta'
    Public ReadOnly Property SELEZIONATO() As Boolean
        Get
            Return mvarSelezionato
        End Get
    End Property
    Public Property ID() As Long
        Get
            Return mvarID
        End Get
        Set(ByVal Value As Long)
            mvarID = Value
        End Set
    End Property
    Public Property IDCODE() As String
        Get
            Return mvarIDCODE
        End Get
        Set(ByVal Value As String)
            mvarIDCODE = Value
        End Set
    End Property
    Public Property SCADENZA() As Date
        Get
            Return mvarSCADENZA
        End Get
        Set(ByVal Value As Date)
            mvarSCADENZA = Value
        End Set
    End Property
    Public Property SCADUTO() As Boolean
        Get
            Return mvarSCADUTO
        End Get
        Set(ByVal Value As Boolean)
            mvarSCADUTO = Value
        End Set
    End Property
    Public Property UTENZA() As String
        Get
            Return mvarUTENZA
        End Get
        Set(ByVal Value As String)
            mvarUTENZA = Value
        End Set
    End Property
    Public Property VERSIONE() As String
        Get
            Return mvarVERSIONE
        End Get
        Set(ByVal Value As String)
            mvarVERSIONE = Value
        End Set
    End Property
    Public Property DATA() As Date
        Get
            Return mvarDATA
        End Get
        Set(ByVal Value As Date)
            mvarDATA = Value
        End Set
    End Property
    Public Property AUTH_IDCODE() As String
        Get
            Return mvarAUTH_IDCODE
        End Get
        Set(ByVal Value As String)
            mvarAUTH_IDCODE = Value
        End Set
    End Property
    Public Property AUTH_UTENZA() As String
        Get
            Return mvarAUTH_UTENZA
        End Get
        Set(ByVal Value As String)
            mvarAUTH_UTENZA = Value
        End Set
    End Property
    Public Property ACC_Q() As Boolean
        Get
            Return mvarACC_Q
        End Get
        Set(ByVal Value As Boolean)
            mvarACC_Q = Value
        End Set
    End Property
    Public Property PROFESSIONISTA() As Boolean
        Get
            Return mvarPROFESSIONISTA
        End Get
        Set(ByVal Value As Boolean)
            mvarPROFESSIONISTA = Value
        End Set
    End Property
    Public Property AZIENDE_MAX() As Int16
        Get
            Return mvarAZIENDE_MAX
        End Get
        Set(ByVal Value As Int16)
            mvarAZIENDE_MAX = Value
        End Set
    End Property
    Public Property AZIENDE_CNT() As Int16
        Get
            Return mvarAZIENDE_CNT
        End Get
        Set(ByVal Value As Int16)
            mvarAZIENDE_CNT = Value
        End Set
    End Property
    Public Property DATA_ORA() As String
        Get
            Return mvarDATA_ORA
        End Get
        Set(ByVal Value As String)
            mvarDATA_ORA = Value
        End Set
    End Property
    ''' <summary>
    ''' Restores the declaration defaults and clears SELEZIONATO; CurrentId is left unchanged.
    ''' </summary>
    Public Sub SvuotaCampi()
        mvarID = 0
        mvarIDCODE = ""
        mvarSCADENZA = CDate("1900-01-01")
        mvarSCADUTO = False
        mvarUTENZA = ""
        mvarVERSIONE = ""
        mvarDATA = CDate("1900-01-01")
        mvarAUTH_IDCODE = ""
        mvarAUTH_UTENZA = ""
        mvarACC_Q = False
        mvarPROFESSIONISTA = False
        mvarAZIENDE_MAX = 0
        mvarAZIENDE_CNT = 0
        mvarDATA_ORA = ""

        mvarSelezionato = False
    End Sub
    ''' <summary>
    ''' Writes every field except ID back to the row whose ID equals mvarID, passing the values as
    ''' parameters. When mvarID matches no row the UPDATE changes nothing and no message appears.
    ''' Errors are shown in a message box and not rethrown.
    ''' </summary>
    Public Sub Registra()
        Dim sqlString As String = String.Empty

        sqlString = sqlString & "UPDATE  " & mvarTableName.ToString & " SET " &
                                "IDCODE=@colIDCODE, SCADENZA=@colSCADENZA, SCADUTO=@colSCADUTO, UTENZA=@colUTENZA, VERSIONE=@colVERSIONE, DATA=@colDATA, AUTH_IDCODE=@colAUTH_IDCODE, AUTH_UTENZA=@colAUTH_UTENZA, ACC_Q=@colACC_Q, PROFESSIONISTA=@colPROFESSIONISTA, AZIENDE_MAX=@colAZIENDE_MAX, AZIENDE_CNT=@colAZIENDE_CNT, DATA_ORA=@colDATA_ORA " &
                                "WHERE ID=" & mvarID.ToString


        Dim sqlcomm As New SqlCommand
        Dim vSql As SqlCommand

        vSql = sqlcomm

        sqlcomm.Connection = connLICENZE
        sqlcomm.CommandType = CommandType.Text
        sqlcomm.CommandText = sqlString

        With vSql
            .Parameters.AddWithValue("@colIDCODE", mvarIDCODE)
            .Parameters.AddWithValue("@colSCADENZA", mvarSCADENZA)
            .Parameters.AddWithValue("@colSCADUTO", mvarSCADUTO)
            .Parameters.AddWithValue("@colUTENZA", mvarUTENZA)
            .Parameters.AddWithValue("@colVERSIONE", mvarVERSIONE)
            .Parameters.AddWithValue("@colDATA", mvarDATA)
            .Parameters.AddWithValue("@colAUTH_IDCODE", mvarAUTH_IDCODE)
            .Parameters.AddWithValue("@colAUTH_UTENZA", mvarAUTH_UTENZA)
            .Parameters.AddWithValue("@colACC_Q", mvarACC_Q)
            .Parameters.AddWithValue("@colPROFESSIONISTA", mvarPROFESSIONISTA)
            .Parameters.AddWithValue("@colAZIENDE_MAX", mvarAZIENDE_MAX)
            .Parameters.AddWithValue("@colAZIENDE_CNT", mvarAZIENDE_CNT)
            .Parameters.AddWithValue("@colDATA_ORA", mvarDATA_ORA)
        End With

        Try
            connLICENZE.Open()
            sqlcomm.ExecuteNonQuery()
            connLICENZE.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Error Messag")
        End Try

    End Sub
    ''' <summary>
    ''' Success is judged by comparing the loaded mvarID with the requested id. ConnettiDati leaves
    ''' mvarID at 0 when nothing is found, so Locate(0) returns True with all fields empty.
    ''' </summary>
    Friend Function Locate(ByVal vId As Long) As Boolean
        ConnettiDati(vId)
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
    ''' <summary>
    ''' With Vid = 0 the id comes from xSys.GetNextTicket(0), and the ID column is always given
    ''' explicitly. The result is the ID read back after the insert, or 0 after a shown error.
    ''' </summary>
    Friend Function Inserisci(Optional ByVal Vid As Long = 0) As Long
        If Vid = 0 Then Vid = xSys.GetNextTicket(0)

        Dim sqlString As String = String.Empty

        sqlString = sqlString & "INSERT INTO " & mvarTableName.ToString & " ([ID], [IDCODE], [SCADENZA], [SCADUTO], [UTENZA], [VERSIONE], [DATA], [AUTH_IDCODE], [AUTH_UTENZA], [ACC_Q], [PROFESSIONISTA], [AZIENDE_MAX], [AZIENDE_CNT], [DATA_ORA]) "
        sqlString = sqlString & " VALUES (@colID, @colIDCODE, @colSCADENZA, @colSCADUTO, @colUTENZA, @colVERSIONE, @colDATA, @colAUTH_IDCODE, @colAUTH_UTENZA, @colACC_Q, @colPROFESSIONISTA, @colAZIENDE_MAX, @colAZIENDE_CNT, @colDATA_ORA) "

        Dim sqlcomm As New SqlCommand
        Dim vSql As SqlCommand

        vSql = sqlcomm

        sqlcomm.Connection = connLICENZE
        sqlcomm.CommandType = CommandType.Text
        sqlcomm.CommandText = sqlString

        With vSql
            .Parameters.AddWithValue("@colID", Vid)
            .Parameters.AddWithValue("@colIDCODE", mvarIDCODE)
            .Parameters.AddWithValue("@colSCADENZA", mvarSCADENZA)
            .Parameters.AddWithValue("@colSCADUTO", mvarSCADUTO)
            .Parameters.AddWithValue("@colUTENZA", mvarUTENZA)
            .Parameters.AddWithValue("@colVERSIONE", mvarVERSIONE)
            .Parameters.AddWithValue("@colDATA", mvarDATA)
            .Parameters.AddWithValue("@colAUTH_IDCODE", mvarAUTH_IDCODE)
            .Parameters.AddWithValue("@colAUTH_UTENZA", mvarAUTH_UTENZA)
            .Parameters.AddWithValue("@colACC_Q", mvarACC_Q)
            .Parameters.AddWithValue("@colPROFESSIONISTA", mvarPROFESSIONISTA)
            .Parameters.AddWithValue("@colAZIENDE_MAX", mvarAZIENDE_MAX)
            .Parameters.AddWithValue("@colAZIENDE_CNT", mvarAZIENDE_CNT)
            .Parameters.AddWithValue("@colDATA_ORA", mvarDATA_ORA)
        End With

        Try
            connLICENZE.Open()
            sqlcomm.ExecuteNonQuery()
            connLICENZE.Close()
            ' Reloading makes the fields match the stored row and sets SELEZIONATO, so the
            ' returned mvarID confirms that the row can be read back.
            ConnettiDati(Vid)
            Inserisci = mvarID

        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Error Message")
            Inserisci = 0
        End Try

    End Function
    ''' <summary>
    ''' Does nothing for id 0. Locate loads the row first so that its IDCODE can remove the matching
    ''' LICENZE_HWID rows before the LICENZE row goes. If xid is not found, Locate resets CurrentId
    ''' to 0 and IDCODE to "", and those are the values the two deletes then use.
    ''' </summary>
    Public Sub Elimina(ByVal xid As Long)
        CurrentId = xid

        If CurrentId <> 0 Then
            Locate(xid)
            EseguiSql("DELETE From LICENZE_HWID WHERE IDCODE='" & Replace(mvarIDCODE, "'", "''") & "'")
            EliminaRecord(mvarTableName, CurrentId)
            SvuotaCampi()
        End If
    End Sub
    ''' <summary>
    ''' The dialog signals confirmation by setting its Tag to "C", and only then is the chosen id
    ''' loaded; any other outcome leaves the fields as they were but clears SELEZIONATO.
    ''' </summary>
    Public Sub Seleziona(Optional vIdPrecedente As Long = 0)
        Dim frmSel As New frmLicenze

        frmSel.ShowDialog()
        If frmSel.Tag Is "C" Then
            ConnettiDati(frmSel.Id())
        Else
            mvarSelezionato = False
        End If
    End Sub
    ''' <summary>
    ''' With cId &gt; 0 the row is loaded first; otherwise a row must already be selected, or the
    ''' function returns False without showing the form. Only six fields go through the dialog; the
    ''' rest keep their stored values.
    ''' </summary>
    Friend Function Edit(Optional cId As Long = 0) As Boolean
        If cId > 0 Then
            Locate(cId)
        Else
            If mvarSelezionato = False Then
                Edit = False
                Exit Function
            End If
        End If

        Using frmEdit As New frmEditLicenza
            frmEdit.IDCODE = mvarIDCODE
            frmEdit.SCADENZA = mvarSCADENZA
            frmEdit.SCADUTO = mvarSCADUTO
            frmEdit.UTENZA = mvarUTENZA
            frmEdit.AUTH_IDCODE = Trim(mvarAUTH_IDCODE)
            frmEdit.AUTH_UTENZA = Trim(mvarAUTH_UTENZA)

            frmEdit.ShowDialog()
            If frmEdit.Tag Is "C" Then
                ' Reloading before applying the edits means Registra writes the current stored
                ' values of the columns the dialog does not cover, not stale copies held in
                ' memory.
                Locate(mvarID)
                With frmEdit
                    mvarIDCODE = .IDCODE
                    mvarSCADENZA = .SCADENZA
                    mvarSCADUTO = .SCADUTO
                    mvarUTENZA = .UTENZA
                    mvarAUTH_IDCODE = .AUTH_IDCODE
                    mvarAUTH_UTENZA = .AUTH_UTENZA
                End With
                Registra()
                Edit = True
            Else
                Edit = False
            End If
        End Using
    End Function
    ''' <summary>
    ''' The IDCODE box is made editable only here, for new records. Fields the dialog does not set
    ''' (VERSIONE, DATA, ACC_Q and the others) are inserted with whatever this instance already
    ''' held, such as values from an earlier load. Returns the new ID, or 0 on cancel or failure.
    ''' </summary>
    Friend Function Nuovo() As Long
        Using frmNew As New frmEditLicenza
            frmNew.txtIDCODE.Properties.ReadOnly = False
            frmNew.ShowDialog()

            If frmNew.Tag Is "C" Then
                With frmNew
                    mvarIDCODE = .IDCODE
                    mvarSCADENZA = .SCADENZA
                    mvarSCADUTO = .SCADUTO
                    mvarUTENZA = .UTENZA
                    mvarAUTH_IDCODE = .AUTH_IDCODE
                    mvarAUTH_UTENZA = .AUTH_UTENZA
                End With
                Nuovo = Inserisci(0)
            Else
                Nuovo = 0
            End If
        End Using
    End Function
    ''' <summary>
    ''' The existence check guarantees that tb.Rows(0) is present; if several rows share the IDCODE,
    ''' the first row the query returns is used. When the code is not found, the fields are not
    ''' touched.
    ''' </summary>
    Public Function LocateIdCode(ByVal vIdCode As String) As Boolean
        If VerificaEsistenza("LICENZE", "IDCODE", vIdCode) = True Then
            Dim tb As New DataTable

            RiempiDataTable(tb, "SELECT ID FROM LICENZE WHERE IDCODE='" & Replace(vIdCode, "'", "''") & "'")
            With tb.Rows(0)
                If Locate(.Item("ID")) = True Then
                    Return True
                Else
                    Return False
                End If
            End With
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' True only when the IDCODE exists, SCADUTO is False and SCADENZA is strictly later than
    ''' midnight today. Examples: SCADENZA tomorrow gives True, today at 00:00 gives False, and
    ''' today at 10:00 gives True because of its time part.
    ''' </summary>
    Friend Function VerificaLicenza(ByVal vIdCode As String) As Boolean
        If LocateIdCode(vIdCode) = True Then
            If SCADUTO = True Then
                Return False
            Else
                Dim vData As Date = Now.Date

                If SCADENZA > vData Then
                    Return True
                Else
                    Return False
                End If
            End If
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' The lookup result is ignored and the answer is whatever ACC_Q currently holds. An unknown
    ''' IDCODE leaves the fields untouched, so ACC_Q from an earlier load is returned.
    ''' </summary>
    Friend Function VerificaPermessoAccesso(ByVal vIdCode As String) As Boolean
        LocateIdCode(vIdCode)
        If ACC_Q = True Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Acts only on a loaded row: it stamps today's date, xAppVersion and the time as HH:mm (9:05
    ''' becomes "09:05"), then Registra writes every field.
    ''' </summary>
    Friend Sub AggiornaDataVersione()
        If mvarSelezionato = True Then
            mvarDATA = Now.Date
            mvarVERSIONE = xAppVersion
            mvarDATA_ORA = Now.TimeOfDay.Hours.ToString("00") & ":" & Now.TimeOfDay.Minutes.ToString("00")
            Registra()
        End If
    End Sub
    ''' <summary>
    ''' True when LICENZE_HWID has a row matching both the IDCODE and the HWID, with single quotes
    ''' doubled inside the literals; the LICENZE table itself is not consulted.
    ''' </summary>
    Friend Function VerificaPostazione(ByVal vIdCode As String, ByVal vHWID As String) As Boolean
        If VerificaEsistenzaSQL("SELECT ID FROM LICENZE_HWID WHERE IDCODE='" & Replace(vIdCode, "'", "''") & "' AND HWID='" & Replace(vHWID, "'", "''") & "'") = True Then
            Return True
        Else
            Return False
        End If
    End Function
End Class

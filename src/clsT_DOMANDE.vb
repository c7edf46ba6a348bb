' Loads, edits, inserts and deletes single rows of the T_DOMANDE table by mapping each column to a
' private field exposed through a property of the same name. ConnettiDati (by ID) and
' ConnettiDatiIndice (by group and order) first clear every field and then fill them from the
' single row they read; Locate and LocateIndice wrap them and report whether a row was found.
' Registra writes the fields back with an UPDATE keyed on ID, and Inserisci adds them as a new
' row. All methods share one SqlConnection that each opens and closes within a single call, so
' calls on the same instance must not overlap.
Imports System.Data.SqlClient
Public Class clsT_DOMANDE

    Private mvarTableName As String = "T_DOMANDE" '/*** TABLE NAME OF DATABASE ***/

    ''' <summary>
    ''' Set by Locate, LocateIndice and Elimina: 0 after a failed lookup, otherwise the located or
    ''' deleted ID. Registra and Inserisci do not read it; they use mvarID instead.
    ''' </summary>
    Private CurrentId As Long = 0             '/*** PRIMARY KEY COLUMN IN TABLE ***/

    ''' <summary>
    ''' One connection per instance, built from Variabili.FileConfig. Each database method opens and
    ''' closes it around its own command, and opening it while it is already open throws, so nested
    ''' or concurrent calls on one instance fail.
    ''' </summary>
    Private connT_DOMANDE As New SqlClient.SqlConnection(Variabili.FileConfig)

    ''' <summary>
    ''' True only after a read method has copied a row into the fields. SvuotaCampi and a read error
    ''' set it back to False.
    ''' </summary>
    Private mvarSelezionato As Boolean = False



    Private mvarID As Long = 0
    Private mvarID_T_GRUPPO As Long = 0
    Private mvarORDINE As Short = 0
    Private mvarDOMANDA As String = ""
    Private mvarAPPROFONDIMENTO As Boolean = False
    Private mvarNOTE_DOMANDA As String = ""
    Private mvarID_MODELLO As String = ""
    Private mvarDOMANDA_APPROFONDIMENTO As String = ""
    Private mvarANNOTAZIONI As Boolean = False
    Private mvarLIC_B As Boolean = False
    Private mvarLIC_F As Boolean = False
    Private mvarLIC_P As Boolean = False
    Private mvarM1 As Boolean = False
    Private mvarM2 As Boolean = False
    Private mvarM3 As Boolean = False

    Private mvarM4 As Boolean = False

    ''' <summary>
    ''' Looks up the row whose ID equals vData. If no row matches, the fields keep the empty values
    ''' set by SvuotaCampi and SELEZIONATO stays False.
    ''' </summary>
    Public Sub ConnettiDati(vData As Long)

        Dim cmdPM As New SqlCommand("Select * from " & mvarTableName & " where id=@id", connT_DOMANDE)
        cmdPM.Parameters.AddWithValue("@id", vData)
        Dim reader As SqlDataReader

        ' Clearing before the query keeps values from an earlier record from showing through when
        ' this lookup finds nothing, or when a column is NULL and its assignment below is skipped.
        SvuotaCampi()

        ' Open sits outside the Try, so if it fails the exception reaches the caller with the
        ' fields already cleared.
        connT_DOMANDE.Open()
        Try

        ' SingleRow limits the result to one row, so the While loop below runs at most once. An
        ' error raised here is not caught by the inner Catch; it propagates to the caller after
        ' the Finally closes the connection.
        reader = cmdPM.ExecuteReader(CommandBehavior.SingleRow)

        Using reader

            Try

                While reader.Read

                    ' ID is assigned without a DBNull check, unlike every other column. Each value
                    ' is converted implicitly to the field's type, so a column whose type does not
                    ' convert raises an error that the inner Catch handles.
                    mvarID = reader("ID")
                    If Not IsDBNull(reader("ID_T_GRUPPO")) Then
                        mvarID_T_GRUPPO = reader("ID_T_GRUPPO")
                    End If
                    If Not IsDBNull(reader("ORDINE")) Then
                        mvarORDINE = reader("ORDINE")
                    End If
                    If Not IsDBNull(reader("DOMANDA")) Then
                        mvarDOMANDA = reader("DOMANDA")
                    End If
                    If Not IsDBNull(reader("APPROFONDIMENTO")) Then
                        mvarAPPROFONDIMENTO = reader("APPROFONDIMENTO")
                    End If
                    If Not IsDBNull(reader("NOTE_DOMANDA")) Then
                        mvarNOTE_DOMANDA = reader("NOTE_DOMANDA")
                    End If
                    If Not IsDBNull(reader("ID_MODELLO")) Then
                        mvarID_MODELLO = reader("ID_MODELLO")
                    End If
                    If Not IsDBNull(reader("DOMANDA_APPROFONDIMENTO")) Then
                        mvarDOMANDA_APPROFONDIMENTO = reader("DOMANDA_APPROFONDIMENTO")
                    End If
                    If Not IsDBNull(reader("ANNOTAZIONI")) Then
                        mvarANNOTAZIONI = reader("ANNOTAZIONI")
                    End If
                    If Not IsDBNull(reader("LIC_B")) Then
                        mvarLIC_B = reader("LIC_B")
                    End If
                    If Not IsDBNull(reader("LIC_F")) Then
                        mvarLIC_F = reader("LIC_F")
                    End If
                    If Not IsDBNull(reader("LIC_P")) Then
                        mvarLIC_P = reader("LIC_P")
                    End If
                    If Not IsDBNull(reader("M1")) Then
                        mvarM1 = reader("M1")
                    End If
                    If Not IsDBNull(reader("M2")) Then
                        mvarM2 = reader("M2")
                    End If
                    If Not IsDBNull(reader("M3")) Then
                        mvarM3 = reader("M3")
                    End If
                    If Not IsDBNull(reader("M4")) Then
                        mvarM4 = reader("M4")
                    End If


                    mvarSelezionato = True


                End While

            Catch ex As Exception

                ' On any error while reading, the record is reset to the empty state so a partly
                ' filled object is never reported as selected.
                SvuotaCampi()
                mvarSelezionato = False

            End Try

        End Using

        Finally
            connT_DOMANDE.Close()
        End Try


    End Sub
    ''' <summary>
    ''' Lets callers check whether the last ConnettiDati or ConnettiDatiIndice call actually loaded
    ''' a row.
    ''' </summary>
    Public ReadOnly Property SELEZIONATO() As Boolean
        Get
            Return mvarSelezionato
        End Get
    End Property

    ' ############# BEGIN PROPERTIES TO ACCESS FIELDS #############

    ''' <summary>
    ''' Get/Set the ID value.
    ''' </summary>
    Public Property ID() As Long
        Get
            Return mvarID
        End Get
        Set(value As Long)
            mvarID = value
        End Set
    End Property

    ''' <summary>
    ''' Get/Set the ID_T_GRUPPO value.
    ''' </summary>
    Public Property ID_T_GRUPPO() As Long
        Get
            Return mvarID_T_GRUPPO
        End Get
        Set(value As Long)
            mvarID_T_GRUPPO = value
        End Set
    End Property

    ''' <summary>
    ''' Get/Set the ORDINE value.
    ''' </summary>
    Public Property ORDINE() As Short
        Get
            Return mvarORDINE
        End Get
        Set(value As Short)
            mvarORDINE = value
        End Set
    End Property

    ''' <summary>
    ''' Get/Set the DOMANDA value.
    ''' </summary>
    Public Property DOMANDA() As String
        Get
            Return mvarDOMANDA
        End Get
        Set(value As String)
            mvarDOMANDA = value
        End Set
    End Property

    ''' <summary>
    ''' Get/Set the APPROFONDIMENTO value.
    ''' </summary>
    Public Property APPROFONDIMENTO() As Boolean
        Get
            Return mvarAPPROFONDIMENTO
        End Get
        Set(value As Boolean)
            mvarAPPROFONDIMENTO = value
        End Set
    End Property

    ''' <summary>
    ''' Get/Set the NOTE_DOMANDA value.
    ''' </summary>
    Public Property NOTE_DOMANDA() As String
        Get
            Return mvarNOTE_DOMANDA
        End Get
        Set(value As String)
            mvarNOTE_DOMANDA = value
        End Set
    End Property

    ''' <summary>
    ''' Get/Set the ID_MODELLO value.
    ''' </summary>
    Public Property ID_MODELLO() As String
        Get
            Return mvarID_MODELLO
        End Get
        Set(value As String)
            mvarID_MODELLO = value
        End Set
    End Property

    ''' <summary>
    ''' Get/Set the DOMANDA_APPROFONDIMENTO value.
    ''' </summary>
    Public Property DOMANDA_APPROFONDIMENTO() As String
        Get
            Return mvarDOMANDA_APPROFONDIMENTO
        End Get
        Set(value As String)
            mvarDOMANDA_APPROFONDIMENTO = value
        End Set
    End Property

    ''' <summary>
    ''' Get/Set the ANNOTAZIONI value.
    ''' </summary>
    Public Property ANNOTAZIONI() As Boolean
        Get
            Return mvarANNOTAZIONI
        End Get
        Set(value As Boolean)
            mvarANNOTAZIONI = value
        End Set
    End Property

    ''' <summary>
    ''' Get/Set the LIC_B value.
    ''' </summary>
    Public Property LIC_B() As Boolean
        Get
            Return mvarLIC_B
        End Get
        Set(value As Boolean)
            mvarLIC_B = value
        End Set
    End Property

    ''' <summary>
    ''' Get/Set the LIC_F value.
    ''' </summary>
    Public Property LIC_F() As Boolean
        Get
            Return mvarLIC_F
        End Get
        Set(value As Boolean)
            mvarLIC_F = value
        End Set
    End Property

    ''' <summary>
    ''' Get/Set the LIC_P value.
    ''' </summary>
    Public Property LIC_P() As Boolean
        Get
            Return mvarLIC_P
        End Get
        Set(value As Boolean)
            mvarLIC_P = value
        End Set
    End Property

    ''' <summary>
    ''' Get/Set the M1 value.
    ''' </summary>
    Public Property M1() As Boolean
        Get
            Return mvarM1
        End Get
        Set(value As Boolean)
            mvarM1 = value
        End Set
    End Property

    ''' <summary>
    ''' Get/Set the M2 value.
    ''' </summary>
    Public Property M2() As Boolean
        Get
            Return mvarM2
        End Get
        Set(value As Boolean)
            mvarM2 = value
        End Set
    End Property

    ''' <summary>
    ''' Get/Set the M3 value.
    ''' </summary>
    Public Property M3() As Boolean
        Get
            Return mvarM3
        End Get
        Set(value As Boolean)
            mvarM3 = value
        End Set
    End Property

    Public Property M4() As Boolean
        Get
            Return mvarM4
        End Get
        Set(value As Boolean)
            mvarM4 = value
        End Set
    End Property

    ' ############# END PROPERTIES TO ACCESS FIELDS #############

    ''' <summary>
    ''' Clear all variables.
    ''' </summary>
    Public Sub SvuotaCampi()

        mvarID = 0
        mvarID_T_GRUPPO = 0
        mvarORDINE = 0
        mvarDOMANDA = ""
        mvarAPPROFONDIMENTO = False
        mvarNOTE_DOMANDA = ""
        mvarID_MODELLO = ""
        mvarDOMANDA_APPROFONDIMENTO = ""
        mvarANNOTAZIONI = False
        mvarLIC_B = False
        mvarLIC_F = False
        mvarLIC_P = False
        mvarM1 = False
        mvarM2 = False
        mvarM3 = False
        mvarM4 = False

        mvarSelezionato = False

    End Sub

    ''' <summary>
    ''' Update the current record in the table with the current values.
    ''' </summary>
    Public Sub Registra()


        Dim SQLInsert As String = String.Empty
        ' Table name is concatenated into the SQL text, but every value is passed as a parameter.
        ' The parameter names here must match the AddWithValue calls below.
        SQLInsert = SQLInsert & "UPDATE  " & mvarTableName.ToString & " SET ID_T_GRUPPO=@colID_T_GRUPPO, ORDINE=@colORDINE, DOMANDA=@colDOMANDA, APPROFONDIMENTO=@colAPPROFONDIMENTO, NOTE_DOMANDA=@colNOTE_DOMANDA, ID_MODELLO=@colID_MODELLO, DOMANDA_APPROFONDIMENTO=@colDOMANDA_APPROFONDIMENTO, ANNOTAZIONI=@colANNOTAZIONI, LIC_B=@colLIC_B, LIC_F=@colLIC_F, LIC_P=@colLIC_P, M1=@colM1, M2=@colM2, M3=@colM3, M4=@colM4 WHERE ID=@colID"

        Dim CMD As New SqlClient.SqlCommand
        CMD.Connection = connT_DOMANDE
        CMD.CommandType = CommandType.Text
        CMD.CommandText = SQLInsert
        ' AddWithValue infers each SQL type from the .NET value. ORDINE goes as a Short, the flags
        ' as Booleans and the texts as strings, so empty strings are stored as empty text, not
        ' NULL.
        With CMD
            .Parameters.AddWithValue("@colID_T_GRUPPO", mvarID_T_GRUPPO)
            .Parameters.AddWithValue("@colORDINE", mvarORDINE)
            .Parameters.AddWithValue("@colDOMANDA", mvarDOMANDA)
            .Parameters.AddWithValue("@colAPPROFONDIMENTO", mvarAPPROFONDIMENTO)
            .Parameters.AddWithValue("@colNOTE_DOMANDA", mvarNOTE_DOMANDA)
            .Parameters.AddWithValue("@colID_MODELLO", mvarID_MODELLO)
            .Parameters.AddWithValue("@colDOMANDA_APPROFONDIMENTO", mvarDOMANDA_APPROFONDIMENTO)
            .Parameters.AddWithValue("@colANNOTAZIONI", mvarANNOTAZIONI)
            .Parameters.AddWithValue("@colLIC_B", mvarLIC_B)
            .Parameters.AddWithValue("@colLIC_F", mvarLIC_F)
            .Parameters.AddWithValue("@colLIC_P", mvarLIC_P)
            .Parameters.AddWithValue("@colM1", mvarM1)
            .Parameters.AddWithValue("@colM2", mvarM2)
            .Parameters.AddWithValue("@colM3", mvarM3)
            .Parameters.AddWithValue("@colM4", mvarM4)
            ' The key parameter comes from mvarID, which is filled by a read method or by the ID
            ' property, not from CurrentId.
            .Parameters.AddWithValue("@colID", mvarID)
        End With
        Try
            connT_DOMANDE.Open()
            CMD.ExecuteNonQuery()
            connT_DOMANDE.Close()
        Catch ex As Exception
            ' Failures are shown to the user and swallowed, so the caller gets no signal that the
            ' update failed.
            MessageBox.Show(ex.Message.ToString, "Error Messag")
        Finally
            connT_DOMANDE.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Verifica se esiste il record.
    ''' </summary>
    Friend Function Locate(vId As Long) As Boolean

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
    ''' Inserts the current field values as a new row and returns the ID used. The default Nothing
    ''' for a Long is 0, so omitting Vid and passing 0 both lead to the branch below.
    ''' </summary>
    Friend Function Inserisci(Optional Vid As Long = Nothing) As Long


        If Vid = Nothing Then
            ' An ID of 0 is replaced by a new value from Variabili.xSys.GetNextTicket(0) before
            ' the row is built.
            Vid = Variabili.xSys.GetNextTicket(0)
        End If

        Dim SQLInsert As String = String.Empty
        ' Unlike Registra, this statement writes the ID column too. Its value comes from Vid, not
        ' from mvarID, so the ID of any record loaded earlier is ignored.
        SQLInsert = SQLInsert & "INSERT INTO " & mvarTableName.ToString & " ([ID], [ID_T_GRUPPO], [ORDINE], [DOMANDA], [APPROFONDIMENTO], [NOTE_DOMANDA], [ID_MODELLO], [DOMANDA_APPROFONDIMENTO], [ANNOTAZIONI], [LIC_B], [LIC_F], [LIC_P], [M1], [M2], [M3], [M4]) "
        SQLInsert = SQLInsert & " VALUES (@colID, @colID_T_GRUPPO, @colORDINE, @colDOMANDA, @colAPPROFONDIMENTO, @colNOTE_DOMANDA, @colID_MODELLO, @colDOMANDA_APPROFONDIMENTO, @colANNOTAZIONI, @colLIC_B, @colLIC_F, @colLIC_P, @colM1, @colM2, @colM3, @colM4) "

        Dim CMD As New SqlClient.SqlCommand
        CMD.Connection = connT_DOMANDE
        CMD.CommandType = CommandType.Text
        CMD.CommandText = SQLInsert
        With CMD
            .Parameters.AddWithValue("@colID", Vid)
            .Parameters.AddWithValue("@colID_T_GRUPPO", mvarID_T_GRUPPO)
            .Parameters.AddWithValue("@colORDINE", mvarORDINE)
            .Parameters.AddWithValue("@colDOMANDA", mvarDOMANDA)
            .Parameters.AddWithValue("@colAPPROFONDIMENTO", mvarAPPROFONDIMENTO)
            .Parameters.AddWithValue("@colNOTE_DOMANDA", mvarNOTE_DOMANDA)
            .Parameters.AddWithValue("@colID_MODELLO", mvarID_MODELLO)
            .Parameters.AddWithValue("@colDOMANDA_APPROFONDIMENTO", mvarDOMANDA_APPROFONDIMENTO)
            .Parameters.AddWithValue("@colANNOTAZIONI", mvarANNOTAZIONI)
            .Parameters.AddWithValue("@colLIC_B", mvarLIC_B)
            .Parameters.AddWithValue("@colLIC_F", mvarLIC_F)
            .Parameters.AddWithValue("@colLIC_P", mvarLIC_P)
            .Parameters.AddWithValue("@colM1", mvarM1)
            .Parameters.AddWithValue("@colM2", mvarM2)
            .Parameters.AddWithValue("@colM3", mvarM3)
            .Parameters.AddWithValue("@colM4", mvarM4)
        End With
        Try
            connT_DOMANDE.Open()
            CMD.ExecuteNonQuery()
            connT_DOMANDE.Close()

            ' mvarID is updated only after the INSERT succeeds, so after a failure the object
            ' keeps its previous ID.
            mvarID = Vid
            Return mvarID

        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Error Message")
            ' Nothing converts to 0 for a Long, so a failed insert returns 0 after the error
            ' message has been shown.
            Return Nothing
        Finally
            connT_DOMANDE.Close()
        End Try

    End Function

    ''' <summary>
    ''' Deletes the row with ID xid through VariabiliDatabase.EliminaRecord and then clears the
    ''' fields. The loaded record does not have to be the one deleted; the argument alone decides
    ''' which row goes.
    ''' </summary>
    Public Sub Elimina(xid As Long)

        ' Compared with Nothing, a Long reads as 0, so an xid of 0 skips the deletion and leaves
        ' the fields untouched. CurrentId still becomes 0 in that case.
        CurrentId = xid

        '/*** ONLY IF THERE IS A CURRENT RECORD ***/
        If CurrentId <> Nothing Then

            VariabiliDatabase.EliminaRecord(mvarTableName, CurrentId)

            ' /*** BLANK OUT ALL THE FIELDS NOW DELETED ***/
            SvuotaCampi()

        End If

    End Sub

    ''' <summary>
    ''' Finds a question by group ID and order number rather than by primary key. Success is judged
    ''' by mvarID being above 0, which relies on SvuotaCampi leaving it at 0 when no row was read.
    ''' </summary>
    Friend Function LocateIndice(vIdGruppo As Long, vItem As Short) As Boolean

        ConnettiDatiIndice(vIdGruppo, vItem)

        If mvarID > 0 Then
            CurrentId = mvarID
            Return True
        Else
            CurrentId = 0
            SvuotaCampi()
            mvarSelezionato = False
            Return False
        End If

    End Function

    ''' <summary>
    ''' Same loading steps as ConnettiDati, but filtered on id_t_gruppo and ordine. If several rows
    ''' share that pair, SingleRow keeps only the first row the server returns, and without an ORDER
    ''' BY that row is not fixed.
    ''' </summary>
    Public Sub ConnettiDatiIndice(vIdGruppo As Long, vItem As Short)
        Dim cmdPM As New SqlCommand("Select * from " & mvarTableName & " where id_t_gruppo=@idgruppo and ordine=@ordine", connT_DOMANDE)
        cmdPM.Parameters.AddWithValue("@idgruppo", vIdGruppo)
        cmdPM.Parameters.AddWithValue("@ordine", vItem)
        Dim reader As SqlDataReader

        SvuotaCampi()

        connT_DOMANDE.Open()
        Try

        ' As in ConnettiDati, an error raised by ExecuteReader skips the inner Catch and reaches
        ' the caller after the connection is closed.
        reader = cmdPM.ExecuteReader(CommandBehavior.SingleRow)

        Using reader

            Try

                While reader.Read

                    mvarID = reader("ID")
                    If Not IsDBNull(reader("ID_T_GRUPPO")) Then
                        mvarID_T_GRUPPO = reader("ID_T_GRUPPO")
                    End If
                    If Not IsDBNull(reader("ORDINE")) Then
                        mvarORDINE = reader("ORDINE")
                    End If
                    If Not IsDBNull(reader("DOMANDA")) Then
                        mvarDOMANDA = reader("DOMANDA")
                    End If
                    If Not IsDBNull(reader("APPROFONDIMENTO")) Then
                        mvarAPPROFONDIMENTO = reader("APPROFONDIMENTO")
                    End If
                    If Not IsDBNull(reader("NOTE_DOMANDA")) Then
                        mvarNOTE_DOMANDA = reader("NOTE_DOMANDA")
                    End If
                    If Not IsDBNull(reader("ID_MODELLO")) Then
                        mvarID_MODELLO = reader("ID_MODELLO")
                    End If
                    If Not IsDBNull(reader("DOMANDA_APPROFONDIMENTO")) Then
                        mvarDOMANDA_APPROFONDIMENTO = reader("DOMANDA_APPROFONDIMENTO")
                    End If
                    If Not IsDBNull(reader("ANNOTAZIONI")) Then
                        mvarANNOTAZIONI = reader("ANNOTAZIONI")
                    End If
                    If Not IsDBNull(reader("LIC_B")) Then
                        mvarLIC_B = reader("LIC_B")
                    End If
                    If Not IsDBNull(reader("LIC_F")) Then
                        mvarLIC_F = reader("LIC_F")
                    End If
                    If Not IsDBNull(reader("LIC_P")) Then
                        mvarLIC_P = reader("LIC_P")
                    End If
                    If Not IsDBNull(reader("M1")) Then
                        mvarM1 = reader("M1")
                    End If
                    If Not IsDBNull(reader("M2")) Then
                        mvarM2 = reader("M2")
                    End If
                    If Not IsDBNull(reader("M3")) Then
                        mvarM3 = reader("M3")
                    End If
                    If Not IsDBNull(reader("M4")) Then
                        mvarM4 = reader("M4")
                    End If

                    mvarSelezionato = True


                End While

            Catch ex As Exception

                ' A read failure leaves the object cleared, so LocateIndice then sees mvarID = 0
                ' and returns False.
                SvuotaCampi()
                mvarSelezionato = False

            End Try

        End Using

        Finally
            connT_DOMANDE.Close()
        End Try
    End Sub


End Class

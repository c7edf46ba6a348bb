' Keeps one row of the D_CRISI table in private fields exposed as read/write properties, and moves
' it between memory and the database. A row is loaded by ID (ConnettiDati, wrapped by Locate) or
' by ID_D_VERSIONE (ConnettiDatiVersione, wrapped by LocateVersione). It is written back by
' Registra, an UPDATE keyed on the loaded ID, or added by Inserisci, an INSERT with a given or
' generated ID. Elimina removes a row by ID. All of these share one SqlConnection and one set of
' fields, and SvuotaCampi resets the fields. A row must be loaded, or ID set, before Registra so
' that the UPDATE reaches the intended row.
Imports System.Data.SqlClient

Public Class clsD_CRISI
    ''' <summary>
    ''' Used as the table name in every SQL statement built here and passed to EliminaRecord, so
    ''' changing it retargets all reads, writes and deletes.
    ''' </summary>
    Private mvarTableName As String = "D_CRISI"
    ''' <summary>
    ''' Set to the matched row's ID by Locate and LocateVersione, or to 0 after a miss, and to the
    ''' argument at the start of Elimina.
    ''' </summary>
    Private CurrentId As Long = 0
    ''' <summary>
    ''' One connection per instance, built from FileConfig. Each method opens it and closes it
    ''' before returning, so two calls on the same instance must not run at once: opening an already
    ''' open SqlConnection throws.
    ''' </summary>
    Private connD_CRISI As New SqlClient.SqlConnection(FileConfig)

    ''' <summary>
    ''' Set True only at the end of a successful row read, after every column has been assigned.
    ''' SvuotaCampi and a read error set it back to False.
    ''' </summary>
    Private mvarSelezionato As Boolean = False
    ''' <summary>
    ''' Key of the loaded row. Registra places it in its WHERE clause, and Locate compares it with
    ''' the requested ID. A reset sets it to 0.
    ''' </summary>
    Private mvarID As Long = 0
    Private mvarID_D_VERSIONE As Long = 0
    ''' <summary>
    ''' Every amount field starts at 0 and returns to 0 on reset, and a NULL column is never copied.
    ''' After a load, a stored 0 and a NULL column therefore look the same.
    ''' </summary>
    Private mvarB8 As Decimal = 0
    Private mvarC8 As Decimal = 0
    Private mvarC10 As Decimal = 0
    Private mvarSCI_1 As Boolean = False
    Private mvarB21 As Decimal = 0
    Private mvarC21 As Decimal = 0
    Private mvarSCI_2 As Boolean = False
    Private mvarB38 As Decimal = 0
    Private mvarC38 As Decimal = 0
    Private mvarD38 As Decimal = 0
    Private mvarE38 As Decimal = 0
    Private mvarF38 As Decimal = 0
    Private mvarSCI_3 As Boolean = False
    Private mvarB50 As Decimal = 0
    Private mvarC50 As Decimal = 0
    Private mvarD50 As Decimal = 0
    Private mvarSCE_1 As Boolean = False
    Private mvarB51 As Decimal = 0
    Private mvarSCE_2 As Boolean = False
    Private mvarB54 As Decimal = 0
    Private mvarSCE_3 As Boolean = False
    Private mvarB64 As Decimal = 0
    Private mvarC64 As Decimal = 0
    Private mvarD64 As Decimal = 0
    Private mvarE64 As Decimal = 0
    Private mvarSCE_4 As Boolean = False
    Private mvarSCE_5 As Boolean = False
    Private mvarSCE_6 As Boolean = False
    Private mvarB75 As Decimal = 0
    Private mvarC75 As Decimal = 0
    Private mvarD75 As Decimal = 0
    Private mvarSCE_7 As Boolean = False
    Private mvarSCE_8 As Boolean = False
    Private mvarSCE_9 As Boolean = False

    ''' <summary>
    ''' Loads the row whose ID equals vData. Errors from opening the connection or running the query
    ''' reach the caller. Errors while reading columns are caught, and the record is left reset with
    ''' SELEZIONATO False.
    ''' </summary>
    Public Sub ConnettiDati(ByVal vData As Long)
        Dim dataReader As SqlDataReader
        ' The Long is placed in the SQL text as plain digits, so 42 gives "... where id=42".
        Dim sqlCmd = New SqlCommand("Select * from " & mvarTableName & " where id=" & vData.ToString(), connD_CRISI)

        ' Fields are reset before reading, so a NULL column keeps its reset value rather than a
        ' value from an earlier load. For example, a row with B8 = 12.50 and SCE_4 NULL gives B8 =
        ' 12.50 and SCE_4 = False. If no row matches, ID stays 0 and SELEZIONATO stays False.
        SvuotaCampi()

        ' Open runs outside any Try, so a failure here goes straight to the caller with nothing to
        ' close.
        connD_CRISI.Open()
        Try
            ' SingleRow asks the provider for one row. Any error from ExecuteReader closes the
            ' connection and is rethrown by the bare Throw, so the next call on this instance can
            ' open it again.
            dataReader = sqlCmd.ExecuteReader(CommandBehavior.SingleRow)
        Catch
            connD_CRISI.Close()
            Throw
        End Try

        ' Using disposes the reader before the connection is closed below, including when a column
        ' conversion throws.
        Using dataReader
            Try
                ' Each row read overwrites the fields, so with SingleRow at most the first row's
                ' values remain. No row means the loop body never runs.
                Do While dataReader.Read
                    ' ID is assigned with no NULL check. A NULL or non-numeric value throws into
                    ' the Catch below and resets the whole record.
                    mvarID = dataReader("ID")
                    ' Each value arrives as Object and is converted to the field's type. A value
                    ' that can't be converted throws into the same Catch.
                    If Not IsDBNull(dataReader("ID_D_VERSIONE")) Then mvarID_D_VERSIONE = dataReader("ID_D_VERSIONE")
                    If Not IsDBNull(dataReader("B8")) Then mvarB8 = dataReader("B8")
                    If Not IsDBNull(dataReader("C8")) Then mvarC8 = dataReader("C8")
                    If Not IsDBNull(dataReader("C10")) Then mvarC10 = dataReader("C10")
                    If Not IsDBNull(dataReader("SCI_1")) Then mvarSCI_1 = dataReader("SCI_1")
                    If Not IsDBNull(dataReader("B21")) Then mvarB21 = dataReader("B21")
                    If Not IsDBNull(dataReader("C21")) Then mvarC21 = dataReader("C21")
                    If Not IsDBNull(dataReader("SCI_2")) Then mvarSCI_2 = dataReader("SCI_2")
                    If Not IsDBNull(dataReader("B38")) Then mvarB38 = dataReader("B38")
                    If Not IsDBNull(dataReader("C38")) Then mvarC38 = dataReader("C38")
                    If Not IsDBNull(dataReader("D38")) Then mvarD38 = dataReader("D38")
                    If Not IsDBNull(dataReader("E38")) Then mvarE38 = dataReader("E38")
                    If Not IsDBNull(dataReader("F38")) Then mvarF38 = dataReader("F38")
                    If Not IsDBNull(dataReader("SCI_3")) Then mvarSCI_3 = dataReader("SCI_3")
                    If Not IsDBNull(dataReader("B50")) Then mvarB50 = dataReader("B50")
                    If Not IsDBNull(dataReader("C50")) Then mvarC50 = dataReader("C50")
                    If Not IsDBNull(dataReader("D50")) Then mvarD50 = dataReader("D50")
                    If Not IsDBNull(dataReader("SCE_1")) Then mvarSCE_1 = dataReader("SCE_1")
                    If Not IsDBNull(dataReader("B51")) Then mvarB51 = dataReader("B51")
                    If Not IsDBNull(dataReader("SCE_2")) Then mvarSCE_2 = dataReader("SCE_2")
                    If Not IsDBNull(dataReader("B54")) Then mvarB54 = dataReader("B54")
                    If Not IsDBNull(dataReader("SCE_3")) Then mvarSCE_3 = dataReader("SCE_3")
                    If Not IsDBNull(dataReader("B64")) Then mvarB64 = dataReader("B64")
                    If Not IsDBNull(dataReader("C64")) Then mvarC64 = dataReader("C64")
                    If Not IsDBNull(dataReader("D64")) Then mvarD64 = dataReader("D64")
                    If Not IsDBNull(dataReader("E64")) Then mvarE64 = dataReader("E64")
                    If Not IsDBNull(dataReader("SCE_4")) Then mvarSCE_4 = dataReader("SCE_4")
                    If Not IsDBNull(dataReader("SCE_5")) Then mvarSCE_5 = dataReader("SCE_5")
                    If Not IsDBNull(dataReader("SCE_6")) Then mvarSCE_6 = dataReader("SCE_6")
                    If Not IsDBNull(dataReader("B75")) Then mvarB75 = dataReader("B75")
                    If Not IsDBNull(dataReader("C75")) Then mvarC75 = dataReader("C75")
                    If Not IsDBNull(dataReader("D75")) Then mvarD75 = dataReader("D75")
                    If Not IsDBNull(dataReader("SCE_7")) Then mvarSCE_7 = dataReader("SCE_7")
                    If Not IsDBNull(dataReader("SCE_8")) Then mvarSCE_8 = dataReader("SCE_8")
                    If Not IsDBNull(dataReader("SCE_9")) Then mvarSCE_9 = dataReader("SCE_9")
                    ' Set only after every column has been copied, so a row that fails partway
                    ' never leaves SELEZIONATO True.
                    mvarSelezionato = True
                Loop
            Catch ex As Exception
                SvuotaCampi()
                mvarSelezionato = False
            End Try
        End Using
        connD_CRISI.Close()

    End Sub

    ''' <summary>
    ''' Read-only. Only the two load methods can set the flag True.
    ''' </summary>
    ReadOnly Property SELEZIONATO() As Boolean
        Get
            SELEZIONATO = mvarSelezionato
        End Get
    End Property

    ''' <summary>
    ''' Setting ID changes which row a later Registra updates. Locate and ConnettiDati overwrite it,
    ''' because both reset before reading.
    ''' </summary>
    Property ID() As Long
        Get

            ID = mvarID
        End Get

        Set(ByVal Value As Long)
            mvarID = Value
        End Set
    End Property

    Property ID_D_VERSIONE() As Long
        Get

            ID_D_VERSIONE = mvarID_D_VERSIONE
        End Get

        Set(ByVal Value As Long)
            mvarID_D_VERSIONE = Value
        End Set
    End Property

    Property B8() As Decimal
        Get

            B8 = mvarB8
        End Get

        Set(ByVal Value As Decimal)
            mvarB8 = Value
        End Set
    End Property

    Property C8() As Decimal
        Get

            C8 = mvarC8
        End Get

        Set(ByVal Value As Decimal)
            mvarC8 = Value
        End Set
    End Property

    Property C10() As Decimal
        Get

            C10 = mvarC10
        End Get

        Set(ByVal Value As Decimal)
            mvarC10 = Value
        End Set
    End Property

    ''' <summary>
    ''' After a reset or a load where this column is NULL, this reads False, as it does on a new
    ''' instance that was never reset.
    ''' </summary>
    Property SCI_1() As Boolean
        Get

            SCI_1 = mvarSCI_1
        End Get

        Set(ByVal Value As Boolean)
            mvarSCI_1 = Value
        End Set
    End Property

    Property B21() As Decimal
        Get

            B21 = mvarB21
        End Get

        Set(ByVal Value As Decimal)
            mvarB21 = Value
        End Set
    End Property

    Property C21() As Decimal
        Get

            C21 = mvarC21
        End Get

        Set(ByVal Value As Decimal)
            mvarC21 = Value
        End Set
    End Property

    Property SCI_2() As Boolean
        Get

            SCI_2 = mvarSCI_2
        End Get

        Set(ByVal Value As Boolean)
            mvarSCI_2 = Value
        End Set
    End Property

    Property B38() As Decimal
        Get

            B38 = mvarB38
        End Get

        Set(ByVal Value As Decimal)
            mvarB38 = Value
        End Set
    End Property

    Property C38() As Decimal
        Get

            C38 = mvarC38
        End Get

        Set(ByVal Value As Decimal)
            mvarC38 = Value
        End Set
    End Property

    Property D38() As Decimal
        Get

            D38 = mvarD38
        End Get

        Set(ByVal Value As Decimal)
            mvarD38 = Value
        End Set
    End Property

    Property E38() As Decimal
        Get

            E38 = mvarE38
        End Get

        Set(ByVal Value As Decimal)
            mvarE38 = Value
        End Set
    End Property

    Property F38() As Decimal
        Get

            F38 = mvarF38
        End Get

        Set(ByVal Value As Decimal)
            mvarF38 = Value
        End Set
    End Property

    Property SCI_3() As Boolean
        Get

            SCI_3 = mvarSCI_3
        End Get

        Set(ByVal Value As Boolean)
            mvarSCI_3 = Value
        End Set
    End Property

    Property B50() As Decimal
        Get

            B50 = mvarB50
        End Get

        Set(ByVal Value As Decimal)
            mvarB50 = Value
        End Set
    End Property

    Property C50() As Decimal
        Get

            C50 = mvarC50
        End Get

        Set(ByVal Value As Decimal)
            mvarC50 = Value
        End Set
    End Property

    Property D50() As Decimal
        Get

            D50 = mvarD50
        End Get

        Set(ByVal Value As Decimal)
            mvarD50 = Value
        End Set
    End Property

    Property SCE_1() As Boolean
        Get

            SCE_1 = mvarSCE_1
        End Get

        Set(ByVal Value As Boolean)
            mvarSCE_1 = Value
        End Set
    End Property

    Property B51() As Decimal
        Get

            B51 = mvarB51
        End Get

        Set(ByVal Value As Decimal)
            mvarB51 = Value
        End Set
    End Property

    Property SCE_2() As Boolean
        Get

            SCE_2 = mvarSCE_2
        End Get

        Set(ByVal Value As Boolean)
            mvarSCE_2 = Value
        End Set
    End Property

    Property B54() As Decimal
        Get

            B54 = mvarB54
        End Get

        Set(ByVal Value As Decimal)
            mvarB54 = Value
        End Set
    End Property

    Property SCE_3() As Boolean
        Get

            SCE_3 = mvarSCE_3
        End Get

        Set(ByVal Value As Boolean)
            mvarSCE_3 = Value
        End Set
    End Property

    Property B64() As Decimal
        Get

            B64 = mvarB64
        End Get

        Set(ByVal Value As Decimal)
            mvarB64 = Value
        End Set
    End Property

    Property C64() As Decimal
        Get

            C64 = mvarC64
        End Get

        Set(ByVal Value As Decimal)
            mvarC64 = Value
        End Set
    End Property

    Property D64() As Decimal
        Get

            D64 = mvarD64
        End Get

        Set(ByVal Value As Decimal)
            mvarD64 = Value
        End Set
    End Property

    Property E64() As Decimal
        Get

            E64 = mvarE64
        End Get

        Set(ByVal Value As Decimal)
            mvarE64 = Value
        End Set
    End Property

    Property SCE_4() As Boolean
        Get

            SCE_4 = mvarSCE_4
        End Get

        Set(ByVal Value As Boolean)
            mvarSCE_4 = Value
        End Set
    End Property

    Property SCE_5() As Boolean
        Get

            SCE_5 = mvarSCE_5
        End Get

        Set(ByVal Value As Boolean)
            mvarSCE_5 = Value
        End Set
    End Property

    Property SCE_6() As Boolean
        Get

            SCE_6 = mvarSCE_6
        End Get

        Set(ByVal Value As Boolean)
            mvarSCE_6 = Value
        End Set
    End Property

    Property B75() As Decimal
        Get

            B75 = mvarB75
        End Get

        Set(ByVal Value As Decimal)
            mvarB75 = Value
        End Set
    End Property

    Property C75() As Decimal
        Get

            C75 = mvarC75
        End Get

        Set(ByVal Value As Decimal)
            mvarC75 = Value
        End Set
    End Property

    Property D75() As Decimal
        Get

            D75 = mvarD75
        End Get

        Set(ByVal Value As Decimal)
            mvarD75 = Value
        End Set
    End Property

    Property SCE_7() As Boolean
        Get

            SCE_7 = mvarSCE_7
        End Get

        Set(ByVal Value As Boolean)
            mvarSCE_7 = Value
        End Set
    End Property

    Property SCE_8() As Boolean
        Get

            SCE_8 = mvarSCE_8
        End Get

        Set(ByVal Value As Boolean)
            mvarSCE_8 = Value
        End Set
    End Property

    Property SCE_9() As Boolean
        Get

            SCE_9 = mvarSCE_9
        End Get

        Set(ByVal Value As Boolean)
            mvarSCE_9 = Value
        End Set
    End Property

    ''' <summary>
    ''' Resets every data field and SELEZIONATO to their declared defaults. CurrentId and the
    ''' connection are left as they are.
    ''' </summary>
    Public Sub SvuotaCampi()

        ' With ID back to 0, a Registra run after a reset builds "WHERE ID=0".
        mvarID = 0
        mvarID_D_VERSIONE = 0
        mvarB8 = 0
        mvarC8 = 0
        mvarC10 = 0
        ' Every yes/no indicator is reset to False, matching the field declarations, so a new
        ' instance and every load, Locate miss or Elimina leave the indicators False.
        mvarSCI_1 = False
        mvarB21 = 0
        mvarC21 = 0
        mvarSCI_2 = False
        mvarB38 = 0
        mvarC38 = 0
        mvarD38 = 0
        mvarE38 = 0
        mvarF38 = 0
        mvarSCI_3 = False
        mvarB50 = 0
        mvarC50 = 0
        mvarD50 = 0
        mvarSCE_1 = False
        mvarB51 = 0
        mvarSCE_2 = False
        mvarB54 = 0
        mvarSCE_3 = False
        mvarB64 = 0
        mvarC64 = 0
        mvarD64 = 0
        mvarE64 = 0
        mvarSCE_4 = False
        mvarSCE_5 = False
        mvarSCE_6 = False
        mvarB75 = 0
        mvarC75 = 0
        mvarD75 = 0
        mvarSCE_7 = False
        mvarSCE_8 = False
        mvarSCE_9 = False
        ' Clearing the flag here lets every reset path (loads, a Locate miss, Elimina) also mark
        ' the record as not loaded.
        mvarSelezionato = False

    End Sub

    ''' <summary>
    ''' Writes every field except ID back to the row whose ID equals mvarID. Each column is
    ''' overwritten, so columns loaded as NULL are stored as 0 or False. If no row has that ID, the
    ''' UPDATE changes nothing and raises no error. Failures appear in a message box and are not
    ''' rethrown, so the caller can't detect them.
    ''' </summary>
    Public Sub Registra()

        Dim strSql As String = String.Empty
        ' The key is joined into the text as digits, while every other value is sent as a
        ' parameter.
        strSql = "UPDATE  " & mvarTableName.ToString & " SET ID_D_VERSIONE=@colID_D_VERSIONE, B8=@colB8, C8=@colC8, C10=@colC10, SCI_1=@colSCI_1, B21=@colB21, C21=@colC21, SCI_2=@colSCI_2, B38=@colB38, C38=@colC38, D38=@colD38, E38=@colE38, F38=@colF38, SCI_3=@colSCI_3, B50=@colB50, C50=@colC50, D50=@colD50, SCE_1=@colSCE_1, B51=@colB51, SCE_2=@colSCE_2, B54=@colB54, SCE_3=@colSCE_3, B64=@colB64, C64=@colC64, D64=@colD64, E64=@colE64, SCE_4=@colSCE_4, SCE_5=@colSCE_5, SCE_6=@colSCE_6, B75=@colB75, C75=@colC75, D75=@colD75, SCE_7=@colSCE_7, SCE_8=@colSCE_8, SCE_9=@colSCE_9 WHERE ID=" & mvarID.ToString
        Dim cmd As New SqlCommand
        With cmd
            .Connection = connD_CRISI
            .CommandType = CommandType.Text
            .CommandText = strSql
            ' AddWithValue takes the SQL type from the .NET type: Long goes as bigint, Decimal as
            ' decimal and Boolean as bit.
            .Parameters.AddWithValue("@colID_D_VERSIONE", mvarID_D_VERSIONE)
            .Parameters.AddWithValue("@colB8", mvarB8)
            .Parameters.AddWithValue("@colC8", mvarC8)
            .Parameters.AddWithValue("@colC10", mvarC10)
            .Parameters.AddWithValue("@colSCI_1", mvarSCI_1)
            .Parameters.AddWithValue("@colB21", mvarB21)
            .Parameters.AddWithValue("@colC21", mvarC21)
            .Parameters.AddWithValue("@colSCI_2", mvarSCI_2)
            .Parameters.AddWithValue("@colB38", mvarB38)
            .Parameters.AddWithValue("@colC38", mvarC38)
            .Parameters.AddWithValue("@colD38", mvarD38)
            .Parameters.AddWithValue("@colE38", mvarE38)
            .Parameters.AddWithValue("@colF38", mvarF38)
            .Parameters.AddWithValue("@colSCI_3", mvarSCI_3)
            .Parameters.AddWithValue("@colB50", mvarB50)
            .Parameters.AddWithValue("@colC50", mvarC50)
            .Parameters.AddWithValue("@colD50", mvarD50)
            .Parameters.AddWithValue("@colSCE_1", mvarSCE_1)
            .Parameters.AddWithValue("@colB51", mvarB51)
            .Parameters.AddWithValue("@colSCE_2", mvarSCE_2)
            .Parameters.AddWithValue("@colB54", mvarB54)
            .Parameters.AddWithValue("@colSCE_3", mvarSCE_3)
            .Parameters.AddWithValue("@colB64", mvarB64)
            .Parameters.AddWithValue("@colC64", mvarC64)
            .Parameters.AddWithValue("@colD64", mvarD64)
            .Parameters.AddWithValue("@colE64", mvarE64)
            .Parameters.AddWithValue("@colSCE_4", mvarSCE_4)
            .Parameters.AddWithValue("@colSCE_5", mvarSCE_5)
            .Parameters.AddWithValue("@colSCE_6", mvarSCE_6)
            .Parameters.AddWithValue("@colB75", mvarB75)
            .Parameters.AddWithValue("@colC75", mvarC75)
            .Parameters.AddWithValue("@colD75", mvarD75)
            .Parameters.AddWithValue("@colSCE_7", mvarSCE_7)
            .Parameters.AddWithValue("@colSCE_8", mvarSCE_8)
            .Parameters.AddWithValue("@colSCE_9", mvarSCE_9)
        End With

        ' Open sits inside the Try here, so a connection failure is also shown in the message box
        ' instead of reaching the caller.
        Try
            connD_CRISI.Open()
            ' The affected-row count from ExecuteNonQuery is discarded, so a zero-row update looks
            ' the same as a successful one.
            cmd.ExecuteNonQuery()
            connD_CRISI.Close()
        Catch ex As Exception
            ' Closing here lets the instance open the connection again on its next call after a
            ' failed statement.
            connD_CRISI.Close()
            MessageBox.Show(ex.Message.ToString, "Error Messag")
        End Try
    End Sub

    ''' <summary>
    ''' Loads by ID and confirms the match by comparing the loaded ID with vId. For Locate(42) with
    ''' row 42 present, the result is True and CurrentId is 42. With no such row, ID stays 0, so the
    ''' result is False and CurrentId is 0. Locate(0) with no row returns True, because 0 = 0, while
    ''' SELEZIONATO stays False.
    ''' </summary>
    Friend Function Locate(ByVal vId As Long) As Boolean
        Dim Trovato As Boolean

        ' Errors from opening the connection or running the query come out of ConnettiDati
        ' uncaught and pass through Locate to its caller.
        ConnettiDati(vId)
        If mvarID = vId Then
            CurrentId = vId
            Trovato = True
        Else
            CurrentId = 0
            ' Resets the fields again, so a miss always leaves a cleared record whatever
            ' ConnettiDati left.
            SvuotaCampi()
            mvarSelezionato = False
            Trovato = False
        End If

        Locate = Trovato

    End Function

    ''' <summary>
    ''' Inserts the current field values as a new row and returns its ID, or 0 when the INSERT
    ''' fails. Neither CurrentId nor SELEZIONATO is changed, so the instance doesn't count as loaded
    ''' afterwards.
    ''' </summary>
    Friend Function Inserisci(Optional ByVal Vid As Long = 0) As Long

        ' An argument of 0 means "generate": the ID then comes from xSys.GetNextTicket(0). Any
        ' other value is used as the new row's ID as given.
        If Vid = 0 Then Vid = xSys.GetNextTicket(0)

        Dim strSql As String = String.Empty
        ' Unlike Registra, the ID is sent as the @colID parameter, not joined into the SQL text.
        strSql = "INSERT INTO " & mvarTableName.ToString & " ([ID], [ID_D_VERSIONE], [B8], [C8], [C10], [SCI_1], [B21], [C21], [SCI_2], [B38], [C38], [D38], [E38], [F38], [SCI_3], [B50], [C50], [D50], [SCE_1], [B51], [SCE_2], [B54], [SCE_3], [B64], [C64], [D64], [E64], [SCE_4], [SCE_5], [SCE_6], [B75], [C75], [D75], [SCE_7], [SCE_8], [SCE_9]) "
        strSql += " VALUES (@colID, @colID_D_VERSIONE, @colB8, @colC8, @colC10, @colSCI_1, @colB21, @colC21, @colSCI_2, @colB38, @colC38, @colD38, @colE38, @colF38, @colSCI_3, @colB50, @colC50, @colD50, @colSCE_1, @colB51, @colSCE_2, @colB54, @colSCE_3, @colB64, @colC64, @colD64, @colE64, @colSCE_4, @colSCE_5, @colSCE_6, @colB75, @colC75, @colD75, @colSCE_7, @colSCE_8, @colSCE_9) "
        Dim cmd As New SqlCommand
        With cmd
            .Connection = connD_CRISI
            .CommandType = CommandType.Text
            .CommandText = strSql
            ' Inserts the current field values. Right after SvuotaCampi, that means every amount
            ' is 0 and every indicator is False.
            .Parameters.AddWithValue("@colID", Vid)
            .Parameters.AddWithValue("@colID_D_VERSIONE", mvarID_D_VERSIONE)
            .Parameters.AddWithValue("@colB8", mvarB8)
            .Parameters.AddWithValue("@colC8", mvarC8)
            .Parameters.AddWithValue("@colC10", mvarC10)
            .Parameters.AddWithValue("@colSCI_1", mvarSCI_1)
            .Parameters.AddWithValue("@colB21", mvarB21)
            .Parameters.AddWithValue("@colC21", mvarC21)
            .Parameters.AddWithValue("@colSCI_2", mvarSCI_2)
            .Parameters.AddWithValue("@colB38", mvarB38)
            .Parameters.AddWithValue("@colC38", mvarC38)
            .Parameters.AddWithValue("@colD38", mvarD38)
            .Parameters.AddWithValue("@colE38", mvarE38)
            .Parameters.AddWithValue("@colF38", mvarF38)
            .Parameters.AddWithValue("@colSCI_3", mvarSCI_3)
            .Parameters.AddWithValue("@colB50", mvarB50)
            .Parameters.AddWithValue("@colC50", mvarC50)
            .Parameters.AddWithValue("@colD50", mvarD50)
            .Parameters.AddWithValue("@colSCE_1", mvarSCE_1)
            .Parameters.AddWithValue("@colB51", mvarB51)
            .Parameters.AddWithValue("@colSCE_2", mvarSCE_2)
            .Parameters.AddWithValue("@colB54", mvarB54)
            .Parameters.AddWithValue("@colSCE_3", mvarSCE_3)
            .Parameters.AddWithValue("@colB64", mvarB64)
            .Parameters.AddWithValue("@colC64", mvarC64)
            .Parameters.AddWithValue("@colD64", mvarD64)
            .Parameters.AddWithValue("@colE64", mvarE64)
            .Parameters.AddWithValue("@colSCE_4", mvarSCE_4)
            .Parameters.AddWithValue("@colSCE_5", mvarSCE_5)
            .Parameters.AddWithValue("@colSCE_6", mvarSCE_6)
            .Parameters.AddWithValue("@colB75", mvarB75)
            .Parameters.AddWithValue("@colC75", mvarC75)
            .Parameters.AddWithValue("@colD75", mvarD75)
            .Parameters.AddWithValue("@colSCE_7", mvarSCE_7)
            .Parameters.AddWithValue("@colSCE_8", mvarSCE_8)
            .Parameters.AddWithValue("@colSCE_9", mvarSCE_9)
        End With

        ' mvarID is assigned only after ExecuteNonQuery succeeds, so a failed insert keeps the
        ' previous ID in memory.
        Try
            connD_CRISI.Open()
            cmd.ExecuteNonQuery()
            connD_CRISI.Close()
            mvarID = Vid
            Inserisci = mvarID
        Catch ex As Exception
            connD_CRISI.Close()
            MessageBox.Show(ex.Message.ToString, "Error Message")
            ' A return of 0 is the only failure signal the caller gets, apart from the message
            ' box.
            Inserisci = 0
        End Try

    End Function
    ''' <summary>
    ''' Deletes the row with ID xid through EliminaRecord, then resets the in-memory record even if
    ''' it held a different row. An xid of 0 does nothing, and the fields stay as they were.
    ''' </summary>
    Public Sub Elimina(ByVal xid As Long)

        CurrentId = xid
        If CurrentId <> 0 Then

            ' Receives the table name and the ID. How the delete is done, and its errors, depend
            ' on EliminaRecord.
            EliminaRecord(mvarTableName, CurrentId)
            ' After deletion the in-memory record is reset, so ID becomes 0, indicators become
            ' False and SELEZIONATO becomes False.
            SvuotaCampi()

        End If

    End Sub
    ''' <summary>
    ''' Loads the row whose ID_D_VERSIONE equals vId and confirms it by comparing that column.
    ''' CurrentId receives the row's own ID, not vId. For example, LocateVersione(7) that finds row
    ''' 42 returns True with CurrentId 42. LocateVersione(0) with no match returns True, because the
    ''' reset ID_D_VERSIONE is 0, while SELEZIONATO stays False.
    ''' </summary>
    Friend Function LocateVersione(ByVal vId As Long) As Boolean
        Dim Trovato As Boolean

        ' Errors from opening the connection or running the query come out of ConnettiDatiVersione
        ' uncaught and reach the caller.
        ConnettiDatiVersione(vId)
        If mvarID_D_VERSIONE = vId Then
            CurrentId = mvarID
            Trovato = True
        Else
            CurrentId = 0
            ' A miss leaves a fully reset record, as in Locate.
            SvuotaCampi()
            mvarSelezionato = False
            Trovato = False
        End If

        LocateVersione = Trovato

    End Function

    ''' <summary>
    ''' Same steps as ConnettiDati, but filters on ID_D_VERSIONE. Several rows may match, and the
    ''' query has no ORDER BY, so when SingleRow limits the read, the SQL text doesn't fix which
    ''' matching row is kept.
    ''' </summary>
    Public Sub ConnettiDatiVersione(ByVal vData As Long)
        Dim dataReader As SqlDataReader
        ' vData is joined in as digits, as in ConnettiDati. For example, 7 gives "... where
        ' ID_D_VERSIONE=7".
        Dim sqlCmd = New SqlCommand("Select * from " & mvarTableName & " where ID_D_VERSIONE=" & vData.ToString(), connD_CRISI)

        SvuotaCampi()

        ' Open is outside the Try, so its failure reaches the caller directly. An ExecuteReader
        ' failure closes the connection and is rethrown.
        connD_CRISI.Open()
        Try
            dataReader = sqlCmd.ExecuteReader(CommandBehavior.SingleRow)
        Catch
            connD_CRISI.Close()
            Throw
        End Try

        Using dataReader
            Try
                Do While dataReader.Read
                    ' As in ConnettiDati, a NULL or unconvertible ID throws into the Catch, which
                    ' resets everything.
                    mvarID = dataReader("ID")
                    ' The WHERE clause excludes rows where this column is NULL, so a matched row
                    ' always supplies a value here.
                    If Not IsDBNull(dataReader("ID_D_VERSIONE")) Then mvarID_D_VERSIONE = dataReader("ID_D_VERSIONE")
                    If Not IsDBNull(dataReader("B8")) Then mvarB8 = dataReader("B8")
                    If Not IsDBNull(dataReader("C8")) Then mvarC8 = dataReader("C8")
                    If Not IsDBNull(dataReader("C10")) Then mvarC10 = dataReader("C10")
                    If Not IsDBNull(dataReader("SCI_1")) Then mvarSCI_1 = dataReader("SCI_1")
                    If Not IsDBNull(dataReader("B21")) Then mvarB21 = dataReader("B21")
                    If Not IsDBNull(dataReader("C21")) Then mvarC21 = dataReader("C21")
                    If Not IsDBNull(dataReader("SCI_2")) Then mvarSCI_2 = dataReader("SCI_2")
                    If Not IsDBNull(dataReader("B38")) Then mvarB38 = dataReader("B38")
                    If Not IsDBNull(dataReader("C38")) Then mvarC38 = dataReader("C38")
                    If Not IsDBNull(dataReader("D38")) Then mvarD38 = dataReader("D38")
                    If Not IsDBNull(dataReader("E38")) Then mvarE38 = dataReader("E38")
                    If Not IsDBNull(dataReader("F38")) Then mvarF38 = dataReader("F38")
                    If Not IsDBNull(dataReader("SCI_3")) Then mvarSCI_3 = dataReader("SCI_3")
                    If Not IsDBNull(dataReader("B50")) Then mvarB50 = dataReader("B50")
                    If Not IsDBNull(dataReader("C50")) Then mvarC50 = dataReader("C50")
                    If Not IsDBNull(dataReader("D50")) Then mvarD50 = dataReader("D50")
                    If Not IsDBNull(dataReader("SCE_1")) Then mvarSCE_1 = dataReader("SCE_1")
                    If Not IsDBNull(dataReader("B51")) Then mvarB51 = dataReader("B51")
                    If Not IsDBNull(dataReader("SCE_2")) Then mvarSCE_2 = dataReader("SCE_2")
                    If Not IsDBNull(dataReader("B54")) Then mvarB54 = dataReader("B54")
                    If Not IsDBNull(dataReader("SCE_3")) Then mvarSCE_3 = dataReader("SCE_3")
                    If Not IsDBNull(dataReader("B64")) Then mvarB64 = dataReader("B64")
                    If Not IsDBNull(dataReader("C64")) Then mvarC64 = dataReader("C64")
                    If Not IsDBNull(dataReader("D64")) Then mvarD64 = dataReader("D64")
                    If Not IsDBNull(dataReader("E64")) Then mvarE64 = dataReader("E64")
                    If Not IsDBNull(dataReader("SCE_4")) Then mvarSCE_4 = dataReader("SCE_4")
                    If Not IsDBNull(dataReader("SCE_5")) Then mvarSCE_5 = dataReader("SCE_5")
                    If Not IsDBNull(dataReader("SCE_6")) Then mvarSCE_6 = dataReader("SCE_6")
                    If Not IsDBNull(dataReader("B75")) Then mvarB75 = dataReader("B75")
                    If Not IsDBNull(dataReader("C75")) Then mvarC75 = dataReader("C75")
                    If Not IsDBNull(dataReader("D75")) Then mvarD75 = dataReader("D75")
                    If Not IsDBNull(dataReader("SCE_7")) Then mvarSCE_7 = dataReader("SCE_7")
                    If Not IsDBNull(dataReader("SCE_8")) Then mvarSCE_8 = dataReader("SCE_8")
                    If Not IsDBNull(dataReader("SCE_9")) Then mvarSCE_9 = dataReader("SCE_9")
                    ' Set only after the whole row has been copied, so LocateVersione's compare
                    ' runs against a complete record.
                    mvarSelezionato = True
                Loop
            Catch ex As Exception
                ' A failed read leaves ID_D_VERSIONE at 0, so LocateVersione reports a miss for
                ' any nonzero vId.
                SvuotaCampi()
                mvarSelezionato = False
            End Try
        End Using
        connD_CRISI.Close()

    End Sub

End Class

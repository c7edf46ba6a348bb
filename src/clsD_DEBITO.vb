''' <summary>
''' Holds one row of the D_DEBITO table in private fields, one per column, and moves it between
''' those fields and a SQL Server database through a single SqlConnection built from FileConfig.
''' ConnettiDati and ConnettiDatiVersione load a row by ID or by ID_D_VERSIONE, each after
''' SvuotaCampi has reset every field. Locate and LocateVersione wrap them to report whether the
''' wanted row was found and to record its ID in CurrentId. Callers then read or change the public
''' properties, which only touch the fields, and save them with Registra, which updates the row
''' whose ID is in mvarID, or with Inserisci, which adds a new row. Elimina passes deletion to
''' VariabiliDatabase.EliminaRecord and then clears the fields, while SELEZIONATO tells whether the
''' last load actually copied a row.
''' </summary>
Public Class clsD_DEBITO
    ''' <summary>
    ''' Table name used by every SQL statement built here and passed to EliminaRecord, so a change
    ''' of table name is made only in this value.
    ''' </summary>
    Dim mvarTableName As String = "D_DEBITO"
    ''' <summary>
    ''' Holds the ID of the row last found by Locate or LocateVersione, or the id last passed to
    ''' Elimina; it is set to 0 when a lookup fails and is not touched by SvuotaCampi.
    ''' </summary>
    Dim CurrentId As Long = 0
    ''' <summary>
    ''' One connection per instance, reused by every method: each method opens it just before its
    ''' command runs and closes it in a Finally block. SqlConnection.Open throws if the connection
    ''' is already open, so two methods of the same instance must not run at the same time.
    ''' </summary>
    Dim connD_DEBITO As New SqlClient.SqlConnection(FileConfig)


    '------------------- CONNESSIONE DATI------------------------------
    'subroutine di connessione al record
    '--------------------------------------------------------------
    '-------------------------------------------------------------
    Sub ConnettiDati(ByVal vData As Long)

        ' The filter is built from the text of a Long, so it holds only digits and an optional
        ' minus sign; for vData 42 the command reads Select * from D_DEBITO where id=42.
        Dim CmdRecord As New SqlClient.SqlCommand("Select * from " & mvarTableName & " where id=" & vData.ToString, connD_DEBITO)
        ' Fields are reset before the read so that, when no row has this ID, the object ends with
        ' zeros, empty strings and SELEZIONATO False rather than values left over from an earlier
        ' record.
        Call SvuotaCampi()
        Try
        ' Open and ExecuteReader sit outside the inner Try, so a connection or query failure is
        ' not caught in this method: it goes on to the caller, with the fields already cleared and
        ' the Finally below closing the connection.
        connD_DEBITO.Open()

        ' SingleRow asks the provider for at most one row, and Using disposes the reader even when
        ' the copy below throws.
        Using rec As SqlClient.SqlDataReader = CmdRecord.ExecuteReader(CommandBehavior.SingleRow)

            Try
                ' With SingleRow the loop body runs once when the row exists and not at all when
                ' it does not.
                Do While rec.Read
                    ' ID is copied without a DBNull check because it is the column the row was
                    ' selected by; the late-bound rec!ID form reads the column by name and
                    ' converts it to Long on assignment.
                    mvarID = rec!ID

                    ' Each nullable column is copied only when it holds a value; a NULL leaves the
                    ' default SvuotaCampi put there, 0 for numbers and an empty string for text,
                    ' so callers see a NULL and a stored zero or empty string alike.
                    If Not IsDBNull(rec!ID_D_VERSIONE) Then mvarID_D_VERSIONE = rec!ID_D_VERSIONE
                    If Not IsDBNull(rec!D_A) Then mvarD_A = rec!D_A
                    If Not IsDBNull(rec!D_B) Then mvarD_B = rec!D_B
                    If Not IsDBNull(rec!D_C) Then mvarD_C = rec!D_C
                    If Not IsDBNull(rec!D_D) Then mvarD_D = rec!D_D
                    If Not IsDBNull(rec!A_A_1_AC) Then mvarA_A_1_AC = rec!A_A_1_AC
                    If Not IsDBNull(rec!A_A_1_AP) Then mvarA_A_1_AP = rec!A_A_1_AP
                    If Not IsDBNull(rec!A_A_2_AC) Then mvarA_A_2_AC = rec!A_A_2_AC
                    If Not IsDBNull(rec!A_A_2_AP) Then mvarA_A_2_AP = rec!A_A_2_AP
                    If Not IsDBNull(rec!A_A_3_SCADUTI_AC) Then mvarA_A_3_SCADUTI_AC = rec!A_A_3_SCADUTI_AC
                    If Not IsDBNull(rec!A_A_3_SCADUTI_AP) Then mvarA_A_3_SCADUTI_AP = rec!A_A_3_SCADUTI_AP
                    If Not IsDBNull(rec!A_A_3_ISCRITTI_AC) Then mvarA_A_3_ISCRITTI_AC = rec!A_A_3_ISCRITTI_AC
                    If Not IsDBNull(rec!A_A_3_ISCRITTI_AP) Then mvarA_A_3_ISCRITTI_AP = rec!A_A_3_ISCRITTI_AP
                    If Not IsDBNull(rec!A_A_4_SCADUTI_AC) Then mvarA_A_4_SCADUTI_AC = rec!A_A_4_SCADUTI_AC
                    If Not IsDBNull(rec!A_A_4_SCADUTI_AP) Then mvarA_A_4_SCADUTI_AP = rec!A_A_4_SCADUTI_AP
                    If Not IsDBNull(rec!A_A_4_ISCRITTI_AC) Then mvarA_A_4_ISCRITTI_AC = rec!A_A_4_ISCRITTI_AC
                    If Not IsDBNull(rec!A_A_4_ISCRITTI_AP) Then mvarA_A_4_ISCRITTI_AP = rec!A_A_4_ISCRITTI_AP
                    If Not IsDBNull(rec!A_B_DEBITO_AC) Then mvarA_B_DEBITO_AC = rec!A_B_DEBITO_AC
                    If Not IsDBNull(rec!A_B_DEBITO_AP) Then mvarA_B_DEBITO_AP = rec!A_B_DEBITO_AP
                    If Not IsDBNull(rec!A_C_CREDITO_AC) Then mvarA_C_CREDITO_AC = rec!A_C_CREDITO_AC
                    If Not IsDBNull(rec!A_C_CREDITO_AP) Then mvarA_C_CREDITO_AP = rec!A_C_CREDITO_AP
                    If Not IsDBNull(rec!A_D_RATE_AC) Then mvarA_D_RATE_AC = rec!A_D_RATE_AC
                    If Not IsDBNull(rec!A_D_RATE_AP) Then mvarA_D_RATE_AP = rec!A_D_RATE_AP
                    If Not IsDBNull(rec!A_E_INVESTIMENTI_AC) Then mvarA_E_INVESTIMENTI_AC = rec!A_E_INVESTIMENTI_AC
                    If Not IsDBNull(rec!A_E_INVESTIMENTI_AP) Then mvarA_E_INVESTIMENTI_AP = rec!A_E_INVESTIMENTI_AP
                    If Not IsDBNull(rec!A_F_RISORSE_AC) Then mvarA_F_RISORSE_AC = rec!A_F_RISORSE_AC
                    If Not IsDBNull(rec!A_F_RISORSE_AP) Then mvarA_F_RISORSE_AP = rec!A_F_RISORSE_AP
                    If Not IsDBNull(rec!A_G_FINANZIARIE_AC) Then mvarA_G_FINANZIARIE_AC = rec!A_G_FINANZIARIE_AC
                    If Not IsDBNull(rec!A_G_FINANZIARIE_AP) Then mvarA_G_FINANZIARIE_AP = rec!A_G_FINANZIARIE_AP
                    If Not IsDBNull(rec!A_H_STIMA_AC) Then mvarA_H_STIMA_AC = rec!A_H_STIMA_AC
                    If Not IsDBNull(rec!A_H_STIMA_AP) Then mvarA_H_STIMA_AP = rec!A_H_STIMA_AP
                    If Not IsDBNull(rec!A_TOTALE_AC) Then mvarA_TOTALE_AC = rec!A_TOTALE_AC
                    If Not IsDBNull(rec!A_TOTALE_AP) Then mvarA_TOTALE_AP = rec!A_TOTALE_AP
                    If Not IsDBNull(rec!B_A_MOL_AC) Then mvarB_A_MOL_AC = rec!B_A_MOL_AC
                    If Not IsDBNull(rec!B_A_MOL_AP) Then mvarB_A_MOL_AP = rec!B_A_MOL_AP
                    If Not IsDBNull(rec!B_B_INVESTIMENTI_AC) Then mvarB_B_INVESTIMENTI_AC = rec!B_B_INVESTIMENTI_AC
                    If Not IsDBNull(rec!B_B_INVESTIMENTI_AP) Then mvarB_B_INVESTIMENTI_AP = rec!B_B_INVESTIMENTI_AP
                    If Not IsDBNull(rec!B_C_IMPOSTE_AC) Then mvarB_C_IMPOSTE_AC = rec!B_C_IMPOSTE_AC
                    If Not IsDBNull(rec!B_C_IMPOSTE_AP) Then mvarB_C_IMPOSTE_AP = rec!B_C_IMPOSTE_AP
                    If Not IsDBNull(rec!B_TOTALE_AC) Then mvarB_TOTALE_AC = rec!B_TOTALE_AC
                    If Not IsDBNull(rec!B_TOTALE_AP) Then mvarB_TOTALE_AP = rec!B_TOTALE_AP
                    ' RAPPORTO_AC and RAPPORTO_AP go into Single fields, so whatever numeric type
                    ' the column has is converted to Single on assignment.
                    If Not IsDBNull(rec!RAPPORTO_AC) Then mvarRAPPORTO_AC = rec!RAPPORTO_AC
                    If Not IsDBNull(rec!RAPPORTO_AP) Then mvarRAPPORTO_AP = rec!RAPPORTO_AP
                    If Not IsDBNull(rec!D_ALLEGATI) Then mvarD_ALLEGATI = rec!D_ALLEGATI

                    ' Set inside the loop after the last column, so it turns True only once every
                    ' column of the row has been copied without error.
                    mvarSelezionato = True
                Loop
            Catch ex As Exception
                ' A failure while copying, such as a value that cannot convert to its field's
                ' type, wipes the partial copy so the object does not keep a mix of new and old
                ' values; the exception is not passed on, and the caller sees only SELEZIONATO
                ' False and ID 0.
                SvuotaCampi()
                mvarSelezionato = False
            End Try


        End Using

        Finally
            ' Runs whether the read succeeded, found nothing or threw, so the shared connection is
            ' closed before the next method tries to open it.
            connD_DEBITO.Close()
        End Try

    End Sub

    '----------------------------------------------------------------------
    Dim mvarSelezionato As Boolean = False
    ''' <summary>
    ''' True only after ConnettiDati or ConnettiDatiVersione has copied a row; SvuotaCampi, the
    ''' error paths and the failed lookups in Locate and LocateVersione set it back to False.
    ''' Inserisci and Registra leave it as it is.
    ''' </summary>
    Public ReadOnly Property SELEZIONATO() As Boolean
        Get
            SELEZIONATO = mvarSelezionato
        End Get
    End Property

    '----------------------------------------------------------------------
    Dim mvarID As Long = 0

    ''' <summary>
    ''' Setting ID changes which row Registra will update, because Registra builds its WHERE clause
    ''' from this field; Inserisci overwrites it with the inserted key once the insert succeeds.
    ''' </summary>
    Public Property ID() As Long
        Get
            ID = mvarID
        End Get
        Set(ByVal value As Long)
            mvarID = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarID_D_VERSIONE As Long = 0

    ''' <summary>
    ''' This value is written by Registra and Inserisci like the other columns, and it is also the
    ''' search key used by ConnettiDatiVersione and LocateVersione.
    ''' </summary>
    Public Property ID_D_VERSIONE() As Long
        Get
            ID_D_VERSIONE = mvarID_D_VERSIONE
        End Get
        Set(ByVal value As Long)
            mvarID_D_VERSIONE = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarD_A As String = ""

    ''' <summary>
    ''' The four D_ text properties start as empty strings and SvuotaCampi resets them to empty
    ''' strings, so they hold Nothing only if a caller assigns it.
    ''' </summary>
    Public Property D_A() As String
        Get
            D_A = mvarD_A
        End Get
        Set(ByVal value As String)
            mvarD_A = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarD_B As String = ""

    Public Property D_B() As String
        Get
            D_B = mvarD_B
        End Get
        Set(ByVal value As String)
            mvarD_B = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarD_C As String = ""

    Public Property D_C() As String
        Get
            D_C = mvarD_C
        End Get
        Set(ByVal value As String)
            mvarD_C = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarD_D As String = ""

    Public Property D_D() As String
        Get
            D_D = mvarD_D
        End Get
        Set(ByVal value As String)
            mvarD_D = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_A_1_AC As Decimal = 0

    ''' <summary>
    ''' Each Decimal property from here on comes in an _AC and _AP pair, backed by a field and a
    ''' column of the same name and defaulting to 0. Adding a column means adding its field, its
    ''' property, its line in both load methods, SvuotaCampi, the SET list and parameters of
    ''' Registra, and the column list, VALUES list and parameters of Inserisci.
    ''' </summary>
    Public Property A_A_1_AC() As Decimal
        Get
            A_A_1_AC = mvarA_A_1_AC
        End Get
        Set(ByVal value As Decimal)
            mvarA_A_1_AC = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_A_1_AP As Decimal = 0

    Public Property A_A_1_AP() As Decimal
        Get
            A_A_1_AP = mvarA_A_1_AP
        End Get
        Set(ByVal value As Decimal)
            mvarA_A_1_AP = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_A_2_AC As Decimal = 0

    Public Property A_A_2_AC() As Decimal
        Get
            A_A_2_AC = mvarA_A_2_AC
        End Get
        Set(ByVal value As Decimal)
            mvarA_A_2_AC = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_A_2_AP As Decimal = 0

    Public Property A_A_2_AP() As Decimal
        Get
            A_A_2_AP = mvarA_A_2_AP
        End Get
        Set(ByVal value As Decimal)
            mvarA_A_2_AP = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_A_3_SCADUTI_AC As Decimal = 0

    Public Property A_A_3_SCADUTI_AC() As Decimal
        Get
            A_A_3_SCADUTI_AC = mvarA_A_3_SCADUTI_AC
        End Get
        Set(ByVal value As Decimal)
            mvarA_A_3_SCADUTI_AC = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_A_3_SCADUTI_AP As Decimal = 0

    Public Property A_A_3_SCADUTI_AP() As Decimal
        Get
            A_A_3_SCADUTI_AP = mvarA_A_3_SCADUTI_AP
        End Get
        Set(ByVal value As Decimal)
            mvarA_A_3_SCADUTI_AP = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_A_3_ISCRITTI_AC As Decimal = 0

    Public Property A_A_3_ISCRITTI_AC() As Decimal
        Get
            A_A_3_ISCRITTI_AC = mvarA_A_3_ISCRITTI_AC
        End Get
        Set(ByVal value As Decimal)
            mvarA_A_3_ISCRITTI_AC = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_A_3_ISCRITTI_AP As Decimal = 0

    Public Property A_A_3_ISCRITTI_AP() As Decimal
        Get
            A_A_3_ISCRITTI_AP = mvarA_A_3_ISCRITTI_AP
        End Get
        Set(ByVal value As Decimal)
            mvarA_A_3_ISCRITTI_AP = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_A_4_SCADUTI_AC As Decimal = 0

    Public Property A_A_4_SCADUTI_AC() As Decimal
        Get
            A_A_4_SCADUTI_AC = mvarA_A_4_SCADUTI_AC
        End Get
        Set(ByVal value As Decimal)
            mvarA_A_4_SCADUTI_AC = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_A_4_SCADUTI_AP As Decimal = 0

    Public Property A_A_4_SCADUTI_AP() As Decimal
        Get
            A_A_4_SCADUTI_AP = mvarA_A_4_SCADUTI_AP
        End Get
        Set(ByVal value As Decimal)
            mvarA_A_4_SCADUTI_AP = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_A_4_ISCRITTI_AC As Decimal = 0

    Public Property A_A_4_ISCRITTI_AC() As Decimal
        Get
            A_A_4_ISCRITTI_AC = mvarA_A_4_ISCRITTI_AC
        End Get
        Set(ByVal value As Decimal)
            mvarA_A_4_ISCRITTI_AC = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_A_4_ISCRITTI_AP As Decimal = 0

    Public Property A_A_4_ISCRITTI_AP() As Decimal
        Get
            A_A_4_ISCRITTI_AP = mvarA_A_4_ISCRITTI_AP
        End Get
        Set(ByVal value As Decimal)
            mvarA_A_4_ISCRITTI_AP = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_B_DEBITO_AC As Decimal = 0

    Public Property A_B_DEBITO_AC() As Decimal
        Get
            A_B_DEBITO_AC = mvarA_B_DEBITO_AC
        End Get
        Set(ByVal value As Decimal)
            mvarA_B_DEBITO_AC = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_B_DEBITO_AP As Decimal = 0

    Public Property A_B_DEBITO_AP() As Decimal
        Get
            A_B_DEBITO_AP = mvarA_B_DEBITO_AP
        End Get
        Set(ByVal value As Decimal)
            mvarA_B_DEBITO_AP = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_C_CREDITO_AC As Decimal = 0

    Public Property A_C_CREDITO_AC() As Decimal
        Get
            A_C_CREDITO_AC = mvarA_C_CREDITO_AC
        End Get
        Set(ByVal value As Decimal)
            mvarA_C_CREDITO_AC = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_C_CREDITO_AP As Decimal = 0

    Public Property A_C_CREDITO_AP() As Decimal
        Get
            A_C_CREDITO_AP = mvarA_C_CREDITO_AP
        End Get
        Set(ByVal value As Decimal)
            mvarA_C_CREDITO_AP = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_D_RATE_AC As Decimal = 0

    Public Property A_D_RATE_AC() As Decimal
        Get
            A_D_RATE_AC = mvarA_D_RATE_AC
        End Get
        Set(ByVal value As Decimal)
            mvarA_D_RATE_AC = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_D_RATE_AP As Decimal = 0

    Public Property A_D_RATE_AP() As Decimal
        Get
            A_D_RATE_AP = mvarA_D_RATE_AP
        End Get
        Set(ByVal value As Decimal)
            mvarA_D_RATE_AP = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_E_INVESTIMENTI_AC As Decimal = 0

    Public Property A_E_INVESTIMENTI_AC() As Decimal
        Get
            A_E_INVESTIMENTI_AC = mvarA_E_INVESTIMENTI_AC
        End Get
        Set(ByVal value As Decimal)
            mvarA_E_INVESTIMENTI_AC = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_E_INVESTIMENTI_AP As Decimal = 0

    Public Property A_E_INVESTIMENTI_AP() As Decimal
        Get
            A_E_INVESTIMENTI_AP = mvarA_E_INVESTIMENTI_AP
        End Get
        Set(ByVal value As Decimal)
            mvarA_E_INVESTIMENTI_AP = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_F_RISORSE_AC As Decimal = 0

    Public Property A_F_RISORSE_AC() As Decimal
        Get
            A_F_RISORSE_AC = mvarA_F_RISORSE_AC
        End Get
        Set(ByVal value As Decimal)
            mvarA_F_RISORSE_AC = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_F_RISORSE_AP As Decimal = 0

    Public Property A_F_RISORSE_AP() As Decimal
        Get
            A_F_RISORSE_AP = mvarA_F_RISORSE_AP
        End Get
        Set(ByVal value As Decimal)
            mvarA_F_RISORSE_AP = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_G_FINANZIARIE_AC As Decimal = 0

    Public Property A_G_FINANZIARIE_AC() As Decimal
        Get
            A_G_FINANZIARIE_AC = mvarA_G_FINANZIARIE_AC
        End Get
        Set(ByVal value As Decimal)
            mvarA_G_FINANZIARIE_AC = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_G_FINANZIARIE_AP As Decimal = 0

    Public Property A_G_FINANZIARIE_AP() As Decimal
        Get
            A_G_FINANZIARIE_AP = mvarA_G_FINANZIARIE_AP
        End Get
        Set(ByVal value As Decimal)
            mvarA_G_FINANZIARIE_AP = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_H_STIMA_AC As Decimal = 0

    Public Property A_H_STIMA_AC() As Decimal
        Get
            A_H_STIMA_AC = mvarA_H_STIMA_AC
        End Get
        Set(ByVal value As Decimal)
            mvarA_H_STIMA_AC = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_H_STIMA_AP As Decimal = 0

    Public Property A_H_STIMA_AP() As Decimal
        Get
            A_H_STIMA_AP = mvarA_H_STIMA_AP
        End Get
        Set(ByVal value As Decimal)
            mvarA_H_STIMA_AP = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_TOTALE_AC As Decimal = 0

    ''' <summary>
    ''' A_TOTALE_AC and A_TOTALE_AP are stored exactly as set; nothing in the class adds up the
    ''' other A_ amounts into them, so keeping the totals consistent is up to whoever assigns them.
    ''' </summary>
    Public Property A_TOTALE_AC() As Decimal
        Get
            A_TOTALE_AC = mvarA_TOTALE_AC
        End Get
        Set(ByVal value As Decimal)
            mvarA_TOTALE_AC = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarA_TOTALE_AP As Decimal = 0

    Public Property A_TOTALE_AP() As Decimal
        Get
            A_TOTALE_AP = mvarA_TOTALE_AP
        End Get
        Set(ByVal value As Decimal)
            mvarA_TOTALE_AP = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarB_A_MOL_AC As Decimal = 0

    Public Property B_A_MOL_AC() As Decimal
        Get
            B_A_MOL_AC = mvarB_A_MOL_AC
        End Get
        Set(ByVal value As Decimal)
            mvarB_A_MOL_AC = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarB_A_MOL_AP As Decimal = 0

    Public Property B_A_MOL_AP() As Decimal
        Get
            B_A_MOL_AP = mvarB_A_MOL_AP
        End Get
        Set(ByVal value As Decimal)
            mvarB_A_MOL_AP = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarB_B_INVESTIMENTI_AC As Decimal = 0

    Public Property B_B_INVESTIMENTI_AC() As Decimal
        Get
            B_B_INVESTIMENTI_AC = mvarB_B_INVESTIMENTI_AC
        End Get
        Set(ByVal value As Decimal)
            mvarB_B_INVESTIMENTI_AC = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarB_B_INVESTIMENTI_AP As Decimal = 0

    Public Property B_B_INVESTIMENTI_AP() As Decimal
        Get
            B_B_INVESTIMENTI_AP = mvarB_B_INVESTIMENTI_AP
        End Get
        Set(ByVal value As Decimal)
            mvarB_B_INVESTIMENTI_AP = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarB_C_IMPOSTE_AC As Decimal = 0

    Public Property B_C_IMPOSTE_AC() As Decimal
        Get
            B_C_IMPOSTE_AC = mvarB_C_IMPOSTE_AC
        End Get
        Set(ByVal value As Decimal)
            mvarB_C_IMPOSTE_AC = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarB_C_IMPOSTE_AP As Decimal = 0

    Public Property B_C_IMPOSTE_AP() As Decimal
        Get
            B_C_IMPOSTE_AP = mvarB_C_IMPOSTE_AP
        End Get
        Set(ByVal value As Decimal)
            mvarB_C_IMPOSTE_AP = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarB_TOTALE_AC As Decimal = 0

    ''' <summary>
    ''' B_TOTALE_AC and B_TOTALE_AP are likewise stored as given; the class does not combine
    ''' B_A_MOL, B_B_INVESTIMENTI and B_C_IMPOSTE into them.
    ''' </summary>
    Public Property B_TOTALE_AC() As Decimal
        Get
            B_TOTALE_AC = mvarB_TOTALE_AC
        End Get
        Set(ByVal value As Decimal)
            mvarB_TOTALE_AC = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarB_TOTALE_AP As Decimal = 0

    Public Property B_TOTALE_AP() As Decimal
        Get
            B_TOTALE_AP = mvarB_TOTALE_AP
        End Get
        Set(ByVal value As Decimal)
            mvarB_TOTALE_AP = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarRAPPORTO_AC As Single = 0

    ''' <summary>
    ''' RAPPORTO values are Single, unlike the Decimal amounts, so they keep about seven significant
    ''' digits and AddWithValue sends them to the server as real parameters. Like the totals, they
    ''' are stored as given and not computed here.
    ''' </summary>
    Public Property RAPPORTO_AC() As Single
        Get
            RAPPORTO_AC = mvarRAPPORTO_AC
        End Get
        Set(ByVal value As Single)
            mvarRAPPORTO_AC = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarRAPPORTO_AP As Single = 0

    Public Property RAPPORTO_AP() As Single
        Get
            RAPPORTO_AP = mvarRAPPORTO_AP
        End Get
        Set(ByVal value As Single)
            mvarRAPPORTO_AP = value
        End Set
    End Property
    '----------------------------------------------------------------------
    Dim mvarD_ALLEGATI As String = ""

    ''' <summary>
    ''' D_ALLEGATI is handled as plain text; the class neither reads nor checks its content, it only
    ''' loads and saves it.
    ''' </summary>
    Public Property D_ALLEGATI() As String
        Get
            D_ALLEGATI = mvarD_ALLEGATI
        End Get
        Set(ByVal value As String)
            mvarD_ALLEGATI = value
        End Set
    End Property
    '----------------------------------------------------------------------

    Sub SvuotaCampi()
        ' Resets every column field to its default and clears SELEZIONATO; it runs before each
        ' load, after a failed copy or lookup, and after Elimina. CurrentId and the connection are
        ' left untouched.
        mvarID = 0
        mvarID_D_VERSIONE = 0
        mvarD_A = ""
        mvarD_B = ""
        mvarD_C = ""
        mvarD_D = ""
        ' Assigning Nothing to a Decimal or a Single gives that type's default value, 0, so these
        ' lines have the same effect as assigning 0.
        mvarA_A_1_AC = Nothing
        mvarA_A_1_AP = Nothing
        mvarA_A_2_AC = Nothing
        mvarA_A_2_AP = Nothing
        mvarA_A_3_SCADUTI_AC = Nothing
        mvarA_A_3_SCADUTI_AP = Nothing
        mvarA_A_3_ISCRITTI_AC = Nothing
        mvarA_A_3_ISCRITTI_AP = Nothing
        mvarA_A_4_SCADUTI_AC = Nothing
        mvarA_A_4_SCADUTI_AP = Nothing
        mvarA_A_4_ISCRITTI_AC = Nothing
        mvarA_A_4_ISCRITTI_AP = Nothing
        mvarA_B_DEBITO_AC = Nothing
        mvarA_B_DEBITO_AP = Nothing
        mvarA_C_CREDITO_AC = Nothing
        mvarA_C_CREDITO_AP = Nothing
        mvarA_D_RATE_AC = Nothing
        mvarA_D_RATE_AP = Nothing
        mvarA_E_INVESTIMENTI_AC = Nothing
        mvarA_E_INVESTIMENTI_AP = Nothing
        mvarA_F_RISORSE_AC = Nothing
        mvarA_F_RISORSE_AP = Nothing
        mvarA_G_FINANZIARIE_AC = Nothing
        mvarA_G_FINANZIARIE_AP = Nothing
        mvarA_H_STIMA_AC = Nothing
        mvarA_H_STIMA_AP = Nothing
        mvarA_TOTALE_AC = Nothing
        mvarA_TOTALE_AP = Nothing
        mvarB_A_MOL_AC = Nothing
        mvarB_A_MOL_AP = Nothing
        mvarB_B_INVESTIMENTI_AC = Nothing
        mvarB_B_INVESTIMENTI_AP = Nothing
        mvarB_C_IMPOSTE_AC = Nothing
        mvarB_C_IMPOSTE_AP = Nothing
        mvarB_TOTALE_AC = Nothing
        mvarB_TOTALE_AP = Nothing
        mvarRAPPORTO_AC = Nothing
        mvarRAPPORTO_AP = Nothing
        mvarD_ALLEGATI = ""
        mvarSelezionato = False

    End Sub

    '------------------ INIZIO FUNZIONI DI UPDATE------------------
    'funzione di update dei dati
    '----------------------------------------------------------------------
    Sub Registra()

        ' Writes every field except ID back to the row whose ID equals mvarID. It does not look at
        ' SELEZIONATO, so it runs for whatever ID the field holds, whether it came from a load,
        ' from Inserisci or from the ID setter.
        Dim sQry As String = String.Empty

        ' ID is kept out of SET and used only in the WHERE clause, so an update cannot change a
        ' row's key; for mvarID 42 the statement ends with WHERE ID=42, and if no row has that ID
        ' the update affects nothing and raises no error.
        sQry &= "UPDATE  " & mvarTableName.ToString & " SET ID_D_VERSIONE=@colID_D_VERSIONE, " &
            "D_A=@colD_A, " &
            "D_B=@colD_B, " &
            "D_C=@colD_C, " &
            "D_D=@colD_D, " &
            "A_A_1_AC=@colA_A_1_AC, " &
            "A_A_1_AP=@colA_A_1_AP, " &
            "A_A_2_AC=@colA_A_2_AC, " &
            "A_A_2_AP=@colA_A_2_AP, " &
            "A_A_3_SCADUTI_AC=@colA_A_3_SCADUTI_AC, " &
            "A_A_3_SCADUTI_AP=@colA_A_3_SCADUTI_AP, " &
            "A_A_3_ISCRITTI_AC=@colA_A_3_ISCRITTI_AC, " &
            "A_A_3_ISCRITTI_AP=@colA_A_3_ISCRITTI_AP, " &
            "A_A_4_SCADUTI_AC=@colA_A_4_SCADUTI_AC, " &
            "A_A_4_SCADUTI_AP=@colA_A_4_SCADUTI_AP, " &
            "A_A_4_ISCRITTI_AC=@colA_A_4_ISCRITTI_AC, " &
            "A_A_4_ISCRITTI_AP=@colA_A_4_ISCRITTI_AP, " &
            "A_B_DEBITO_AC=@colA_B_DEBITO_AC, " &
            "A_B_DEBITO_AP=@colA_B_DEBITO_AP, " &
            "A_C_CREDITO_AC=@colA_C_CREDITO_AC, " &
            "A_C_CREDITO_AP=@colA_C_CREDITO_AP, " &
            "A_D_RATE_AC=@colA_D_RATE_AC, " &
            "A_D_RATE_AP=@colA_D_RATE_AP, " &
            "A_E_INVESTIMENTI_AC=@colA_E_INVESTIMENTI_AC, " &
            "A_E_INVESTIMENTI_AP=@colA_E_INVESTIMENTI_AP, " &
            "A_F_RISORSE_AC=@colA_F_RISORSE_AC, " &
            "A_F_RISORSE_AP=@colA_F_RISORSE_AP, " &
            "A_G_FINANZIARIE_AC=@colA_G_FINANZIARIE_AC, " &
            "A_G_FINANZIARIE_AP=@colA_G_FINANZIARIE_AP, " &
            "A_H_STIMA_AC=@colA_H_STIMA_AC, " &
            "A_H_STIMA_AP=@colA_H_STIMA_AP, " &
            "A_TOTALE_AC=@colA_TOTALE_AC, " &
            "A_TOTALE_AP=@colA_TOTALE_AP, " &
            "B_A_MOL_AC=@colB_A_MOL_AC, " &
            "B_A_MOL_AP=@colB_A_MOL_AP, " &
            "B_B_INVESTIMENTI_AC=@colB_B_INVESTIMENTI_AC, " &
            "B_B_INVESTIMENTI_AP=@colB_B_INVESTIMENTI_AP, " &
            "B_C_IMPOSTE_AC=@colB_C_IMPOSTE_AC, " &
            "B_C_IMPOSTE_AP=@colB_C_IMPOSTE_AP, " &
            "B_TOTALE_AC=@colB_TOTALE_AC, " &
            "B_TOTALE_AP=@colB_TOTALE_AP, " &
            "RAPPORTO_AC=@colRAPPORTO_AC, " &
            "RAPPORTO_AP=@colRAPPORTO_AP, " &
            "D_ALLEGATI=@colD_ALLEGATI " &
            "WHERE ID=" & mvarID.ToString

        ' A fresh command is built on each call, so parameters added below never pile up across
        ' calls.
        Dim cmdUpdate As New SqlClient.SqlCommand
        cmdUpdate.Connection = connD_DEBITO
        cmdUpdate.CommandType = CommandType.Text
        cmdUpdate.CommandText = sQry

        With cmdUpdate
            ' SqlClient binds parameters by name, so the order of these lines does not matter, but
            ' each name must match a placeholder in sQry exactly. AddWithValue takes the SQL type
            ' from the .NET type of the field: Long becomes bigint, String nvarchar, Decimal
            ' decimal and Single real.
            .Parameters.AddWithValue("@colID_D_VERSIONE", mvarID_D_VERSIONE)
            .Parameters.AddWithValue("@colD_A", mvarD_A)
            .Parameters.AddWithValue("@colD_B", mvarD_B)
            .Parameters.AddWithValue("@colD_C", mvarD_C)
            .Parameters.AddWithValue("@colD_D", mvarD_D)
            .Parameters.AddWithValue("@colA_A_1_AC", mvarA_A_1_AC)
            .Parameters.AddWithValue("@colA_A_1_AP", mvarA_A_1_AP)
            .Parameters.AddWithValue("@colA_A_2_AC", mvarA_A_2_AC)
            .Parameters.AddWithValue("@colA_A_2_AP", mvarA_A_2_AP)
            .Parameters.AddWithValue("@colA_A_3_SCADUTI_AC", mvarA_A_3_SCADUTI_AC)
            .Parameters.AddWithValue("@colA_A_3_SCADUTI_AP", mvarA_A_3_SCADUTI_AP)
            .Parameters.AddWithValue("@colA_A_3_ISCRITTI_AC", mvarA_A_3_ISCRITTI_AC)
            .Parameters.AddWithValue("@colA_A_3_ISCRITTI_AP", mvarA_A_3_ISCRITTI_AP)
            .Parameters.AddWithValue("@colA_A_4_SCADUTI_AC", mvarA_A_4_SCADUTI_AC)
            .Parameters.AddWithValue("@colA_A_4_SCADUTI_AP", mvarA_A_4_SCADUTI_AP)
            .Parameters.AddWithValue("@colA_A_4_ISCRITTI_AC", mvarA_A_4_ISCRITTI_AC)
            .Parameters.AddWithValue("@colA_A_4_ISCRITTI_AP", mvarA_A_4_ISCRITTI_AP)
            .Parameters.AddWithValue("@colA_B_DEBITO_AC", mvarA_B_DEBITO_AC)
            .Parameters.AddWithValue("@colA_B_DEBITO_AP", mvarA_B_DEBITO_AP)
            .Parameters.AddWithValue("@colA_C_CREDITO_AC", mvarA_C_CREDITO_AC)
            .Parameters.AddWithValue("@colA_C_CREDITO_AP", mvarA_C_CREDITO_AP)
            .Parameters.AddWithValue("@colA_D_RATE_AC", mvarA_D_RATE_AC)
            .Parameters.AddWithValue("@colA_D_RATE_AP", mvarA_D_RATE_AP)
            .Parameters.AddWithValue("@colA_E_INVESTIMENTI_AC", mvarA_E_INVESTIMENTI_AC)
            .Parameters.AddWithValue("@colA_E_INVESTIMENTI_AP", mvarA_E_INVESTIMENTI_AP)
            .Parameters.AddWithValue("@colA_F_RISORSE_AC", mvarA_F_RISORSE_AC)
            .Parameters.AddWithValue("@colA_F_RISORSE_AP", mvarA_F_RISORSE_AP)
            .Parameters.AddWithValue("@colA_G_FINANZIARIE_AC", mvarA_G_FINANZIARIE_AC)
            .Parameters.AddWithValue("@colA_G_FINANZIARIE_AP", mvarA_G_FINANZIARIE_AP)
            .Parameters.AddWithValue("@colA_H_STIMA_AC", mvarA_H_STIMA_AC)
            .Parameters.AddWithValue("@colA_H_STIMA_AP", mvarA_H_STIMA_AP)
            .Parameters.AddWithValue("@colA_TOTALE_AC", mvarA_TOTALE_AC)
            .Parameters.AddWithValue("@colA_TOTALE_AP", mvarA_TOTALE_AP)
            .Parameters.AddWithValue("@colB_A_MOL_AC", mvarB_A_MOL_AC)
            .Parameters.AddWithValue("@colB_A_MOL_AP", mvarB_A_MOL_AP)
            .Parameters.AddWithValue("@colB_B_INVESTIMENTI_AC", mvarB_B_INVESTIMENTI_AC)
            .Parameters.AddWithValue("@colB_B_INVESTIMENTI_AP", mvarB_B_INVESTIMENTI_AP)
            .Parameters.AddWithValue("@colB_C_IMPOSTE_AC", mvarB_C_IMPOSTE_AC)
            .Parameters.AddWithValue("@colB_C_IMPOSTE_AP", mvarB_C_IMPOSTE_AP)
            .Parameters.AddWithValue("@colB_TOTALE_AC", mvarB_TOTALE_AC)
            .Parameters.AddWithValue("@colB_TOTALE_AP", mvarB_TOTALE_AP)
            .Parameters.AddWithValue("@colRAPPORTO_AC", mvarRAPPORTO_AC)
            .Parameters.AddWithValue("@colRAPPORTO_AP", mvarRAPPORTO_AP)
            .Parameters.AddWithValue("@colD_ALLEGATI", mvarD_ALLEGATI)
        End With

        Try
            ' The connection is opened only here, after the command is fully built, so it is held
            ' just for the single ExecuteNonQuery call.
            connD_DEBITO.Open()
            cmdUpdate.ExecuteNonQuery()
            ' Closing here and again in Finally does no harm, since SqlConnection.Close on a
            ' closed connection does nothing.
            connD_DEBITO.Close()
        Catch ex As Exception
            ' Errors are shown to the user and not rethrown, so control returns to the caller
            ' normally either way; the row count returned by ExecuteNonQuery is discarded, so an
            ' update that matched no row passes without notice.
            MessageBox.Show(ex.Message.ToString, "Error Messag")
        Finally
            connD_DEBITO.Close()
        End Try

    End Sub
    '-----------------------------------------------------------------------


    Friend Function Locate(ByVal vId As Long) As Boolean
        ' Loads the row with ID vId and then checks that it arrived: ConnettiDati leaves mvarID at
        ' 0 when no row matches, so the comparison below tells a hit from a miss.
        Call ConnettiDati(vId)

        ' For vId 42 with the row present, mvarID becomes 42 and the lookup succeeds; with no row,
        ' mvarID stays 0, 0 differs from 42, and the Else branch runs.
        If mvarID = vId Then
            CurrentId = vId
            Locate = True
        Else
            ' On a miss the object is left blank and unselected, with CurrentId 0, the same state
            ' ConnettiDati leaves after an empty result.
            CurrentId = 0
            Call SvuotaCampi()
            mvarSelezionato = False
            Locate = False
        End If

    End Function

    '----------------------------------------------------------------------
    'funzione di inserimento di un record senza note
    '----------------------------------------------------------------------
    Friend Function Inserisci(Optional ByVal Vid As Long = 0) As Long
        ' An id of 0 means the caller wants a new key; any other value is inserted as given, so
        ' the caller has to pick one not yet used in the table.
        If Vid = 0 Then
            ' The key comes from xSys.GetNextTicket(0) and not from the database, which is why the
            ' INSERT below lists the ID column explicitly.
            Vid = xSys.GetNextTicket(0)
        End If


        ' The INSERT takes every column from the current fields, so whatever the object holds,
        ' whether loaded, set by a caller or cleared to defaults, becomes the new row.
        Dim sQry As String = String.Empty
        ' The column list and the VALUES list must keep the same length and order, because SQL
        ' pairs them by position; the placeholder names only have to match the AddWithValue calls
        ' below.
        sQry &= "INSERT INTO " & mvarTableName.ToString & " ([ID], [ID_D_VERSIONE], [D_A], [D_B], [D_C], [D_D], [A_A_1_AC], [A_A_1_AP], [A_A_2_AC], [A_A_2_AP], [A_A_3_SCADUTI_AC], [A_A_3_SCADUTI_AP], [A_A_3_ISCRITTI_AC], [A_A_3_ISCRITTI_AP], [A_A_4_SCADUTI_AC], [A_A_4_SCADUTI_AP], [A_A_4_ISCRITTI_AC], [A_A_4_ISCRITTI_AP], [A_B_DEBITO_AC], [A_B_DEBITO_AP], [A_C_CREDITO_AC], [A_C_CREDITO_AP], [A_D_RATE_AC], [A_D_RATE_AP], [A_E_INVESTIMENTI_AC], [A_E_INVESTIMENTI_AP], [A_F_RISORSE_AC], [A_F_RISORSE_AP], [A_G_FINANZIARIE_AC], [A_G_FINANZIARIE_AP], [A_H_STIMA_AC], [A_H_STIMA_AP], [A_TOTALE_AC], [A_TOTALE_AP], [B_A_MOL_AC], [B_A_MOL_AP], [B_B_INVESTIMENTI_AC], [B_B_INVESTIMENTI_AP], [B_C_IMPOSTE_AC], [B_C_IMPOSTE_AP], [B_TOTALE_AC], [B_TOTALE_AP], [RAPPORTO_AC], [RAPPORTO_AP], [D_ALLEGATI]) "
        sQry &= " VALUES (@colID, @colID_D_VERSIONE, @colD_A, @colD_B, @colD_C, @colD_D, @colA_A_1_AC, @colA_A_1_AP, @colA_A_2_AC, @colA_A_2_AP, @colA_A_3_SCADUTI_AC, @colA_A_3_SCADUTI_AP, @colA_A_3_ISCRITTI_AC, @colA_A_3_ISCRITTI_AP, @colA_A_4_SCADUTI_AC, @colA_A_4_SCADUTI_AP, @colA_A_4_ISCRITTI_AC, @colA_A_4_ISCRITTI_AP, @colA_B_DEBITO_AC, @colA_B_DEBITO_AP, @colA_C_CREDITO_AC, @colA_C_CREDITO_AP, @colA_D_RATE_AC, @colA_D_RATE_AP, @colA_E_INVESTIMENTI_AC, @colA_E_INVESTIMENTI_AP, @colA_F_RISORSE_AC, @colA_F_RISORSE_AP, @colA_G_FINANZIARIE_AC, @colA_G_FINANZIARIE_AP, @colA_H_STIMA_AC, @colA_H_STIMA_AP, @colA_TOTALE_AC, @colA_TOTALE_AP, @colB_A_MOL_AC, @colB_A_MOL_AP, @colB_B_INVESTIMENTI_AC, @colB_B_INVESTIMENTI_AP, @colB_C_IMPOSTE_AC, @colB_C_IMPOSTE_AP, @colB_TOTALE_AC, @colB_TOTALE_AP, @colRAPPORTO_AC, @colRAPPORTO_AP, @colD_ALLEGATI) "

        Dim cmdInsertOffLine As New SqlClient.SqlCommand

        cmdInsertOffLine.Connection = connD_DEBITO
        cmdInsertOffLine.CommandType = CommandType.Text
        cmdInsertOffLine.CommandText = sQry

        With cmdInsertOffLine

            ' Vid, not mvarID, supplies the key, so the fields of a record loaded earlier can be
            ' inserted again under a new ID as a copy.
            .Parameters.AddWithValue("@colID", Vid)
            .Parameters.AddWithValue("@colID_D_VERSIONE", mvarID_D_VERSIONE)
            .Parameters.AddWithValue("@colD_A", mvarD_A)
            .Parameters.AddWithValue("@colD_B", mvarD_B)
            .Parameters.AddWithValue("@colD_C", mvarD_C)
            .Parameters.AddWithValue("@colD_D", mvarD_D)
            .Parameters.AddWithValue("@colA_A_1_AC", mvarA_A_1_AC)
            .Parameters.AddWithValue("@colA_A_1_AP", mvarA_A_1_AP)
            .Parameters.AddWithValue("@colA_A_2_AC", mvarA_A_2_AC)
            .Parameters.AddWithValue("@colA_A_2_AP", mvarA_A_2_AP)
            .Parameters.AddWithValue("@colA_A_3_SCADUTI_AC", mvarA_A_3_SCADUTI_AC)
            .Parameters.AddWithValue("@colA_A_3_SCADUTI_AP", mvarA_A_3_SCADUTI_AP)
            .Parameters.AddWithValue("@colA_A_3_ISCRITTI_AC", mvarA_A_3_ISCRITTI_AC)
            .Parameters.AddWithValue("@colA_A_3_ISCRITTI_AP", mvarA_A_3_ISCRITTI_AP)
            .Parameters.AddWithValue("@colA_A_4_SCADUTI_AC", mvarA_A_4_SCADUTI_AC)
            .Parameters.AddWithValue("@colA_A_4_SCADUTI_AP", mvarA_A_4_SCADUTI_AP)
            .Parameters.AddWithValue("@colA_A_4_ISCRITTI_AC", mvarA_A_4_ISCRITTI_AC)
            .Parameters.AddWithValue("@colA_A_4_ISCRITTI_AP", mvarA_A_4_ISCRITTI_AP)
            .Parameters.AddWithValue("@colA_B_DEBITO_AC", mvarA_B_DEBITO_AC)
            .Parameters.AddWithValue("@colA_B_DEBITO_AP", mvarA_B_DEBITO_AP)
            .Parameters.AddWithValue("@colA_C_CREDITO_AC", mvarA_C_CREDITO_AC)
            .Parameters.AddWithValue("@colA_C_CREDITO_AP", mvarA_C_CREDITO_AP)
            .Parameters.AddWithValue("@colA_D_RATE_AC", mvarA_D_RATE_AC)
            .Parameters.AddWithValue("@colA_D_RATE_AP", mvarA_D_RATE_AP)
            .Parameters.AddWithValue("@colA_E_INVESTIMENTI_AC", mvarA_E_INVESTIMENTI_AC)
            .Parameters.AddWithValue("@colA_E_INVESTIMENTI_AP", mvarA_E_INVESTIMENTI_AP)
            .Parameters.AddWithValue("@colA_F_RISORSE_AC", mvarA_F_RISORSE_AC)
            .Parameters.AddWithValue("@colA_F_RISORSE_AP", mvarA_F_RISORSE_AP)
            .Parameters.AddWithValue("@colA_G_FINANZIARIE_AC", mvarA_G_FINANZIARIE_AC)
            .Parameters.AddWithValue("@colA_G_FINANZIARIE_AP", mvarA_G_FINANZIARIE_AP)
            .Parameters.AddWithValue("@colA_H_STIMA_AC", mvarA_H_STIMA_AC)
            .Parameters.AddWithValue("@colA_H_STIMA_AP", mvarA_H_STIMA_AP)
            .Parameters.AddWithValue("@colA_TOTALE_AC", mvarA_TOTALE_AC)
            .Parameters.AddWithValue("@colA_TOTALE_AP", mvarA_TOTALE_AP)
            .Parameters.AddWithValue("@colB_A_MOL_AC", mvarB_A_MOL_AC)
            .Parameters.AddWithValue("@colB_A_MOL_AP", mvarB_A_MOL_AP)
            .Parameters.AddWithValue("@colB_B_INVESTIMENTI_AC", mvarB_B_INVESTIMENTI_AC)
            .Parameters.AddWithValue("@colB_B_INVESTIMENTI_AP", mvarB_B_INVESTIMENTI_AP)
            .Parameters.AddWithValue("@colB_C_IMPOSTE_AC", mvarB_C_IMPOSTE_AC)
            .Parameters.AddWithValue("@colB_C_IMPOSTE_AP", mvarB_C_IMPOSTE_AP)
            .Parameters.AddWithValue("@colB_TOTALE_AC", mvarB_TOTALE_AC)
            .Parameters.AddWithValue("@colB_TOTALE_AP", mvarB_TOTALE_AP)
            .Parameters.AddWithValue("@colRAPPORTO_AC", mvarRAPPORTO_AC)
            .Parameters.AddWithValue("@colRAPPORTO_AP", mvarRAPPORTO_AP)
            .Parameters.AddWithValue("@colD_ALLEGATI", mvarD_ALLEGATI)

        End With

        Try
            connD_DEBITO.Open()
            cmdInsertOffLine.ExecuteNonQuery()
            connD_DEBITO.Close()
            ' mvarID takes the new key only after ExecuteNonQuery has returned, so a following
            ' Registra updates the inserted row; SELEZIONATO and CurrentId stay as they were.
            mvarID = Vid

            Inserisci = mvarID

        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Error Message")
            ' 0 is the failure signal: the caller gets 0 and mvarID keeps its earlier value. For
            ' example, Inserisci(57) returns 57 when the insert runs and 0 when the server rejects
            ' it.
            Inserisci = 0
        Finally
            connD_DEBITO.Close()
        End Try

    End Function

    '----------------------------------------------------------------------
    'funzione di eliminazione di un record: richiede l'id
    '----------------------------------------------------------------------

    Sub Elimina(xid As Long)
        ' The id is stored in CurrentId before the check, so after Elimina(0) CurrentId is 0 and
        ' nothing is deleted or cleared.
        CurrentId = xid

        If CurrentId <> 0 Then
            ' The deletion itself is done by VariabiliDatabase.EliminaRecord, which receives this
            ' class's table name and the id.
            Call VariabiliDatabase.EliminaRecord(Me.mvarTableName, CurrentId)
            ' The fields are cleared whatever record they held, even when it is not the one just
            ' deleted.
            Call SvuotaCampi()
        End If
    End Sub

    '------------------------------------------------------------
    Sub ConnettiDatiVersione(ByVal vData As Long)

        ' Same load as ConnettiDati, but filtered on ID_D_VERSIONE; for vData 7 the command reads
        ' Select * from D_DEBITO where ID_D_VERSIONE=7.
        Dim CmdRecord As New SqlClient.SqlCommand("Select * from " & mvarTableName & " where ID_D_VERSIONE=" & vData.ToString, connD_DEBITO)
        Call SvuotaCampi()
        Try
        connD_DEBITO.Open()
        ' There is no ORDER BY, so when several rows share the version SingleRow lets only one be
        ' copied, and which one depends on the order the server returns them in.
        Using rec As SqlClient.SqlDataReader = CmdRecord.ExecuteReader(CommandBehavior.SingleRow)

            Try
                Do While rec.Read
                    ' ID is again copied without a DBNull check; here it is the row's own key,
                    ' which LocateVersione then stores in CurrentId.
                    mvarID = rec!ID

                    If Not IsDBNull(rec!ID_D_VERSIONE) Then mvarID_D_VERSIONE = rec!ID_D_VERSIONE
                    If Not IsDBNull(rec!D_A) Then mvarD_A = rec!D_A
                    If Not IsDBNull(rec!D_B) Then mvarD_B = rec!D_B
                    If Not IsDBNull(rec!D_C) Then mvarD_C = rec!D_C
                    If Not IsDBNull(rec!D_D) Then mvarD_D = rec!D_D
                    If Not IsDBNull(rec!A_A_1_AC) Then mvarA_A_1_AC = rec!A_A_1_AC
                    If Not IsDBNull(rec!A_A_1_AP) Then mvarA_A_1_AP = rec!A_A_1_AP
                    If Not IsDBNull(rec!A_A_2_AC) Then mvarA_A_2_AC = rec!A_A_2_AC
                    If Not IsDBNull(rec!A_A_2_AP) Then mvarA_A_2_AP = rec!A_A_2_AP
                    If Not IsDBNull(rec!A_A_3_SCADUTI_AC) Then mvarA_A_3_SCADUTI_AC = rec!A_A_3_SCADUTI_AC
                    If Not IsDBNull(rec!A_A_3_SCADUTI_AP) Then mvarA_A_3_SCADUTI_AP = rec!A_A_3_SCADUTI_AP
                    If Not IsDBNull(rec!A_A_3_ISCRITTI_AC) Then mvarA_A_3_ISCRITTI_AC = rec!A_A_3_ISCRITTI_AC
                    If Not IsDBNull(rec!A_A_3_ISCRITTI_AP) Then mvarA_A_3_ISCRITTI_AP = rec!A_A_3_ISCRITTI_AP
                    If Not IsDBNull(rec!A_A_4_SCADUTI_AC) Then mvarA_A_4_SCADUTI_AC = rec!A_A_4_SCADUTI_AC
                    If Not IsDBNull(rec!A_A_4_SCADUTI_AP) Then mvarA_A_4_SCADUTI_AP = rec!A_A_4_SCADUTI_AP
                    If Not IsDBNull(rec!A_A_4_ISCRITTI_AC) Then mvarA_A_4_ISCRITTI_AC = rec!A_A_4_ISCRITTI_AC
                    If Not IsDBNull(rec!A_A_4_ISCRITTI_AP) Then mvarA_A_4_ISCRITTI_AP = rec!A_A_4_ISCRITTI_AP
                    If Not IsDBNull(rec!A_B_DEBITO_AC) Then mvarA_B_DEBITO_AC = rec!A_B_DEBITO_AC
                    If Not IsDBNull(rec!A_B_DEBITO_AP) Then mvarA_B_DEBITO_AP = rec!A_B_DEBITO_AP
                    If Not IsDBNull(rec!A_C_CREDITO_AC) Then mvarA_C_CREDITO_AC = rec!A_C_CREDITO_AC
                    If Not IsDBNull(rec!A_C_CREDITO_AP) Then mvarA_C_CREDITO_AP = rec!A_C_CREDITO_AP
                    If Not IsDBNull(rec!A_D_RATE_AC) Then mvarA_D_RATE_AC = rec!A_D_RATE_AC
                    If Not IsDBNull(rec!A_D_RATE_AP) Then mvarA_D_RATE_AP = rec!A_D_RATE_AP
                    If Not IsDBNull(rec!A_E_INVESTIMENTI_AC) Then mvarA_E_INVESTIMENTI_AC = rec!A_E_INVESTIMENTI_AC
                    If Not IsDBNull(rec!A_E_INVESTIMENTI_AP) Then mvarA_E_INVESTIMENTI_AP = rec!A_E_INVESTIMENTI_AP
                    If Not IsDBNull(rec!A_F_RISORSE_AC) Then mvarA_F_RISORSE_AC = rec!A_F_RISORSE_AC
                    If Not IsDBNull(rec!A_F_RISORSE_AP) Then mvarA_F_RISORSE_AP = rec!A_F_RISORSE_AP
                    If Not IsDBNull(rec!A_G_FINANZIARIE_AC) Then mvarA_G_FINANZIARIE_AC = rec!A_G_FINANZIARIE_AC
                    If Not IsDBNull(rec!A_G_FINANZIARIE_AP) Then mvarA_G_FINANZIARIE_AP = rec!A_G_FINANZIARIE_AP
                    If Not IsDBNull(rec!A_H_STIMA_AC) Then mvarA_H_STIMA_AC = rec!A_H_STIMA_AC
                    If Not IsDBNull(rec!A_H_STIMA_AP) Then mvarA_H_STIMA_AP = rec!A_H_STIMA_AP
                    If Not IsDBNull(rec!A_TOTALE_AC) Then mvarA_TOTALE_AC = rec!A_TOTALE_AC
                    If Not IsDBNull(rec!A_TOTALE_AP) Then mvarA_TOTALE_AP = rec!A_TOTALE_AP
                    If Not IsDBNull(rec!B_A_MOL_AC) Then mvarB_A_MOL_AC = rec!B_A_MOL_AC
                    If Not IsDBNull(rec!B_A_MOL_AP) Then mvarB_A_MOL_AP = rec!B_A_MOL_AP
                    If Not IsDBNull(rec!B_B_INVESTIMENTI_AC) Then mvarB_B_INVESTIMENTI_AC = rec!B_B_INVESTIMENTI_AC
                    If Not IsDBNull(rec!B_B_INVESTIMENTI_AP) Then mvarB_B_INVESTIMENTI_AP = rec!B_B_INVESTIMENTI_AP
                    If Not IsDBNull(rec!B_C_IMPOSTE_AC) Then mvarB_C_IMPOSTE_AC = rec!B_C_IMPOSTE_AC
                    If Not IsDBNull(rec!B_C_IMPOSTE_AP) Then mvarB_C_IMPOSTE_AP = rec!B_C_IMPOSTE_AP
                    If Not IsDBNull(rec!B_TOTALE_AC) Then mvarB_TOTALE_AC = rec!B_TOTALE_AC
                    If Not IsDBNull(rec!B_TOTALE_AP) Then mvarB_TOTALE_AP = rec!B_TOTALE_AP
                    If Not IsDBNull(rec!RAPPORTO_AC) Then mvarRAPPORTO_AC = rec!RAPPORTO_AC
                    If Not IsDBNull(rec!RAPPORTO_AP) Then mvarRAPPORTO_AP = rec!RAPPORTO_AP
                    If Not IsDBNull(rec!D_ALLEGATI) Then mvarD_ALLEGATI = rec!D_ALLEGATI

                    ' As in ConnettiDati, SELEZIONATO turns True only after a complete copy of the
                    ' row.
                    mvarSelezionato = True
                Loop
            Catch ex As Exception
                ' A failed copy wipes the fields and the exception goes no further, exactly as in
                ' ConnettiDati.
                SvuotaCampi()
                mvarSelezionato = False
            End Try


        End Using

        Finally
            ' Closes the shared connection on every path, including when Open or ExecuteReader
            ' throws and the error goes on to the caller.
            connD_DEBITO.Close()
        End Try

    End Sub
    '----------------------------------------------------------------------
    Friend Function LocateVersione(ByVal vId As Long) As Boolean
        ' Loads by version rather than by ID and decides success by comparing the loaded
        ' ID_D_VERSIONE with vId; on a miss ConnettiDatiVersione leaves that field at 0.
        Call ConnettiDatiVersione(vId)

        If mvarID_D_VERSIONE = vId Then
            ' Unlike Locate, which stores vId, this stores the ID of the row found, because vId
            ' here is a version value and not a key; for vId 7 finding the row with ID 42,
            ' CurrentId becomes 42.
            CurrentId = mvarID
            LocateVersione = True
        Else
            CurrentId = 0
            Call SvuotaCampi()
            mvarSelezionato = False
            LocateVersione = False
        End If

    End Function

End Class

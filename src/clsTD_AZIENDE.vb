' Loads, edits and saves single rows of the TD_AZIENDE table through an object that keeps one
' private field and one read/write property per column. ConnettiDati and Locate read a row by ID
' into the fields. Registra writes the fields back with an UPDATE keyed on the loaded ID, and
' Inserisci writes them as a new row. Elimina and LocateAzienda delete or find rows through
' EliminaRecord, RowCountSqlGenerico and RiempiDataTable. SvuotaCampi resets every field to its
' default, and the load, lookup and delete paths call it. All statements share one SqlConnection
' per instance, opened and closed around each statement, so a caller locates or fills the fields
' first and then saves.
Imports System.Data.SqlClient
''' <summary>
''' The fields hold whichever row was last loaded or assigned through the setters. SELEZIONATO tells
''' whether the last ConnettiDati call actually read a row into them.
''' </summary>
Public Class clsTD_AZIENDE

    ''' <summary>
    ''' Used by ConnettiDati, Registra, Inserisci and Elimina. LocateAzienda spells TD_AZIENDE
    ''' literally in its queries, so renaming the table means changing both places.
    ''' </summary>
    Private mvarTableName As String = "TD_AZIENDE"

    ''' <summary>
    ''' Locate sets this to the found ID, or to 0 when the lookup fails. Elimina sets it to the ID
    ''' it is asked to delete. Within this class it is read only by Elimina's zero check.
    ''' </summary>
    Private CurrentId As Long = 0

    ''' <summary>
    ''' Created once per instance from FileConfig and shared by every method. Each statement opens
    ''' and then closes it, so two calls on the same instance must not overlap; SqlConnection.Open
    ''' on an already open connection throws.
    ''' </summary>
    Private connTD_AZIENDE As New SqlConnection(FileConfig)

    ''' <summary>
    ''' ConnettiDati sets this to True after reading a row. SvuotaCampi and the read failure path
    ''' set it back to False.
    ''' </summary>
    Private mvarSelezionato As Boolean = False

    '#################################################
    '###############    CAMPI DELLA CLASSE   #########
    Private mvarID As Long = 0

    Private mvarID_STUDIO As Long = 0

    Private mvarIDCODE As String = ""

    Private mvarDENOMINAZIONE As String = ""

    Private mvarNATURA_GIURIDICA As String = ""

    Private mvarCODICE_FISCALE As String = ""

    Private mvarPARTITA_IVA As String = ""

    Private mvarREGIONE As String = ""

    Private mvarPROVINCIA As String = ""

    Private mvarCOMUNE As String = ""

    Private mvarCAP As String = ""

    Private mvarINDIRIZZO As String = ""

    Private mvarTELEFONO As String = ""

    Private mvarFAX As String = ""

    Private mvarEMAIL As String = ""

    Private mvarPEC As String = ""

    Private mvarPOSIZIONE_INPS As String = ""

    Private mvarPOSIZIONE_INAIL As String = ""

    Private mvarATTIVITA_PREVALENTE As String = ""

    ''' <summary>
    ''' Filled by implicit conversion from the NUMERO_LOCALI column. A stored value above 32767
    ''' cannot fit a Short, so the read throws and ConnettiDati's inner Catch clears the whole
    ''' object.
    ''' </summary>
    Private mvarNUMERO_LOCALI As Short = 0

    Private mvarCODICE_ATECO As String = ""

    Private mvarTOT_DIPENDENTI As Integer = 0

    Private mvarDIP_UOMINI As Integer = 0

    Private mvarDIP_DONNE As Integer = 0

    Private mvarDIP_FULL As Integer = 0

    Private mvarDIP_PART As Integer = 0

    Private mvarDIP_APPRENDISTI As Integer = 0

    Private mvarDIP_CFL As Integer = 0

    Private mvarLR_COGNOME As String = ""

    Private mvarLR_NOME As String = ""

    Private mvarLR_CFISC As String = ""

    Private mvarLR_LUOGO_NASCITA As String = ""

    ''' <summary>
    ''' 01/01/1900 is the value used for every Date field when the column is NULL and whenever
    ''' SvuotaCampi runs. Code reading these dates should treat it as "no value".
    ''' </summary>
    Private mvarLR_DATA_NASCITA As Date = CDate("01/01/1900")

    Private mvarLR_CELLULARE As String = ""

    Private mvarCS_COGNOME As String = ""

    Private mvarCS_NOME As String = ""

    Private mvarCS_CFISC As String = ""

    Private mvarCS_LUOGO_NASCITA As String = ""

    Private mvarCS_DATA_NASCITA As Date = CDate("01/01/1900")

    Private mvarCS_CELLULARE As String = ""

    Private mvarTIPOLOGIA_AZIENDA As Short = 0

    Private mvarTIPO_LICENZA As String = ""

    ''' <summary>
    ''' Boolean columns that are NULL load as False, so NULL and False cannot be told apart once
    ''' loaded.
    ''' </summary>
    Private mvarLIC_REVISIONE As Boolean = False

    Private mvarLIC_PR As Boolean = False

    Private mvarLIC_SCADENZA As Date = CDate("01/01/1900")

    Private mvarLICENZA_CREATA As Boolean = False

    Private mvarALLEGATI_CLOUD As Boolean = False

    Private mvarP_CLOUD As Boolean = False

    Private mvarDATA_ANALISI_DEBITO As Date = CDate("01/01/1900")
    '###############    FINE CAMPI DELLA CLASSE   ################

    Public Sub ConnettiDati(vData As Long)

        ' vData is a Long, so the concatenated text holds only digits. For example, 42 gives
        ' "Select * from TD_AZIENDE where id=42".
        Dim cmd As New SqlCommand("Select * from " & mvarTableName & " where id=" & vData.ToString, connTD_AZIENDE)
        ' The fields are cleared before the query. If no row matches, the object keeps its
        ' defaults: mvarID 0 and SELEZIONATO False. Locate relies on exactly this state to detect
        ' a miss.
        SvuotaCampi()

        ' Open sits before the Try. If it throws, the exception goes straight to the caller and
        ' the Finally block does not run.
        connTD_AZIENDE.Open()
        Try
        ' SingleRow asks the provider for at most one row, so the While loop below runs once or
        ' not at all. Exceptions thrown by ExecuteReader itself are outside the inner Try: they
        ' reach the caller after the Finally closes the connection.
        Using drd As SqlDataReader = cmd.ExecuteReader(CommandBehavior.SingleRow)

            Try
                ' When the reader returns no row, none of the assignments run and the state left
                ' by SvuotaCampi stands.
                While drd.Read()
                    ' ID is read without a DBNull check, unlike the other columns.
                    mvarID = drd.Item("ID")
                    ' Each column follows the same pattern. DBNull becomes the field's default,
                    ' and any other value is converted implicitly from Object to the field's type.
                    ' A value that cannot convert throws and lands in the Catch below.
                    mvarID_STUDIO = If(IsDBNull(drd.Item("ID_STUDIO")) = True, 0, drd.Item("ID_STUDIO"))
                    mvarIDCODE = If(IsDBNull(drd.Item("IDCODE")) = True, "", drd.Item("IDCODE"))
                    mvarDENOMINAZIONE = If(IsDBNull(drd.Item("DENOMINAZIONE")) = True, "", drd.Item("DENOMINAZIONE"))
                    mvarNATURA_GIURIDICA = If(IsDBNull(drd.Item("NATURA_GIURIDICA")) = True, "", drd.Item("NATURA_GIURIDICA"))
                    mvarCODICE_FISCALE = If(IsDBNull(drd.Item("CODICE_FISCALE")) = True, "", drd.Item("CODICE_FISCALE"))
                    mvarPARTITA_IVA = If(IsDBNull(drd.Item("PARTITA_IVA")) = True, "", drd.Item("PARTITA_IVA"))
                    mvarREGIONE = If(IsDBNull(drd.Item("REGIONE")) = True, "", drd.Item("REGIONE"))
                    mvarPROVINCIA = If(IsDBNull(drd.Item("PROVINCIA")) = True, "", drd.Item("PROVINCIA"))
                    mvarCOMUNE = If(IsDBNull(drd.Item("COMUNE")) = True, "", drd.Item("COMUNE"))
                    mvarCAP = If(IsDBNull(drd.Item("CAP")) = True, "", drd.Item("CAP"))
                    mvarINDIRIZZO = If(IsDBNull(drd.Item("INDIRIZZO")) = True, "", drd.Item("INDIRIZZO"))
                    mvarTELEFONO = If(IsDBNull(drd.Item("TELEFONO")) = True, "", drd.Item("TELEFONO"))
                    mvarFAX = If(IsDBNull(drd.Item("FAX")) = True, "", drd.Item("FAX"))
                    mvarEMAIL = If(IsDBNull(drd.Item("EMAIL")) = True, "", drd.Item("EMAIL"))
                    mvarPEC = If(IsDBNull(drd.Item("PEC")) = True, "", drd.Item("PEC"))
                    mvarPOSIZIONE_INPS = If(IsDBNull(drd.Item("POSIZIONE_INPS")) = True, "", drd.Item("POSIZIONE_INPS"))
                    mvarPOSIZIONE_INAIL = If(IsDBNull(drd.Item("POSIZIONE_INAIL")) = True, "", drd.Item("POSIZIONE_INAIL"))
                    mvarATTIVITA_PREVALENTE = If(IsDBNull(drd.Item("ATTIVITA_PREVALENTE")) = True, "", drd.Item("ATTIVITA_PREVALENTE"))
                    ' The column value is converted to Short. For example, a stored 3 loads as 3,
                    ' while a stored 40000 overflows and ends in the Catch.
                    mvarNUMERO_LOCALI = If(IsDBNull(drd.Item("NUMERO_LOCALI")) = True, 0, drd.Item("NUMERO_LOCALI"))
                    mvarCODICE_ATECO = If(IsDBNull(drd.Item("CODICE_ATECO")) = True, "", drd.Item("CODICE_ATECO"))
                    mvarTOT_DIPENDENTI = If(IsDBNull(drd.Item("TOT_DIPENDENTI")) = True, 0, drd.Item("TOT_DIPENDENTI"))
                    mvarDIP_UOMINI = If(IsDBNull(drd.Item("DIP_UOMINI")) = True, 0, drd.Item("DIP_UOMINI"))
                    mvarDIP_DONNE = If(IsDBNull(drd.Item("DIP_DONNE")) = True, 0, drd.Item("DIP_DONNE"))
                    mvarDIP_FULL = If(IsDBNull(drd.Item("DIP_FULL")) = True, 0, drd.Item("DIP_FULL"))
                    mvarDIP_PART = If(IsDBNull(drd.Item("DIP_PART")) = True, 0, drd.Item("DIP_PART"))
                    mvarDIP_APPRENDISTI = If(IsDBNull(drd.Item("DIP_APPRENDISTI")) = True, 0, drd.Item("DIP_APPRENDISTI"))
                    mvarDIP_CFL = If(IsDBNull(drd.Item("DIP_CFL")) = True, 0, drd.Item("DIP_CFL"))
                    mvarLR_COGNOME = If(IsDBNull(drd.Item("LR_COGNOME")) = True, "", drd.Item("LR_COGNOME"))
                    mvarLR_NOME = If(IsDBNull(drd.Item("LR_NOME")) = True, "", drd.Item("LR_NOME"))
                    mvarLR_CFISC = If(IsDBNull(drd.Item("LR_CFISC")) = True, "", drd.Item("LR_CFISC"))
                    mvarLR_LUOGO_NASCITA = If(IsDBNull(drd.Item("LR_LUOGO_NASCITA")) = True, "", drd.Item("LR_LUOGO_NASCITA"))
                    ' NULL dates become 01/01/1900, the same value SvuotaCampi assigns, so a saved
                    ' 01/01/1900 and a NULL load the same.
                    mvarLR_DATA_NASCITA = If(IsDBNull(drd.Item("LR_DATA_NASCITA")) = True, CDate("01/01/1900"), drd.Item("LR_DATA_NASCITA"))
                    mvarLR_CELLULARE = If(IsDBNull(drd.Item("LR_CELLULARE")) = True, "", drd.Item("LR_CELLULARE"))
                    mvarCS_COGNOME = If(IsDBNull(drd.Item("CS_COGNOME")) = True, "", drd.Item("CS_COGNOME"))
                    mvarCS_NOME = If(IsDBNull(drd.Item("CS_NOME")) = True, "", drd.Item("CS_NOME"))
                    mvarCS_CFISC = If(IsDBNull(drd.Item("CS_CFISC")) = True, "", drd.Item("CS_CFISC"))
                    mvarCS_LUOGO_NASCITA = If(IsDBNull(drd.Item("CS_LUOGO_NASCITA")) = True, "", drd.Item("CS_LUOGO_NASCITA"))
                    mvarCS_DATA_NASCITA = If(IsDBNull(drd.Item("CS_DATA_NASCITA")) = True, CDate("01/01/1900"), drd.Item("CS_DATA_NASCITA"))
                    mvarCS_CELLULARE = If(IsDBNull(drd.Item("CS_CELLULARE")) = True, "", drd.Item("CS_CELLULARE"))
                    mvarTIPOLOGIA_AZIENDA = If(IsDBNull(drd.Item("TIPOLOGIA_AZIENDA")) = True, 0, drd.Item("TIPOLOGIA_AZIENDA"))
                    mvarTIPO_LICENZA = If(IsDBNull(drd.Item("TIPO_LICENZA")) = True, "", drd.Item("TIPO_LICENZA"))
                    ' Each NULL Boolean flag below loads as False.
                    mvarLIC_REVISIONE = If(IsDBNull(drd.Item("LIC_REVISIONE")) = True, False, drd.Item("LIC_REVISIONE"))
                    mvarLIC_PR = If(IsDBNull(drd.Item("LIC_PR")) = True, False, drd.Item("LIC_PR"))
                    mvarLIC_SCADENZA = If(IsDBNull(drd.Item("LIC_SCADENZA")) = True, CDate("01/01/1900"), drd.Item("LIC_SCADENZA"))
                    mvarLICENZA_CREATA = If(IsDBNull(drd.Item("LICENZA_CREATA")) = True, False, drd.Item("LICENZA_CREATA"))
                    mvarALLEGATI_CLOUD = If(IsDBNull(drd.Item("ALLEGATI_CLOUD")) = True, False, drd.Item("ALLEGATI_CLOUD"))
                    mvarP_CLOUD = If(IsDBNull(drd.Item("P_CLOUD")) = True, False, drd.Item("P_CLOUD"))
                    mvarDATA_ANALISI_DEBITO = If(IsDBNull(drd.Item("DATA_ANALISI_DEBITO")) = True, CDate("01/01/1900"), drd.Item("DATA_ANALISI_DEBITO"))
                    ' Set only after every column has been assigned, so True means the whole row
                    ' converted without error.
                    mvarSelezionato = True
                End While

            Catch ex As Exception
                ' Any failure while reading or converting columns is swallowed here. The caller
                ' sees the cleared fields and SELEZIONATO False rather than an exception.
                SvuotaCampi()
                mvarSelezionato = False
            End Try
        End Using
        Finally
            ' Runs whether the read succeeded, was caught, or ExecuteReader threw, so the shared
            ' connection is closed before the next statement opens it.
            connTD_AZIENDE.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Read-only view of mvarSelezionato. It reflects only ConnettiDati and SvuotaCampi; Inserisci
    ''' and the setters leave it unchanged.
    ''' </summary>
    Public ReadOnly Property SELEZIONATO() As Boolean
        Get
            Return mvarSelezionato
        End Get
    End Property
    ''' <summary>
    ''' Registra uses this value in its WHERE clause. Assigning it makes the next Registra update a
    ''' different row without reloading the other fields.
    ''' </summary>
    Public Property ID() As Long
        Get
            Return mvarID
        End Get
        Set(ByVal value As Long)
            mvarID = value
        End Set
    End Property

    ''' <summary>
    ''' The setters here and below store values unchanged and without validation. Nothing reaches
    ''' the database until Registra or Inserisci runs.
    ''' </summary>
    Public Property ID_STUDIO() As Long
        Get
            Return mvarID_STUDIO
        End Get
        Set(ByVal value As Long)
            mvarID_STUDIO = value
        End Set
    End Property

    Public Property IDCODE() As String
        Get
            Return mvarIDCODE
        End Get
        Set(ByVal value As String)
            mvarIDCODE = value
        End Set
    End Property

    Public Property DENOMINAZIONE() As String
        Get
            Return mvarDENOMINAZIONE
        End Get
        Set(ByVal value As String)
            mvarDENOMINAZIONE = value
        End Set
    End Property

    Public Property NATURA_GIURIDICA() As String
        Get
            Return mvarNATURA_GIURIDICA
        End Get
        Set(ByVal value As String)
            mvarNATURA_GIURIDICA = value
        End Set
    End Property

    Public Property CODICE_FISCALE() As String
        Get
            Return mvarCODICE_FISCALE
        End Get
        Set(ByVal value As String)
            mvarCODICE_FISCALE = value
        End Set
    End Property

    Public Property PARTITA_IVA() As String
        Get
            Return mvarPARTITA_IVA
        End Get
        Set(ByVal value As String)
            mvarPARTITA_IVA = value
        End Set
    End Property

    Public Property REGIONE() As String
        Get
            Return mvarREGIONE
        End Get
        Set(ByVal value As String)
            mvarREGIONE = value
        End Set
    End Property

    Public Property PROVINCIA() As String
        Get
            Return mvarPROVINCIA
        End Get
        Set(ByVal value As String)
            mvarPROVINCIA = value
        End Set
    End Property

    Public Property COMUNE() As String
        Get
            Return mvarCOMUNE
        End Get
        Set(ByVal value As String)
            mvarCOMUNE = value
        End Set
    End Property

    Public Property CAP() As String
        Get
            Return mvarCAP
        End Get
        Set(ByVal value As String)
            mvarCAP = value
        End Set
    End Property

    Public Property INDIRIZZO() As String
        Get
            Return mvarINDIRIZZO
        End Get
        Set(ByVal value As String)
            mvarINDIRIZZO = value
        End Set
    End Property

    Public Property TELEFONO() As String
        Get
            Return mvarTELEFONO
        End Get
        Set(ByVal value As String)
            mvarTELEFONO = value
        End Set
    End Property

    Public Property FAX() As String
        Get
            Return mvarFAX
        End Get
        Set(ByVal value As String)
            mvarFAX = value
        End Set
    End Property

    Public Property EMAIL() As String
        Get
            Return mvarEMAIL
        End Get
        Set(ByVal value As String)
            mvarEMAIL = value
        End Set
    End Property

    Public Property PEC() As String
        Get
            Return mvarPEC
        End Get
        Set(ByVal value As String)
            mvarPEC = value
        End Set
    End Property

    Public Property POSIZIONE_INPS() As String
        Get
            Return mvarPOSIZIONE_INPS
        End Get
        Set(ByVal value As String)
            mvarPOSIZIONE_INPS = value
        End Set
    End Property

    Public Property POSIZIONE_INAIL() As String
        Get
            Return mvarPOSIZIONE_INAIL
        End Get
        Set(ByVal value As String)
            mvarPOSIZIONE_INAIL = value
        End Set
    End Property

    Public Property ATTIVITA_PREVALENTE() As String
        Get
            Return mvarATTIVITA_PREVALENTE
        End Get
        Set(ByVal value As String)
            mvarATTIVITA_PREVALENTE = value
        End Set
    End Property

    ''' <summary>
    ''' Short, to match the field that ConnettiDati fills with a converted column value.
    ''' </summary>
    Public Property NUMERO_LOCALI() As Short
        Get
            Return mvarNUMERO_LOCALI
        End Get
        Set(ByVal value As Short)
            mvarNUMERO_LOCALI = value
        End Set
    End Property

    Public Property CODICE_ATECO() As String
        Get
            Return mvarCODICE_ATECO
        End Get
        Set(ByVal value As String)
            mvarCODICE_ATECO = value
        End Set
    End Property

    ''' <summary>
    ''' None of the employee counts below is checked against the others. DIP_UOMINI plus DIP_DONNE
    ''' is not required to equal TOT_DIPENDENTI.
    ''' </summary>
    Public Property TOT_DIPENDENTI() As Integer
        Get
            Return mvarTOT_DIPENDENTI
        End Get
        Set(ByVal value As Integer)
            mvarTOT_DIPENDENTI = value
        End Set
    End Property

    Public Property DIP_UOMINI() As Integer
        Get
            Return mvarDIP_UOMINI
        End Get
        Set(ByVal value As Integer)
            mvarDIP_UOMINI = value
        End Set
    End Property

    Public Property DIP_DONNE() As Integer
        Get
            Return mvarDIP_DONNE
        End Get
        Set(ByVal value As Integer)
            mvarDIP_DONNE = value
        End Set
    End Property

    Public Property DIP_FULL() As Integer
        Get
            Return mvarDIP_FULL
        End Get
        Set(ByVal value As Integer)
            mvarDIP_FULL = value
        End Set
    End Property

    Public Property DIP_PART() As Integer
        Get
            Return mvarDIP_PART
        End Get
        Set(ByVal value As Integer)
            mvarDIP_PART = value
        End Set
    End Property

    Public Property DIP_APPRENDISTI() As Integer
        Get
            Return mvarDIP_APPRENDISTI
        End Get
        Set(ByVal value As Integer)
            mvarDIP_APPRENDISTI = value
        End Set
    End Property

    Public Property DIP_CFL() As Integer
        Get
            Return mvarDIP_CFL
        End Get
        Set(ByVal value As Integer)
            mvarDIP_CFL = value
        End Set
    End Property

    Public Property LR_COGNOME() As String
        Get
            Return mvarLR_COGNOME
        End Get
        Set(ByVal value As String)
            mvarLR_COGNOME = value
        End Set
    End Property

    Public Property LR_NOME() As String
        Get
            Return mvarLR_NOME
        End Get
        Set(ByVal value As String)
            mvarLR_NOME = value
        End Set
    End Property

    Public Property LR_CFISC() As String
        Get
            Return mvarLR_CFISC
        End Get
        Set(ByVal value As String)
            mvarLR_CFISC = value
        End Set
    End Property

    Public Property LR_LUOGO_NASCITA() As String
        Get
            Return mvarLR_LUOGO_NASCITA
        End Get
        Set(ByVal value As String)
            mvarLR_LUOGO_NASCITA = value
        End Set
    End Property

    ''' <summary>
    ''' Returns 01/01/1900 when the column was NULL or the object was cleared. Assigning that value
    ''' and saving stores the date itself, not NULL.
    ''' </summary>
    Public Property LR_DATA_NASCITA() As Date
        Get
            Return mvarLR_DATA_NASCITA
        End Get
        Set(ByVal value As Date)
            mvarLR_DATA_NASCITA = value
        End Set
    End Property

    Public Property LR_CELLULARE() As String
        Get
            Return mvarLR_CELLULARE
        End Get
        Set(ByVal value As String)
            mvarLR_CELLULARE = value
        End Set
    End Property

    Public Property CS_COGNOME() As String
        Get
            Return mvarCS_COGNOME
        End Get
        Set(ByVal value As String)
            mvarCS_COGNOME = value
        End Set
    End Property

    Public Property CS_NOME() As String
        Get
            Return mvarCS_NOME
        End Get
        Set(ByVal value As String)
            mvarCS_NOME = value
        End Set
    End Property

    Public Property CS_CFISC() As String
        Get
            Return mvarCS_CFISC
        End Get
        Set(ByVal value As String)
            mvarCS_CFISC = value
        End Set
    End Property

    Public Property CS_LUOGO_NASCITA() As String
        Get
            Return mvarCS_LUOGO_NASCITA
        End Get
        Set(ByVal value As String)
            mvarCS_LUOGO_NASCITA = value
        End Set
    End Property

    Public Property CS_DATA_NASCITA() As Date
        Get
            Return mvarCS_DATA_NASCITA
        End Get
        Set(ByVal value As Date)
            mvarCS_DATA_NASCITA = value
        End Set
    End Property

    Public Property CS_CELLULARE() As String
        Get
            Return mvarCS_CELLULARE
        End Get
        Set(ByVal value As String)
            mvarCS_CELLULARE = value
        End Set
    End Property

    ''' <summary>
    ''' Short, like NUMERO_LOCALI, so a loaded value must fit that range.
    ''' </summary>
    Public Property TIPOLOGIA_AZIENDA() As Short
        Get
            Return mvarTIPOLOGIA_AZIENDA
        End Get
        Set(ByVal value As Short)
            mvarTIPOLOGIA_AZIENDA = value
        End Set
    End Property

    Public Property TIPO_LICENZA() As String
        Get
            Return mvarTIPO_LICENZA
        End Get
        Set(ByVal value As String)
            mvarTIPO_LICENZA = value
        End Set
    End Property

    Public Property LIC_REVISIONE() As Boolean
        Get
            Return mvarLIC_REVISIONE
        End Get
        Set(ByVal value As Boolean)
            mvarLIC_REVISIONE = value
        End Set
    End Property

    Public Property LIC_PR() As Boolean
        Get
            Return mvarLIC_PR
        End Get
        Set(ByVal value As Boolean)
            mvarLIC_PR = value
        End Set
    End Property

    ''' <summary>
    ''' Follows the same 01/01/1900 default as the other Date properties.
    ''' </summary>
    Public Property LIC_SCADENZA() As Date
        Get
            Return mvarLIC_SCADENZA
        End Get
        Set(ByVal value As Date)
            mvarLIC_SCADENZA = value
        End Set
    End Property

    Public Property LICENZA_CREATA() As Boolean
        Get
            Return mvarLICENZA_CREATA
        End Get
        Set(ByVal value As Boolean)
            mvarLICENZA_CREATA = value
        End Set
    End Property

    Public Property ALLEGATI_CLOUD() As Boolean
        Get
            Return mvarALLEGATI_CLOUD
        End Get
        Set(ByVal value As Boolean)
            mvarALLEGATI_CLOUD = value
        End Set
    End Property

    ''' <summary>
    ''' Loaded as False when the column is NULL, like the other flags.
    ''' </summary>
    Public Property P_CLOUD() As Boolean
        Get
            Return mvarP_CLOUD
        End Get
        Set(ByVal value As Boolean)
            mvarP_CLOUD = value
        End Set
    End Property

    Public Property DATA_ANALISI_DEBITO() As Date
        Get
            Return mvarDATA_ANALISI_DEBITO
        End Get
        Set(ByVal value As Date)
            mvarDATA_ANALISI_DEBITO = value
        End Set
    End Property

    ''' <summary>
    ''' Restores every field to the same defaults used in the declarations and clears the selection
    ''' flag. CurrentId is left unchanged. ConnettiDati calls it before each load and on read
    ''' errors; Locate calls it on a miss and Elimina calls it after deleting.
    ''' </summary>
    Public Sub SvuotaCampi()
        mvarID = 0

        mvarID_STUDIO = 0

        mvarIDCODE = ""

        mvarDENOMINAZIONE = ""

        mvarNATURA_GIURIDICA = ""

        mvarCODICE_FISCALE = ""

        mvarPARTITA_IVA = ""

        mvarREGIONE = ""

        mvarPROVINCIA = ""

        mvarCOMUNE = ""

        mvarCAP = ""

        mvarINDIRIZZO = ""

        mvarTELEFONO = ""

        mvarFAX = ""

        mvarEMAIL = ""

        mvarPEC = ""

        mvarPOSIZIONE_INPS = ""

        mvarPOSIZIONE_INAIL = ""

        mvarATTIVITA_PREVALENTE = ""

        mvarNUMERO_LOCALI = 0

        mvarCODICE_ATECO = ""

        mvarTOT_DIPENDENTI = 0

        mvarDIP_UOMINI = 0

        mvarDIP_DONNE = 0

        mvarDIP_FULL = 0

        mvarDIP_PART = 0

        mvarDIP_APPRENDISTI = 0

        mvarDIP_CFL = 0

        mvarLR_COGNOME = ""

        mvarLR_NOME = ""

        mvarLR_CFISC = ""

        mvarLR_LUOGO_NASCITA = ""

        mvarLR_DATA_NASCITA = CDate("01/01/1900")

        mvarLR_CELLULARE = ""

        mvarCS_COGNOME = ""

        mvarCS_NOME = ""

        mvarCS_CFISC = ""

        mvarCS_LUOGO_NASCITA = ""

        mvarCS_DATA_NASCITA = CDate("01/01/1900")

        mvarCS_CELLULARE = ""

        mvarTIPOLOGIA_AZIENDA = 0

        mvarTIPO_LICENZA = ""

        mvarLIC_REVISIONE = False

        mvarLIC_PR = False

        mvarLIC_SCADENZA = CDate("01/01/1900")

        mvarLICENZA_CREATA = False

        mvarALLEGATI_CLOUD = False

        mvarP_CLOUD = False

        mvarDATA_ANALISI_DEBITO = CDate("01/01/1900")

        ' Clearing the flag here means any path through SvuotaCampi reports no loaded row.
        mvarSelezionato = False

    End Sub

    ''' <summary>
    ''' Writes every field except ID over the row whose ID equals mvarID. When mvarID is 0 or no
    ''' such row exists, the UPDATE matches nothing and no error is raised, so the call appears to
    ''' succeed.
    ''' </summary>
    Public Sub Registra()
        Dim query As String = String.Empty

        ' The SET list leaves out ID, so the key cannot change through this statement. mvarID is a
        ' Long, so the WHERE text is digits only.
        query = query & "UPDATE  " & mvarTableName.ToString & " SET ID_STUDIO=@colID_STUDIO, IDCODE=@colIDCODE, DENOMINAZIONE=@colDENOMINAZIONE, NATURA_GIURIDICA=@colNATURA_GIURIDICA, CODICE_FISCALE=@colCODICE_FISCALE, PARTITA_IVA=@colPARTITA_IVA, REGIONE=@colREGIONE, PROVINCIA=@colPROVINCIA, COMUNE=@colCOMUNE, CAP=@colCAP, INDIRIZZO=@colINDIRIZZO, TELEFONO=@colTELEFONO, FAX=@colFAX, EMAIL=@colEMAIL, PEC=@colPEC, POSIZIONE_INPS=@colPOSIZIONE_INPS, POSIZIONE_INAIL=@colPOSIZIONE_INAIL, ATTIVITA_PREVALENTE=@colATTIVITA_PREVALENTE, NUMERO_LOCALI=@colNUMERO_LOCALI, CODICE_ATECO=@colCODICE_ATECO, TOT_DIPENDENTI=@colTOT_DIPENDENTI, DIP_UOMINI=@colDIP_UOMINI, DIP_DONNE=@colDIP_DONNE, DIP_FULL=@colDIP_FULL, DIP_PART=@colDIP_PART, DIP_APPRENDISTI=@colDIP_APPRENDISTI, DIP_CFL=@colDIP_CFL, LR_COGNOME=@colLR_COGNOME, LR_NOME=@colLR_NOME, LR_CFISC=@colLR_CFISC, LR_LUOGO_NASCITA=@colLR_LUOGO_NASCITA, LR_DATA_NASCITA=@colLR_DATA_NASCITA, LR_CELLULARE=@colLR_CELLULARE, CS_COGNOME=@colCS_COGNOME, CS_NOME=@colCS_NOME, CS_CFISC=@colCS_CFISC, CS_LUOGO_NASCITA=@colCS_LUOGO_NASCITA, CS_DATA_NASCITA=@colCS_DATA_NASCITA, CS_CELLULARE=@colCS_CELLULARE, TIPOLOGIA_AZIENDA=@colTIPOLOGIA_AZIENDA, TIPO_LICENZA=@colTIPO_LICENZA, LIC_REVISIONE=@colLIC_REVISIONE, LIC_PR=@colLIC_PR, LIC_SCADENZA=@colLIC_SCADENZA, LICENZA_CREATA=@colLICENZA_CREATA, ALLEGATI_CLOUD=@colALLEGATI_CLOUD, P_CLOUD=@colP_CLOUD, DATA_ANALISI_DEBITO=@colDATA_ANALISI_DEBITO WHERE ID=" & mvarID.ToString
        Dim cmd As New SqlCommand
        With cmd
            .Connection = connTD_AZIENDE
            .CommandType = CommandType.Text
            .CommandText = query
            ' Each placeholder in the SET list needs a parameter with the same name here.
            ' AddWithValue infers the SQL type from the field's .NET type: String, Long, Integer,
            ' Short, Boolean or Date.
            .Parameters.AddWithValue("@colID_STUDIO", mvarID_STUDIO)
            .Parameters.AddWithValue("@colIDCODE", mvarIDCODE)
            .Parameters.AddWithValue("@colDENOMINAZIONE", mvarDENOMINAZIONE)
            .Parameters.AddWithValue("@colNATURA_GIURIDICA", mvarNATURA_GIURIDICA)
            .Parameters.AddWithValue("@colCODICE_FISCALE", mvarCODICE_FISCALE)
            .Parameters.AddWithValue("@colPARTITA_IVA", mvarPARTITA_IVA)
            .Parameters.AddWithValue("@colREGIONE", mvarREGIONE)
            .Parameters.AddWithValue("@colPROVINCIA", mvarPROVINCIA)
            .Parameters.AddWithValue("@colCOMUNE", mvarCOMUNE)
            .Parameters.AddWithValue("@colCAP", mvarCAP)
            .Parameters.AddWithValue("@colINDIRIZZO", mvarINDIRIZZO)
            .Parameters.AddWithValue("@colTELEFONO", mvarTELEFONO)
            .Parameters.AddWithValue("@colFAX", mvarFAX)
            .Parameters.AddWithValue("@colEMAIL", mvarEMAIL)
            .Parameters.AddWithValue("@colPEC", mvarPEC)
            .Parameters.AddWithValue("@colPOSIZIONE_INPS", mvarPOSIZIONE_INPS)
            .Parameters.AddWithValue("@colPOSIZIONE_INAIL", mvarPOSIZIONE_INAIL)
            .Parameters.AddWithValue("@colATTIVITA_PREVALENTE", mvarATTIVITA_PREVALENTE)
            .Parameters.AddWithValue("@colNUMERO_LOCALI", mvarNUMERO_LOCALI)
            .Parameters.AddWithValue("@colCODICE_ATECO", mvarCODICE_ATECO)
            .Parameters.AddWithValue("@colTOT_DIPENDENTI", mvarTOT_DIPENDENTI)
            .Parameters.AddWithValue("@colDIP_UOMINI", mvarDIP_UOMINI)
            .Parameters.AddWithValue("@colDIP_DONNE", mvarDIP_DONNE)
            .Parameters.AddWithValue("@colDIP_FULL", mvarDIP_FULL)
            .Parameters.AddWithValue("@colDIP_PART", mvarDIP_PART)
            .Parameters.AddWithValue("@colDIP_APPRENDISTI", mvarDIP_APPRENDISTI)
            .Parameters.AddWithValue("@colDIP_CFL", mvarDIP_CFL)
            .Parameters.AddWithValue("@colLR_COGNOME", mvarLR_COGNOME)
            .Parameters.AddWithValue("@colLR_NOME", mvarLR_NOME)
            .Parameters.AddWithValue("@colLR_CFISC", mvarLR_CFISC)
            .Parameters.AddWithValue("@colLR_LUOGO_NASCITA", mvarLR_LUOGO_NASCITA)
            ' Dates are sent as they are, so a field still at 01/01/1900 writes that date into the
            ' column, not NULL.
            .Parameters.AddWithValue("@colLR_DATA_NASCITA", mvarLR_DATA_NASCITA)
            .Parameters.AddWithValue("@colLR_CELLULARE", mvarLR_CELLULARE)
            .Parameters.AddWithValue("@colCS_COGNOME", mvarCS_COGNOME)
            .Parameters.AddWithValue("@colCS_NOME", mvarCS_NOME)
            .Parameters.AddWithValue("@colCS_CFISC", mvarCS_CFISC)
            .Parameters.AddWithValue("@colCS_LUOGO_NASCITA", mvarCS_LUOGO_NASCITA)
            .Parameters.AddWithValue("@colCS_DATA_NASCITA", mvarCS_DATA_NASCITA)
            .Parameters.AddWithValue("@colCS_CELLULARE", mvarCS_CELLULARE)
            .Parameters.AddWithValue("@colTIPOLOGIA_AZIENDA", mvarTIPOLOGIA_AZIENDA)
            .Parameters.AddWithValue("@colTIPO_LICENZA", mvarTIPO_LICENZA)
            .Parameters.AddWithValue("@colLIC_REVISIONE", mvarLIC_REVISIONE)
            .Parameters.AddWithValue("@colLIC_PR", mvarLIC_PR)
            .Parameters.AddWithValue("@colLIC_SCADENZA", mvarLIC_SCADENZA)
            .Parameters.AddWithValue("@colLICENZA_CREATA", mvarLICENZA_CREATA)
            .Parameters.AddWithValue("@colALLEGATI_CLOUD", mvarALLEGATI_CLOUD)
            .Parameters.AddWithValue("@colP_CLOUD", mvarP_CLOUD)
            .Parameters.AddWithValue("@colDATA_ANALISI_DEBITO", mvarDATA_ANALISI_DEBITO)

        End With
        ' Database errors are shown in a message box and not rethrown. The caller gets no signal
        ' that the update failed.
        Try

            connTD_AZIENDE.Open()
            cmd.ExecuteNonQuery()
            ' This Close and the one in Finally both run on success. Closing an already closed
            ' SqlConnection does nothing, so the repeat does no harm.
            connTD_AZIENDE.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Error Messag")
        Finally
            connTD_AZIENDE.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Loads vId and reports whether the loaded ID equals it. For example, Locate(42) with no such
    ''' row leaves mvarID at 0, so it returns False. Locate(0) returns True with SELEZIONATO False,
    ''' because an empty load also leaves mvarID at 0.
    ''' </summary>
    Friend Function Locate(vId As Long) As Boolean
        ConnettiDati(vId)
        If mvarID = vId Then
            ' Remembers the located ID for Elimina's later use of CurrentId.
            CurrentId = vId
            Return True
        Else
            CurrentId = 0
            ' Clears again after a miss, including when ConnettiDati read a row whose ID differs
            ' from vId.
            SvuotaCampi()
            mvarSelezionato = False
            Return False
        End If
    End Function

    ''' <summary>
    ''' Inserts the current field values as a new row and returns its ID, or 0 if the insert fails.
    ''' When Vid is 0, the ID comes from xSys.GetNextTicket(0); otherwise the caller's value is used
    ''' as the key.
    ''' </summary>
    Friend Function Inserisci(Optional Vid As Long = 0) As Long
        If Vid = 0 Then
            Vid = xSys.GetNextTicket(0)
        End If
        Dim query As String = String.Empty
        ' ID is listed explicitly, so the database receives Vid instead of generating a key
        ' itself.
        query = query & "INSERT INTO " & mvarTableName.ToString & " ([ID], [ID_STUDIO], [IDCODE], [DENOMINAZIONE], [NATURA_GIURIDICA], [CODICE_FISCALE], [PARTITA_IVA], [REGIONE], [PROVINCIA], [COMUNE], [CAP], [INDIRIZZO], [TELEFONO], [FAX], [EMAIL], [PEC], [POSIZIONE_INPS], [POSIZIONE_INAIL], [ATTIVITA_PREVALENTE], [NUMERO_LOCALI], [CODICE_ATECO], [TOT_DIPENDENTI], [DIP_UOMINI], [DIP_DONNE], [DIP_FULL], [DIP_PART], [DIP_APPRENDISTI], [DIP_CFL], [LR_COGNOME], [LR_NOME], [LR_CFISC], [LR_LUOGO_NASCITA], [LR_DATA_NASCITA], [LR_CELLULARE], [CS_COGNOME], [CS_NOME], [CS_CFISC], [CS_LUOGO_NASCITA], [CS_DATA_NASCITA], [CS_CELLULARE], [TIPOLOGIA_AZIENDA], [TIPO_LICENZA], [LIC_REVISIONE], [LIC_PR], [LIC_SCADENZA], [LICENZA_CREATA], [ALLEGATI_CLOUD], [P_CLOUD], [DATA_ANALISI_DEBITO]) "
        query += " VALUES (@colID, @colID_STUDIO, @colIDCODE, @colDENOMINAZIONE, @colNATURA_GIURIDICA, @colCODICE_FISCALE, @colPARTITA_IVA, @colREGIONE, @colPROVINCIA, @colCOMUNE, @colCAP, @colINDIRIZZO, @colTELEFONO, @colFAX, @colEMAIL, @colPEC, @colPOSIZIONE_INPS, @colPOSIZIONE_INAIL, @colATTIVITA_PREVALENTE, @colNUMERO_LOCALI, @colCODICE_ATECO, @colTOT_DIPENDENTI, @colDIP_UOMINI, @colDIP_DONNE, @colDIP_FULL, @colDIP_PART, @colDIP_APPRENDISTI, @colDIP_CFL, @colLR_COGNOME, @colLR_NOME, @colLR_CFISC, @colLR_LUOGO_NASCITA, @colLR_DATA_NASCITA, @colLR_CELLULARE, @colCS_COGNOME, @colCS_NOME, @colCS_CFISC, @colCS_LUOGO_NASCITA, @colCS_DATA_NASCITA, @colCS_CELLULARE, @colTIPOLOGIA_AZIENDA, @colTIPO_LICENZA, @colLIC_REVISIONE, @colLIC_PR, @colLIC_SCADENZA, @colLICENZA_CREATA, @colALLEGATI_CLOUD, @colP_CLOUD, @colDATA_ANALISI_DEBITO) "
        Dim cmd As New SqlCommand
        With cmd
            .Connection = connTD_AZIENDE
            .CommandType = CommandType.Text
            .CommandText = query
            ' Vid, not mvarID, supplies the new key. The object's current ID plays no part in an
            ' insert.
            .Parameters.AddWithValue("@colID", Vid)
            .Parameters.AddWithValue("@colID_STUDIO", mvarID_STUDIO)
            .Parameters.AddWithValue("@colIDCODE", mvarIDCODE)
            .Parameters.AddWithValue("@colDENOMINAZIONE", mvarDENOMINAZIONE)
            .Parameters.AddWithValue("@colNATURA_GIURIDICA", mvarNATURA_GIURIDICA)
            .Parameters.AddWithValue("@colCODICE_FISCALE", mvarCODICE_FISCALE)
            .Parameters.AddWithValue("@colPARTITA_IVA", mvarPARTITA_IVA)
            .Parameters.AddWithValue("@colREGIONE", mvarREGIONE)
            .Parameters.AddWithValue("@colPROVINCIA", mvarPROVINCIA)
            .Parameters.AddWithValue("@colCOMUNE", mvarCOMUNE)
            .Parameters.AddWithValue("@colCAP", mvarCAP)
            .Parameters.AddWithValue("@colINDIRIZZO", mvarINDIRIZZO)
            .Parameters.AddWithValue("@colTELEFONO", mvarTELEFONO)
            .Parameters.AddWithValue("@colFAX", mvarFAX)
            .Parameters.AddWithValue("@colEMAIL", mvarEMAIL)
            .Parameters.AddWithValue("@colPEC", mvarPEC)
            .Parameters.AddWithValue("@colPOSIZIONE_INPS", mvarPOSIZIONE_INPS)
            .Parameters.AddWithValue("@colPOSIZIONE_INAIL", mvarPOSIZIONE_INAIL)
            .Parameters.AddWithValue("@colATTIVITA_PREVALENTE", mvarATTIVITA_PREVALENTE)
            .Parameters.AddWithValue("@colNUMERO_LOCALI", mvarNUMERO_LOCALI)
            .Parameters.AddWithValue("@colCODICE_ATECO", mvarCODICE_ATECO)
            .Parameters.AddWithValue("@colTOT_DIPENDENTI", mvarTOT_DIPENDENTI)
            .Parameters.AddWithValue("@colDIP_UOMINI", mvarDIP_UOMINI)
            .Parameters.AddWithValue("@colDIP_DONNE", mvarDIP_DONNE)
            .Parameters.AddWithValue("@colDIP_FULL", mvarDIP_FULL)
            .Parameters.AddWithValue("@colDIP_PART", mvarDIP_PART)
            .Parameters.AddWithValue("@colDIP_APPRENDISTI", mvarDIP_APPRENDISTI)
            .Parameters.AddWithValue("@colDIP_CFL", mvarDIP_CFL)
            .Parameters.AddWithValue("@colLR_COGNOME", mvarLR_COGNOME)
            .Parameters.AddWithValue("@colLR_NOME", mvarLR_NOME)
            .Parameters.AddWithValue("@colLR_CFISC", mvarLR_CFISC)
            .Parameters.AddWithValue("@colLR_LUOGO_NASCITA", mvarLR_LUOGO_NASCITA)
            .Parameters.AddWithValue("@colLR_DATA_NASCITA", mvarLR_DATA_NASCITA)
            .Parameters.AddWithValue("@colLR_CELLULARE", mvarLR_CELLULARE)
            .Parameters.AddWithValue("@colCS_COGNOME", mvarCS_COGNOME)
            .Parameters.AddWithValue("@colCS_NOME", mvarCS_NOME)
            .Parameters.AddWithValue("@colCS_CFISC", mvarCS_CFISC)
            .Parameters.AddWithValue("@colCS_LUOGO_NASCITA", mvarCS_LUOGO_NASCITA)
            .Parameters.AddWithValue("@colCS_DATA_NASCITA", mvarCS_DATA_NASCITA)
            .Parameters.AddWithValue("@colCS_CELLULARE", mvarCS_CELLULARE)
            .Parameters.AddWithValue("@colTIPOLOGIA_AZIENDA", mvarTIPOLOGIA_AZIENDA)
            .Parameters.AddWithValue("@colTIPO_LICENZA", mvarTIPO_LICENZA)
            .Parameters.AddWithValue("@colLIC_REVISIONE", mvarLIC_REVISIONE)
            .Parameters.AddWithValue("@colLIC_PR", mvarLIC_PR)
            .Parameters.AddWithValue("@colLIC_SCADENZA", mvarLIC_SCADENZA)
            .Parameters.AddWithValue("@colLICENZA_CREATA", mvarLICENZA_CREATA)
            .Parameters.AddWithValue("@colALLEGATI_CLOUD", mvarALLEGATI_CLOUD)
            .Parameters.AddWithValue("@colP_CLOUD", mvarP_CLOUD)
            .Parameters.AddWithValue("@colDATA_ANALISI_DEBITO", mvarDATA_ANALISI_DEBITO)
        End With
        Try
            connTD_AZIENDE.Open()
            cmd.ExecuteNonQuery()
            connTD_AZIENDE.Close()
            ' mvarID changes only after a successful insert. From here on, Registra updates the
            ' new row. SELEZIONATO is not changed by an insert.
            mvarID = Vid
            Return mvarID
        Catch ex As Exception
            ' On failure the error is shown, 0 is returned and mvarID keeps its previous value, so
            ' callers should test for 0.
            MessageBox.Show(ex.Message.ToString(), "Error Message")
            Return 0
        Finally
            connTD_AZIENDE.Close()
        End Try
    End Function

    ''' <summary>
    ''' Deletes the row with ID xid through EliminaRecord. An xid of 0 does nothing.
    ''' </summary>
    Public Sub Elimina(xid As Long)
        CurrentId = xid
        If CurrentId <> 0 Then
            EliminaRecord(mvarTableName, CurrentId)
            ' The fields are cleared even if xid differs from the row currently loaded in this
            ' object.
            SvuotaCampi()
        End If
    End Sub
    Public Function LocateAzienda(vIdCode As String) As Long
        ' Proceeds only when exactly one row has this IDCODE. Zero matches or duplicates return 0.
        ' Single quotes are doubled before embedding, so an input like O'X becomes 'O''X' in the
        ' SQL text.
        If RowCountSqlGenerico("SELECT ID FROM TD_AZIENDE WHERE IDCODE='" & Replace(vIdCode, "'", "''") & "'") = 1 Then
            Dim tablexm = New DataTable
            ' Runs the same filter again to get the ID, which costs a second round trip after the
            ' count.
            RiempiDataTable(tablexm, "Select ID FROM TD_AZIENDE WHERE IDCODE='" & Replace(vIdCode, "'", "''") & "'")
            For Each row As DataRow In tablexm.Rows
                ' Locate's Boolean result is ignored and mvarID is returned instead. If the row
                ' disappears between the count and the load, mvarID is 0 and the method returns 0.
                Locate(row.Item("ID"))
                Return mvarID
            Next
        Else
            Return 0
        End If
        ' Reached only when the count was 1 but RiempiDataTable returned no rows, so the loop
        ' never ran.
        Return 0
    End Function
End Class


''' <summary>
''' Holds application-wide state as module fields, so every form and class in the project reads and
''' writes the same single copy: spreadsheet objects, the current file, database connection
''' settings, the logged-in user, registry value names, licence flags, support e-mail settings and
''' version information. Fields initialize once, when the module is first used. Objects created with
''' New exist from then on, while the rest keep their defaults until something assigns them. Public
''' members are visible outside the assembly; Friend ones are visible only inside it.
''' </summary>
Module Variabili

    ' ADVISOR
    Public xcl As New DevExpressExcel
    Public xSys As clsSISTEMA
    Public xgl As New clsGestoreLicenza
    ''' <summary>
    ''' Declared without New, so both stay Nothing until assigned, and any code that uses them must
    ''' run after that assignment.
    ''' </summary>
    Public xWorkBook As DevExpress.Spreadsheet.Workbook
    Public xWorkSheet As DevExpress.Spreadsheet.Worksheet

    '' FASda
    Public xUpdateRequest As Boolean = False
    ''' <summary>
    ''' An empty name together with xFileNew set to False is the starting state before any file is
    ''' chosen.
    ''' </summary>
    Public xFileName As String = ""
    Public xFileNew As Boolean = False


    Public xConnessione As Boolean = False
    Public FileConfig As String = ""

    Friend xAbbClasse As Short = 0
    Friend xAbbTipo As Short = 0

    ''' <summary>
    ''' The twelve defaults add up to 100, with all of it on xPerc12.
    ''' </summary>
    Friend xPerc01 As Single = 0
    Friend xPerc02 As Single = 0
    Friend xPerc03 As Single = 0
    Friend xPerc04 As Single = 0
    Friend xPerc05 As Single = 0
    Friend xPerc06 As Single = 0
    Friend xPerc07 As Single = 0
    Friend xPerc08 As Single = 0
    Friend xPerc09 As Single = 0
    Friend xPerc10 As Single = 0
    Friend xPerc11 As Single = 0
    Friend xPerc12 As Single = 100

    Public xIdAzienda As Long = 0
    Public xNomeAzienda As String = ""

    ''' <summary>
    ''' Starts at 1, unlike the other identifiers here, which start at 0.
    ''' </summary>
    Public xIdPdC As Long = 1
    Public xApplicationName As String = "TalsaTix"
    ''' <summary>
    ''' Kept as a separate variable, so changing xApplicationName leaves cApplicationName at "TalsaTix".
    ''' </summary>
    Public cApplicationName As String = "TalsaTix"
    Public xAppDataFolder As String = ""
    Public xAppUserDocument As String = ""
    Public xAppDataTempFolder As String = ""

    ' File Setting.fdf : Security
    Private bytInitChunk() As Byte = {0}

    ' File Advisor.fdb : Security
    Public parPsw As String = "YOUR_FILE_PASSWORD"
    Public xFilePassword As String = ""

    ' Database
    Public xDbClass As New DbConnectionClass
    Public xDatabaseName As String = ""
    Public xCatalog As String = ""
    Public xUsername As String = ""
    Public xUserPassword As String = ""
    Public xDatabaseOnFile As Boolean = False
    Public xTrustedConnection As Boolean = False

    ' Utente applicazione
    Public xIdUtente As Long = 0
    Public xUserAdmin As Boolean = False
    Public xIdAziendaUtente As Long = 0
    Public xUtenti As New clsTD_UTENTI
    Public xNomeUtente As String = ""

    ' Registry
    Public parRegSQLFileAccess As String = "TalsatixSQLFileAccess"
    Public parRegDefaultDatabaseName As String = "TalsatixDefaultDatabaseName"
    Public parRegDefaultUserName As String = "TalsatixDefaultUserName"
    Public parRegCatalog As String = "TalsatixCatalog"
    Public parRegPassword As String = "TalsatixPassword"
    Public parRegUtente As String = "TalsatixUtenteApplicazione"
    Public parRegSQLTrustedConnection As String = "TalsatixTrustedConnection"
    Public parRegPreferencesCheckUpdateStartup As String = "TalsatixCheckUpdateStartup"

    ''' <summary>
    ''' All eight licence flags start False, so no licence level is on until something sets one.
    ''' </summary>
    Friend xAppLicenzaDeveloper As Boolean = False

    Friend xAppLicenzaFull As Boolean = False
    Friend xAppLicenzaPlus As Boolean = False
    Friend xAppLicenzaBase As Boolean = False

    Friend xAppLicenzaStudio As Boolean = False
    Friend xAppLicenzaProfessionista As Boolean = False
    Friend xAppLicenzaCliente As Boolean = False
    Friend xAppLicenzaDemo As Boolean = False

    'Licenza
    Friend licDatabaseServer As String = ""
    Friend licUserName As String = ""
    Friend licUserPassword As String = ""
    Friend licDatabaseName As String = ""
    Friend licIDCODE As String = ""
    Friend licCriptInfo As Boolean = False
    Friend licIdStudio As Long = 0
    Friend licIdProfessionista As Long = 0
    Friend licTALSATIX As Boolean = False
    Friend licRISANAMENTO As Boolean = False
    Friend licCHECKLIST As Boolean = False

    ' Assistenza Tecnica
    Public xAppEmailAddress As String = "licenze@licensing.example"
    Public xAppEmailSmtpUser As String = "licenze@licensing.example"
    Public xAppEmailSmtpServer As String = "smtps.aruba.it"

#If DEBUG Then
    ''' <summary>
    ''' The DEBUG compile constant decides which of these two declarations is built, and both give
    ''' the same starting value.
    ''' </summary>
    Public xAppEmailSmtpPassword As String = "YOUR_SMTP_PASSWORD"
#Else
    Public xAppEmailSmtpPassword As String = "YOUR_SMTP_PASSWORD"
#End If

    ' Informazioni Applicazione
    Friend xAppVersion As String = My.Application.Info.Version.ToString
    Friend xHardwareId As String = ""

    ' Varie
    Public xMesiAnno(12) As String


End Module

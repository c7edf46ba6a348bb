''' <summary>
''' Edits one license record: each public property reads or writes one control, so the caller fills
''' and reads the form through them. Confirm and cancel store "C" or "A" in Tag and hide the form
''' instead of closing it. The import button fills user, expiry and ID code from a chosen .dlc file
''' and leaves the two AUTH fields unchanged.
''' </summary>
Public Class frmEditLicenza
    Public Property IDCODE() As String
        Get
            Return txtIDCODE.Text
        End Get
        Set(Valore As String)
            txtIDCODE.Text = Valore
        End Set
    End Property
    Public Property SCADENZA() As Date
        Get
            Return dtScadenza.DateTime
        End Get
        Set(Valore As Date)
            dtScadenza.DateTime = Valore
        End Set
    End Property

    Public Property SCADUTO() As Boolean
        Get
            ' Only Checked gives True; Unchecked and Indeterminate both give False.
            SCADUTO = IIf(chkScaduto.CheckState = CheckState.Checked, True, False)
        End Get
        Set(valore As Boolean)
            chkScaduto.CheckState = IIf(valore, CheckState.Checked, CheckState.Unchecked)
        End Set
    End Property
    Public Property UTENZA() As String
        Get
            Return txtUtenza.Text
        End Get
        Set(Valore As String)
            txtUtenza.Text = Valore
        End Set
    End Property
    Public Property AUTH_IDCODE() As String
        Get
            Return txtAUTH_IDCODE.Text
        End Get
        Set(Valore As String)
            txtAUTH_IDCODE.Text = Valore
        End Set
    End Property
    Public Property AUTH_UTENZA() As String
        Get
            Return txtAuth_Utenza.Text
        End Get
        Set(Valore As String)
            txtAuth_Utenza.Text = Valore
        End Set
    End Property
    Private Sub frmEditLicenza_Load(sender As Object, e As EventArgs) Handles Me.Load


    End Sub
    ''' <summary>
    ''' The expiry defaults to today with no time part, so a new record never starts with an empty
    ''' date.
    ''' </summary>
    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent().
        dtScadenza.DateTime = Now.Date
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Hiding keeps the instance alive, so the caller can still read Tag and the properties
        ' afterwards.
        Me.Tag = "C" ' Richiesta di conferma
        Me.Hide()
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Me.Tag = "A" 'Richiesta di annullamento
        Me.Hide()

    End Sub

    Private Sub cmdImporta_Click(sender As Object, e As EventArgs) Handles cmdImporta.Click
        Dim xDirectory As String = ""
        xDirectory = xAppUserDocument
        OpenFileDialog1.InitialDirectory = xDirectory
        OpenFileDialog1.Filter = "Dati di Licenza|*.dlc"
        OpenFileDialog1.Title = "Seleziona il file con i dati della licenza"
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                ' The file format is positional: line one is the user, line two the expiry, line
                ' three the ID code.
                Dim mRead As New IO.StreamReader(OpenFileDialog1.FileName)
                Dim xUTENZA As String = ""
                Dim xSCADENZA As String = ""
                Dim xIDCODE As String = ""
                xUTENZA = mRead.ReadLine
                xSCADENZA = mRead.ReadLine
                xIDCODE = mRead.ReadLine
                mRead.Close()
                txtIDCODE.Text = xIDCODE
                txtUtenza.Text = xUTENZA
                ' Converting the text to a date depends on the current culture; text that cannot
                ' be converted throws here, after the ID and user boxes have already been
                ' overwritten.
                dtScadenza.DateTime = xSCADENZA
                Application.DoEvents()

            Catch
                ' Any error, from opening, reading or converting the file, ends up here.
                MsgBox("Errore nella lettura del file con i dati di licenza", MsgBoxStyle.Critical, xApplicationName)

            End Try


        End If

    End Sub
End Class

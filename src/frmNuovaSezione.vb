''' <summary>
''' Dialog for entering a new section, with a type chosen from a lookup table and a free-text
''' description. The constructor fills the type list, and the caller supplies ID_FASCICOLO, which
''' scopes the duplicate-name check. The confirm button validates and sets Tag to "C", while the
''' cancel button sets Tag to "A". Both buttons hide the form instead of closing it.
''' </summary>
Public Class frmNuovaSezione

    ''' <summary>
    ''' Matched against ID_T_VERSIONE in the duplicate check; stays 0 if ID_FASCICOLO is never set.
    ''' </summary>
    Private cIdFascicolo As Long
    Private cIndice As Short

    Public WriteOnly Property ID_FASCICOLO() As Long
        Set(ByVal value As Long)
            cIdFascicolo = value
        End Set
    End Property

    Private Sub frmNuovaSezione_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public Sub New()

        ' La chiamata è richiesta dalla finestra di progettazione.
        InitializeComponent()

        RiempiComboBox()

    End Sub

    Public Sub RiempiComboBox()
        Dim dtb As New DataTable
        Dim dtw As DataRow


        FunzionidiBase.RiempiDataTable(dtb, "SELECT * FROM dbo.T_TIPOLOGIA_SEZIONI ORDER BY ID")

        For Each dtw In dtb.Rows
            cmbTipologia.Properties.Items.Add(dtw.Item("DESCRIZIONE"))
        Next

        ' Preselects the first type, which is the lowest ID because of the query's ordering.
        cmbTipologia.SelectedIndex = 0

    End Sub

    Private Sub SimpleButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton8.Click

        ' Trim makes a whitespace-only description count as empty.
        If Len(Trim(txtDescrizione.Text)) = 0 Then
            MsgBox("Inserire la descrizione del prodotto", vbCritical, cApplicationName)

            Exit Sub
        End If

        ' Apostrophes are doubled so that names such as "l'area" still form a valid string
        ' literal.
        If VerificaEsistenzaSQL("SELECT ID FROM dbo.T_SEZIONI WHERE (DESCRIZIONE = N'" + Replace(txtDescrizione.Text, "'", "''") + "')" +
                                " AND (ID_T_VERSIONE=" + cIdFascicolo.ToString + ")") Then
            MsgBox("Esiste già una sezione con lo stesso nome.", vbCritical, cApplicationName)

            Exit Sub
        End If

        Me.Tag = "C"

        Hide()

        Exit Sub

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Tag = "A"

        Hide()

        Exit Sub

    End Sub
End Class

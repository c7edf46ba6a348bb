Imports System.Data.SqlClient
Imports System.ComponentModel

''' <summary>
''' The client company's dossiers (D_VERSIONI): select one, or create, duplicate, delete a dossier,
''' list its notices and download its attachments. Tag "C" confirmed, "A" cancelled.
''' </summary>
Public Class frmCliSelezionaFascicolo

    ''' <summary>
    ''' One table is reused for every refresh, which is why BindData clears it before refilling.
    ''' </summary>
    Dim cDataTable As New DataTable
    Dim cIdAzienda As Long

    ''' <summary>
    ''' Setting the company loads its dossiers at once, so this is how a caller fills the form.
    ''' </summary>
    Public WriteOnly Property ID_AZIENDA As Long
        Set(value As Long)
            cIdAzienda = value
            AggiornaDati()
        End Set
    End Property

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub AggiornaDati()
        Dim vCmd As New SqlCommand("SELECT ID, DESCRIZIONE, ANNO, VERSIONE, REVISIONE, DATA_AGGIORNAMENTO, ATTIVA, BLOCCATO, VALIDATO FROM D_VERSIONI WHERE ID_AZIENDA=@ID_AZIENDA ORDER BY ANNO, VERSIONE, REVISIONE", Connection)
        vCmd.Parameters.AddWithValue("@ID_AZIENDA", cIdAzienda)
        BindData(vCmd)
        ' With the ordering by year, version and revision, the last row is the latest dossier.
        GridViewFascicoli.MoveLast()
    End Sub

    Private Sub BindData(ByVal vCmd As SqlCommand)
        cDataTable.Clear()
        RiempiDataTableComando(cDataTable, vCmd)
        ' Clearing the data source and setting it again makes the grid rebind to the refilled
        ' table.
        GridFascicoli.DataSource = Nothing
        GridFascicoli.DataSource = cDataTable
        GridFascicoli.Views(0).RefreshData()
    End Sub

    ''' <summary>
    ''' Returns 0 when the list is empty or the focused row's ID can't be read. Every caller treats
    ''' 0 as no selection.
    ''' </summary>
    Friend Function Id() As Long
        Try
            If cDataTable.Rows.Count > 0 Then
                Id = GridViewFascicoli.GetRowCellValue(GridViewFascicoli.FocusedRowHandle, "ID")
            Else
                Id = 0
            End If
        Catch ex As Exception
            Id = 0
        End Try
    End Function

    Private Sub PuntaRecord(ByVal vid As Long)
        Dim cm As CurrencyManager = CType(BindingContext(GridFascicoli.DataSource, GridFascicoli.DataMember), CurrencyManager)
        Dim pd As PropertyDescriptor = cm.GetItemProperties()("ID")
        ' Find gives the row's position in the bound list, and GetRowHandle turns that position
        ' into the grid's row handle.
        GridViewFascicoli.FocusedRowHandle = GridViewFascicoli.GetRowHandle(CType(cm.List, IBindingList).Find(pd, vid))
    End Sub

    ''' <summary>
    ''' The confirmed dossier becomes the company's active one, the one "Carica Fascicolo Attivo" loads.
    ''' </summary>
    Public Sub Conferma()
        If Id() = 0 Then Exit Sub
        ' The chosen dossier gets ATTIVA 1 and every other dossier of the company gets 0. For
        ' example, with dossiers 10, 11 and 12, confirming 11 leaves them at 0, 1 and 0.
        Dim vCmd As New SqlCommand("UPDATE D_VERSIONI SET ATTIVA=CASE WHEN ID=@ID THEN 1 ELSE 0 END WHERE ID_AZIENDA=@ID_AZIENDA", Connection)
        vCmd.Parameters.AddWithValue("@ID", Id())
        vCmd.Parameters.AddWithValue("@ID_AZIENDA", cIdAzienda)
        If Connection.State = ConnectionState.Closed Then Connection.Open()
        vCmd.ExecuteNonQuery()
        Connection.Close()
        Tag = "C"
        ' The form is hidden, not closed, so the caller can read Tag.
        Hide()
    End Sub

    Public Sub Annulla()
        Tag = "A"
        Hide()
    End Sub

    Private Sub cmdConferma_Click(sender As Object, e As EventArgs) Handles cmdConferma.Click
        Conferma()
    End Sub

    Private Sub cmdAnnulla_Click(sender As Object, e As EventArgs) Handles cmdAnnulla.Click
        Annulla()
    End Sub

    Private Sub GridFascicoli_DoubleClick(sender As Object, e As EventArgs) Handles GridFascicoli.DoubleClick
        Conferma()
    End Sub

    Private Sub cmdNuovo_Click(sender As Object, e As EventArgs) Handles cmdNuovo.Click
        Dim f As New frmCliNuovoFascicolo
        f.ShowDialog()
        ' frmCliNuovoFascicolo inserts only the D_VERSIONI row: sections, groups, questions, debt
        ' and crisis rows are built here from the chosen template.
        If f.Tag Is "C" AndAlso f.ID_FASCICOLO > 0 Then
            Dim cD As New clsD_VERSIONI
            cD.CreaNuovoFascicolo(f.ID_MODELLO, f.ID_FASCICOLO)
            AggiornaDati()
            ' The reload resets the focus, so the new dossier is selected again by its ID.
            PuntaRecord(f.ID_FASCICOLO)
        End If
        ' The dialog is closed only after its ID_MODELLO and ID_FASCICOLO have been read.
        f.Close()
    End Sub

    Private Sub cmdDuplica_Click(sender As Object, e As EventArgs) Handles cmdDuplica.Click
        Dim lId As Long = Id()
        If lId = 0 Then Exit Sub
        If MsgBox("Duplicare il fascicolo selezionato?", vbYesNo, cApplicationName) = vbNo Then Exit Sub
        ' The second question decides only whether the source dossier is locked. The copy is made
        ' either way.
        Dim vBlocca As Boolean = (MsgBox("Bloccare il fascicolo di origine?", vbYesNo, cApplicationName) = vbYes)
        Dim cD As New clsD_VERSIONI
        Dim nId As Long = cD.DuplicaFascicolo(lId, vBlocca)
        ' When the locked source is the dossier currently loaded (xAziIdFascicolo), the global
        ' lock flag is set too, so this session sees the lock. nId > 0 means the copy was created.
        If vBlocca And nId > 0 And lId = xAziIdFascicolo Then xAziFascicoloBloccato = True
        AggiornaDati()
        ' After the reload, the focus moves to the new copy.
        PuntaRecord(nId)
    End Sub

    Private Sub cmdElimina_Click(sender As Object, e As EventArgs) Handles cmdElimina.Click
        Dim lId As Long = Id()
        If lId = 0 Then Exit Sub
        If MsgBox("Eliminare il fascicolo selezionato?", vbYesNo, cApplicationName) = vbNo Then Exit Sub
        Dim cD As New clsD_VERSIONI
        cD.EliminaFascicolo(lId)
        ' No PuntaRecord follows, so the focus goes to the last row through AggiornaDati.
        AggiornaDati()
    End Sub

    Private Sub cmdAvvisi_Click(sender As Object, e As EventArgs) Handles cmdAvvisi.Click
        If Id() = 0 Then Exit Sub
        Dim f As New frmAvvisiFascicolo
        f.ID_FASCICOLO = Id()
        f.ShowDialog()
        f.Close()
    End Sub

    ''' <summary>
    ''' Downloads the attachments of every section type (1 also brings the debt attachments) into
    ''' the cache folder, emptied first, and zips them into the file the user chooses.
    ''' </summary>
    Private Sub cmdAllegati_Click(sender As Object, e As EventArgs) Handles cmdAllegati.Click
        Dim lId As Long = Id()
        If lId = 0 Then Exit Sub
        SaveFileDialog1.InitialDirectory = xAppUserDocument
        SaveFileDialog1.FileName = "ALLEGATI FASCICOLO.zip"
        SaveFileDialog1.Filter = "File zip|*.zip"
        SaveFileDialog1.Title = "Scarica allegati"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Dim vCache As String = Application.StartupPath & "\cache"
            SvuotaCartella(vCache)
            Dim vDt As New DataTable
            ' One download runs per section type listed in T_TIPOLOGIA_SEZIONI, and each writes
            ' into the cache folder.
            RiempiDataTable(vDt, "SELECT ID FROM T_TIPOLOGIA_SEZIONI")
            For Each vRow As DataRow In vDt.Rows
                DownloadAllegatiFascicolo(lId, vRow("ID"))
            Next
            ' The whole cache folder goes into the zip.
            CreaFileZip(vCache, SaveFileDialog1.FileName)
        End If
    End Sub

End Class

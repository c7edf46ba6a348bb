' Records four yes/no answers (groups A to D) on the debt record of a dossier version, and manages
' the type-1 attachments linked to that version. Setting ID_FASCICOLO is the entry point: it finds
' the debt, then RecuperaDati loads the answers and AggiornaDati fills the grid, so it must be set
' before the form is used. Each SI/NO checkbox pair is kept opposite through the shared cEdit
' flag. Saving writes the answers and a joined list of attachment file names to the debt and
' stamps the company's analysis date. In demo mode the answers can instead be exported into a copy
' of an Excel template.
Imports System.ComponentModel
Public Class frmSegnaliCrisi

    ''' <summary>
    ''' Set while a CheckedChanged handler changes the partner box, so the partner's own handler
    ''' returns at once instead of flipping the first box back.
    ''' </summary>
    Dim cEdit As Boolean = False
    ''' <summary>
    ''' Dossier version id, used as the filter in both attachment queries and as ID_D_VERSIONE of
    ''' new attachment links.
    ''' </summary>
    Dim cIdFascicolo As Long = 0
    ''' <summary>
    ''' Debt record found from the version; stays 0 until ID_FASCICOLO finds one.
    ''' </summary>
    Dim cIdDebito As Long = 0

    ''' <summary>
    ''' Backs the grid and is reused across refreshes by clearing it; Id() tests its row count.
    ''' </summary>
    Dim cDataTable As New DataTable

    Public WriteOnly Property ID_FASCICOLO() As Long
        Set(value As Long)
            cIdFascicolo = value

            Dim mDebito As New clsD_DEBITO
            ' If no debt exists for this version, neither the checkboxes nor the grid are loaded.
            mDebito.LocateVersione(cIdFascicolo)
            If mDebito.SELEZIONATO Then
                cIdDebito = mDebito.ID
                RecuperaDati()

                AggiornaDati()

            End If
        End Set
    End Property

    Public Sub AggiornaDati()
        Dim mStringa As String
        ' Only links of TIPO 1 for this version are listed. The LEFT JOIN keeps a link whose
        ' attachment row is missing, with empty identifier and description. The ID column is the
        ' link's ID, which Id() and PuntaRecord use, and ordering by attachment ID lets MoveLast
        ' focus the row with the highest attachment ID.
        mStringa = "SELECT        TOP (100) PERCENT dbo.D_ALLEGATI_DEBITO.ID, dbo.D_ALLEGATI.IDENTIFICATIVO, dbo.D_ALLEGATI.DESCRIZIONE, dbo.D_ALLEGATI.ID AS ID_ALLEGATO
FROM            dbo.D_ALLEGATI_DEBITO LEFT OUTER JOIN
                         dbo.D_ALLEGATI ON dbo.D_ALLEGATI_DEBITO.ID_ALLEGATO = dbo.D_ALLEGATI.ID
WHERE        (dbo.D_ALLEGATI_DEBITO.ID_D_VERSIONE = " & cIdFascicolo.ToString & " AND dbo.D_ALLEGATI_DEBITO.TIPO=1)
ORDER BY dbo.D_ALLEGATI.ID"
        BindData(mStringa)

        GridViewFascicoli.MoveLast()
    End Sub

    Private Sub BindData(Optional vStringaSql As String = "")

        Dim mStringa As String

        ' Only rows are removed; the columns from the previous fill stay on the table.
        cDataTable.Clear()

        ' An empty argument falls back to a query on the parametri table.
        If Len(vStringaSql) > 0 Then
            mStringa = vStringaSql
        Else
            mStringa = "Select * from parametri order by id"
        End If

        RiempiDataTable(cDataTable, mStringa)

        ' Detaching first makes the grid take up the same DataTable object again after its rows
        ' changed.
        GridFascicoli.DataSource = Nothing
        GridFascicoli.DataSource = cDataTable

        GridFascicoli.Views(0).RefreshData()

    End Sub

    ''' <summary>
    ''' Returns the link ID of the focused row, or 0 when the table is empty or reading the cell
    ''' throws; the button handlers treat 0 as nothing selected.
    ''' </summary>
    Friend Function Id() As Long
        Try
            If cDataTable.Rows.Count > 0 Then
                Id = GridViewFascicoli.GetRowCellValue(GridViewFascicoli.FocusedRowHandle, "ID")
            Else
                Id = 0
            End If
        Catch Exc As Exception
            Id = 0
        End Try
    End Function

    ''' <summary>
    ''' Focuses the grid row whose ID column equals vid. Find returns a position in the bound list,
    ''' which the grid turns into its row handle.
    ''' </summary>
    Private Sub PuntaRecord(vid As Long)
        Dim myCurrencyManager As CurrencyManager
        Dim myItemProperties As PropertyDescriptorCollection
        Dim myProp As PropertyDescriptor
        ' Held as Int64, so the boxed value passed to Find is a Long like the ID values.
        Dim searchValue As New System.Int64
        Dim myRow As Integer
        searchValue = vid

        ' The BindingContext's manager for the grid's source exposes the bound list as an
        ' IBindingList, whose Find searches one property by descriptor.
        myCurrencyManager = BindingContext(GridFascicoli.DataSource, GridFascicoli.DataMember)

        myItemProperties = myCurrencyManager.GetItemProperties
        myProp = myItemProperties.Item("ID")

        myRow = (DirectCast(myCurrencyManager.List, IBindingList)).Find(myProp, searchValue)

        GridViewFascicoli.FocusedRowHandle = GridViewFascicoli.GetRowHandle(myRow)
    End Sub

    Public Sub RecuperaDati()

        ' In demo mode nothing is read, so all eight boxes keep their designer state.
        If Not xAppLicenzaDemo Then
            Dim mDebito As New clsD_DEBITO
            mDebito.Locate(cIdDebito)
            If mDebito.SELEZIONATO Then
                ' A value other than "SI" or "NO" leaves both boxes of that pair unchanged.
                ' Checking one box fires its handler, which unchecks the partner.
                If mDebito.D_A = "SI" Then chkASI.Checked = True
                If mDebito.D_A = "NO" Then chkANO.Checked = True

                If mDebito.D_B = "SI" Then chkBSI.Checked = True
                If mDebito.D_B = "NO" Then chkBNO.Checked = True

                If mDebito.D_C = "SI" Then chkCSI.Checked = True
                If mDebito.D_C = "NO" Then chkCNO.Checked = True

                If mDebito.D_D = "SI" Then chkDSI.Checked = True
                If mDebito.D_D = "NO" Then chkDNO.Checked = True

            End If
        End If

    End Sub
    Public Sub RegistraDati()

        Dim dt2 As New DataTable
        Dim drw As DataRow
        Dim mStringa As String
        Dim mAllegati As String = ""

        Dim cc As Boolean = False

        ' Every link of the version is read, whatever its TIPO, unlike the grid, which shows only
        ' TIPO 1.
        mStringa = "SELECT ID_ALLEGATO FROM dbo.D_ALLEGATI_DEBITO WHERE ID_D_VERSIONE=" & cIdFascicolo.ToString

        RiempiDataTable(dt2, mStringa)

        If dt2.Rows.Count > 0 Then

            Dim mAllegato As New clsD_ALLEGATI
            Dim mFile As New clsFILESTORAGE

            ' Builds, for example, "12.pdf; 15.docx" from each stored file's ID and extension; cc
            ' puts the separator only between entries. With no links the saved list is empty.
            For Each drw In dt2.Rows
                mAllegato.Locate(drw("ID_ALLEGATO"))
                mFile.Locate(mAllegato.IDENTIFICATIVO)
                If cc = True Then
                    mAllegati = mAllegati & "; "
                End If
                mAllegati = mAllegati & mFile.ID & "." & mFile.ESTENSIONE
                cc = True
            Next
        End If


        Dim mDebito As New clsD_DEBITO
        mDebito.Locate(cIdDebito)

        ' SI is stored only when the SI box is checked, so a pair with neither box checked saves
        ' NO.
        mDebito.D_A = IIf(chkASI.Checked, "SI", "NO")
        mDebito.D_B = IIf(chkBSI.Checked, "SI", "NO")
        mDebito.D_C = IIf(chkCSI.Checked, "SI", "NO")
        mDebito.D_D = IIf(chkDSI.Checked, "SI", "NO")
        mDebito.D_ALLEGATI = mAllegati

        mDebito.Registra()


        ' After the debt is saved, the current company's DATA_ANALISI_DEBITO is set to the
        ' server's date.
        Dim mAzienda As New clsTD_AZIENDE
        mAzienda.Locate(xIdAzienda)
        mAzienda.DATA_ANALISI_DEBITO = xSys.GetDataServer()
        mAzienda.Registra()
    End Sub

    ''' <summary>
    ''' Every handler in this group follows the same pattern: whichever box changes, its partner is
    ''' set to the opposite value. So unchecking the checked box checks the other one, and once a
    ''' pair has been touched it can't have both boxes unchecked.
    ''' </summary>
    Private Sub chkASI_CheckedChanged(sender As Object, e As EventArgs) Handles chkASI.CheckedChanged
        If cEdit = False Then
            cEdit = True
            If chkASI.Checked Then
                chkANO.Checked = False
            Else
                chkANO.Checked = True
            End If
            cEdit = False
        End If
    End Sub
    Private Sub chkANO_CheckedChanged(sender As Object, e As EventArgs) Handles chkANO.CheckedChanged
        If cEdit = False Then
            cEdit = True
            If chkANO.Checked Then
                chkASI.Checked = False
            Else
                chkASI.Checked = True
            End If
            cEdit = False
        End If
    End Sub

    Private Sub chkBSI_CheckedChanged(sender As Object, e As EventArgs) Handles chkBSI.CheckedChanged
        If cEdit = False Then
            cEdit = True
            If chkBSI.Checked Then
                chkBNO.Checked = False
            Else
                chkBNO.Checked = True
            End If
            cEdit = False
        End If
    End Sub

    Private Sub chkCSI_CheckedChanged(sender As Object, e As EventArgs) Handles chkCSI.CheckedChanged
        If cEdit = False Then
            cEdit = True
            If chkCSI.Checked Then
                chkCNO.Checked = False
            Else
                chkCNO.Checked = True
            End If
            cEdit = False
        End If
    End Sub


    Private Sub chkDSI_CheckedChanged(sender As Object, e As EventArgs) Handles chkDSI.CheckedChanged
        If cEdit = False Then
            cEdit = True
            If chkDSI.Checked Then
                chkDNO.Checked = False
            Else
                chkDNO.Checked = True
            End If
            cEdit = False
        End If
    End Sub

    Private Sub chkBNO_CheckedChanged(sender As Object, e As EventArgs) Handles chkBNO.CheckedChanged
        If cEdit = False Then
            cEdit = True
            If chkBNO.Checked Then
                chkBSI.Checked = False
            Else
                chkBSI.Checked = True
            End If
            cEdit = False
        End If
    End Sub

    Private Sub chkCNO_CheckedChanged(sender As Object, e As EventArgs) Handles chkCNO.CheckedChanged
        If cEdit = False Then
            cEdit = True
            If chkCNO.Checked Then
                chkCSI.Checked = False
            Else
                chkCSI.Checked = True
            End If
            cEdit = False
        End If
    End Sub

    Private Sub chkDNO_CheckedChanged(sender As Object, e As EventArgs) Handles chkDNO.CheckedChanged
        If cEdit = False Then
            cEdit = True
            If chkDNO.Checked Then
                chkDSI.Checked = False
            Else
                chkDSI.Checked = True
            End If
            cEdit = False
        End If
    End Sub
    Private Sub frmSegnaliCrisi_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    ''' <summary>
    ''' Demo mode disables the whole command panel. A locked dossier disables adding, updating and
    ''' deleting attachments and all eight checkboxes, which leaves closing and opening an
    ''' attachment.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        If xAppLicenzaDemo Then
            PannelloComandi.Enabled = False

        Else
            If xAziFascicoloBloccato Then
                cmdAggiungi.Enabled = False
                cmdAggiorna.Enabled = False
                cmElimina.Enabled = False

                chkANO.Enabled = False
                chkASI.Enabled = False

                chkBNO.Enabled = False
                chkBSI.Enabled = False

                chkCNO.Enabled = False
                chkCSI.Enabled = False

                chkDNO.Enabled = False
                chkDSI.Enabled = False

            End If

        End If

    End Sub
    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Me.Close()
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click

        ' In demo mode, answering Yes exports and closes without saving; answering No falls
        ' through to RegistraDati, as in normal mode.
        If xAppLicenzaDemo AndAlso MsgBox("Modalità DEMO" & vbCrLf & "Vuoi esportare i dati inseriti?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, xApplicationName) = MsgBoxResult.Yes Then
            EsportaDati()
            Me.Close()
            Exit Sub
        End If

        RegistraDati()
        Me.Close()
    End Sub

    Sub EsportaDati()
        Dim pathDoc As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)

        Me.SaveFileDialog1.InitialDirectory = xAppUserDocument
        Me.SaveFileDialog1.FileName = "REPORT ANALISI DEL DEBITO.xlsx"
        Me.SaveFileDialog1.Filter = "File excel|*.xlsx"
        Me.SaveFileDialog1.Title = "Esporta dati"

        Dim mFile As String
        Dim mFilePartenza As String

        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                mFile = SaveFileDialog1.FileName
                ' The REP_ADD.xlsx template beside the executable is copied to the chosen path. An
                ' existing file is deleted first because File.Copy without overwrite fails on an
                ' existing target. The report is then written into the copy and opened.
                mFilePartenza = Application.StartupPath & "\REP_ADD.xlsx"
                If IO.File.Exists(mFile) Then IO.File.Delete(mFile)
                IO.File.Copy(mFilePartenza, mFile)
                GeneraReportAnalisiDebitoDemo(SaveFileDialog1.FileName)

                ApriFile(SaveFileDialog1.FileName)

            Catch ex As Exception
                ' A failure in copying, filling or opening shows this same message.
                MsgBox("Errore nella registrazione del file", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, xApplicationName)
            End Try

            Exit Sub

        End If

    End Sub

    Public Sub GeneraReportAnalisiDebitoDemo(vFileName As String)

        ''''''''''''''''''''''''''Step 1 - Setup report''''''''''''''''''''''''''
        Dim xlWorkbook As String

        xlWorkbook = vFileName

        ApriWorkbook(xlWorkbook)
        ' Each answer puts one X in the first sheet: column D for SI, column E otherwise, on rows
        ' 3 to 6 for A to D.
        xcl.VaiANumeroFoglio(0)

        If chkASI.Checked Then
            xcl.ScriviTesto("D3", "X")
        Else
            xcl.ScriviTesto("E3", "X")
        End If

        If chkBSI.Checked Then
            xcl.ScriviTesto("D4", "X")
        Else
            xcl.ScriviTesto("E4", "X")
        End If

        If chkCSI.Checked Then
            xcl.ScriviTesto("D5", "X")
        Else
            xcl.ScriviTesto("E5", "X")
        End If

        If chkDSI.Checked Then
            xcl.ScriviTesto("D6", "X")
        Else
            xcl.ScriviTesto("E6", "X")
        End If

        xcl.VaiAFoglio(0)

        SalvaWorkbook(vFileName)

        xWorkBook = Nothing

    End Sub

    ''' <summary>
    ''' Adding uploads the chosen file under a newly generated identifier, creates the attachment
    ''' record and its TIPO 1 link to this version, then refreshes the grid and focuses the new link
    ''' by its ID.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles cmdAggiungi.Click
        Dim mFormNew = New frmNuovoAllegato

        mFormNew.ShowDialog()

        If mFormNew.Tag Is "C" Then

            Dim mId As Long
            Dim mFile As New clsFILESTORAGE
            Dim mAllegato As New clsD_ALLEGATI
            Dim mIdAllegato As Long
            Dim mAlle_Debito As New clsD_ALLEGATI_DEBITO
            Dim mIdentificativo As String

            mIdentificativo = mFile.GeneraNomeFile(1)

            ' If the upload fails, no record is written and the grid stays as it was.
            If mFile.UploadFile(mFormNew.NOME_FILE, mIdentificativo, "A", VariabiliTALSATIX.xAllegatiCloud) Then

                mAllegato.DESCRIZIONE = mFormNew.DESCRIZIONE
                mAllegato.VERSIONE = 1
                mAllegato.NOMECOMPLETO = mFile.NOME_FILE
                mAllegato.IDENTIFICATIVO = mIdentificativo
                mAllegato.DESCRIZIONE = mFormNew.DESCRIZIONE

                mAllegato.ID_AZIENDA = xIdAzienda
                mAllegato.ID_FASCICOLO = cIdFascicolo

                ' The returned value is used as the new attachment's ID in the link record.
                mIdAllegato = mAllegato.Inserisci(0)

                mAlle_Debito.ID_ALLEGATO = mIdAllegato
                mAlle_Debito.ID_D_VERSIONE = cIdFascicolo
                mAlle_Debito.TIPO = 1

                mId = mAlle_Debito.Inserisci(0)
                AggiornaDati()
                PuntaRecord(mId)

            End If
        End If

        mFormNew.Dispose()
    End Sub
    ''' <summary>
    ''' Deleting always removes the focused link. The attachment record and its stored file go only
    ''' when VerificaAllegatoDebito returns true for that attachment, checked against
    ''' xAziIdFascicolo.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles cmElimina.Click
        If Id() = 0 Then Exit Sub
        If MsgBox("Cancellare l'allegato selezionato ?", vbYesNo + vbDefaultButton2, cApplicationName) = vbNo Then Exit Sub

        Dim mId As Long
        mId = Id()

        Dim mAlle_debito As New clsD_ALLEGATI_DEBITO
        Dim mAllegato As New clsD_ALLEGATI
        Dim mFile As New clsFILESTORAGE
        Dim mUltimoAllegatoMac As Boolean

        ' The attachment is found through the link, so its ID and identifier are available for the
        ' check and the deletions.
        mAlle_debito.Locate(mId)
        mAllegato.Locate(mAlle_debito.ID_ALLEGATO)
        mUltimoAllegatoMac = mAllegato.VerificaAllegatoDebito(mAllegato.ID, VariabiliTALSATIX.xAziIdFascicolo)
        mAlle_debito.Locate(mId)

        If mUltimoAllegatoMac Then
            mAllegato.Locate(mAlle_debito.ID_ALLEGATO)
            mFile.Elimina(mAllegato.IDENTIFICATIVO)
            mAllegato.Elimina(mAlle_debito.ID_ALLEGATO)
        End If

        mAlle_debito.Elimina(mId)

        AggiornaDati()
    End Sub

    ''' <summary>
    ''' Opening downloads the file into the cache folder under the startup path, named by its
    ''' identifier. The extension reported by the storage object is appended before the shell opens
    ''' the file, so a failed download opens nothing.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        If Id() = 0 Then Exit Sub

        Dim mId As Long
        mId = Id()

        Dim mAlle_debito As New clsD_ALLEGATI_DEBITO
        Dim mAllegato As New clsD_ALLEGATI
        Dim mFile As New clsFILESTORAGE
        Dim mPathDest As String

        mAlle_debito.Locate(mId)
        mAllegato.Locate(mAlle_debito.ID_ALLEGATO)
        mPathDest = Application.StartupPath & "\cache\" & mAllegato.IDENTIFICATIVO
        If mFile.DownloadFile(mAllegato.IDENTIFICATIVO, mPathDest, VariabiliTALSATIX.xAllegatiCloud, False) Then
            mPathDest = mPathDest & "." & mFile.ESTENSIONE
            ShellExecute(mPathDest)
        End If

    End Sub

    ''' <summary>
    ''' Updating replaces the attachment's file with a new version, keeping the same link ID.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles cmdAggiorna.Click

        If Id() = 0 Then Exit Sub

        Dim mId As Long
        mId = Id()

        Dim mAlle_debito As New clsD_ALLEGATI_DEBITO
        Dim mAllegato As New clsD_ALLEGATI
        Dim mFile As New clsFILESTORAGE


        mAlle_debito.Locate(mId)
        mAllegato.Locate(mAlle_debito.ID_ALLEGATO)

        Dim mFormNew = New frmAggiornaAllegato

        mFormNew.FILE_PRECEDENTE = mAllegato.NOMECOMPLETO

        mFormNew.ShowDialog()

        If mFormNew.Tag = "C" Then

            ' The records are read again after the dialog closes, before the old identifier is
            ' taken.
            mAlle_debito.Locate(mId)
            mAllegato.Locate(mAlle_debito.ID_ALLEGATO)

            Dim mNomePrecedente As String
            Dim mNomeNew As String

            mNomePrecedente = mAllegato.IDENTIFICATIVO
            ' The new stored name comes from the current identifier; the old one is kept so its
            ' file can be deleted afterwards.
            mNomeNew = mFile.AggiornaNomeFile(mAllegato.IDENTIFICATIVO)

            If mFile.UploadFile(mFormNew.NOME_FILE, mNomeNew, "A", VariabiliTALSATIX.xAllegatiCloud) Then

                mAllegato.Locate(mAlle_debito.ID_ALLEGATO)
                mAllegato.DESCRIZIONE = mFormNew.DESCRIZIONE
                ' The version number goes up by one on each successful replacement, starting from
                ' 1 at insertion.
                mAllegato.VERSIONE = mAllegato.VERSIONE + 1
                mAllegato.NOMECOMPLETO = mFile.NOME_FILE
                mAllegato.IDENTIFICATIVO = mNomeNew
                mAllegato.DESCRIZIONE = mFormNew.DESCRIZIONE

                mAllegato.Registra()

                ' The old file is removed only after the new file is uploaded and the record is
                ' saved, so a failed upload leaves the previous version intact.
                mFile.Elimina(mNomePrecedente)
                AggiornaDati()
                PuntaRecord(mId)

            End If
        End If

        mFormNew.Dispose()
    End Sub
End Class

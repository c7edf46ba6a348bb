Imports DevExpress.Spreadsheet
Imports System.ComponentModel
Imports System.IO

Partial Public Class frmEditDebito
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents GridFascicoli As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewFascicoli As DevExpress.XtraGrid.Views.Grid.GridView

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Me.Close()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        VisualizzaRateo1()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        VisualizzaRateo2()
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        VisualizzaRateo3()
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        VisualizzaRateo4()
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        VisualizzaRateo5()
    End Sub

#Region "GestioneAllegati"
    ''' <summary>
    ''' Reloads the grid with the attachment links of the current dossier (cIdFascicolo) whose TIPO
    ''' is 3, the same TIPO that cmdAggiungi writes. The ID column is the link row's own key, and
    ''' ID_ALLEGATO is the attachment it points to. Id(), PuntaRecord and the handlers below all
    ''' work with the link key.
    ''' </summary>
    Public Sub AggiornaDati()
        Dim vStringa As String
        vStringa = "SELECT        TOP (100) PERCENT dbo.D_ALLEGATI_DEBITO.ID, dbo.D_ALLEGATI.IDENTIFICATIVO, dbo.D_ALLEGATI.DESCRIZIONE, dbo.D_ALLEGATI.ID AS ID_ALLEGATO
FROM            dbo.D_ALLEGATI_DEBITO LEFT OUTER JOIN
                         dbo.D_ALLEGATI ON dbo.D_ALLEGATI_DEBITO.ID_ALLEGATO = dbo.D_ALLEGATI.ID
WHERE        (dbo.D_ALLEGATI_DEBITO.ID_D_VERSIONE = " & cIdFascicolo.ToString & " AND dbo.D_ALLEGATI_DEBITO.TIPO=3)
ORDER BY dbo.D_ALLEGATI.ID"
        BindData(vStringa)
        ' Rows are ordered by attachment ID, so moving to the last row focuses the attachment
        ' inserted most recently. Callers that need a specific row call PuntaRecord after this.
        Me.GridViewFascicoli.MoveLast()
    End Sub
    ''' <summary>
    ''' Clears the shared cDataTable, refills it from the given query and rebinds the grid to it. An
    ''' empty or omitted query falls back to reading the parametri table.
    ''' </summary>
    Private Sub BindData(Optional vStringaSql As String = "")
        Dim vSelect As String
        cDataTable.Clear()
        If Len(vStringaSql) > 0 Then
            vSelect = vStringaSql
        Else
            vSelect = "Select * from parametri order by id"
        End If
        FunzionidiBase.RiempiDataTable(cDataTable, vSelect)
        ' The table assigned next is the same instance as before, so the source is cleared first
        ' to force the grid to rebind.
        GridFascicoli.DataSource = Nothing
        GridFascicoli.DataSource = cDataTable
        GridFascicoli.Views(0).RefreshData()
    End Sub
    ''' <summary>
    ''' Returns the link-row ID of the focused grid row. It returns 0 when the table is empty or
    ''' when reading the cell throws, for example with no focused row. The handlers treat 0 as
    ''' "nothing selected" and exit.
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
    ''' <summary>
    ''' Focuses the grid row whose ID equals vid by searching the bound list through its
    ''' CurrencyManager. The value is a link-row key, either returned by
    ''' clsD_ALLEGATI_DEBITO.Inserisci or read through Id().
    ''' </summary>
    Private Sub PuntaRecord(ByVal vid As Long)
        Dim cm As CurrencyManager
        cm = CType(BindingContext(GridFascicoli.DataSource, GridFascicoli.DataMember), CurrencyManager)
        Dim pd As PropertyDescriptor = cm.GetItemProperties()("ID")
        ' Find returns an index in the bound list. GetRowHandle maps that index to the handle the
        ' view uses, because the two can differ when the view is sorted.
        Dim RowIndex As Integer = CType(cm.List, IBindingList).Find(pd, vid)
        GridViewFascicoli.FocusedRowHandle = GridViewFascicoli.GetRowHandle(RowIndex)
    End Sub
    ''' <summary>
    ''' Adds an attachment only when the dialog closes with Tag "C". The file is uploaded first
    ''' under a freshly generated identifier. The two database rows are written only if the upload
    ''' succeeds, so a failed upload leaves no record behind.
    ''' </summary>
    Private Sub cmdAggiungi_Click(sender As Object, e As EventArgs) Handles cmdAggiungi.Click
        Dim vfrmNuovoAllegato As frmNuovoAllegato
        vfrmNuovoAllegato = New frmNuovoAllegato
        vfrmNuovoAllegato.ShowDialog()
        If vfrmNuovoAllegato.Tag Is "C" Then
            Dim cFileStorage As clsFILESTORAGE
            cFileStorage = New clsFILESTORAGE
            Dim clsD_ALLEGATI As clsD_ALLEGATI
            clsD_ALLEGATI = New clsD_ALLEGATI
            Dim vIdAllegato As Long
            Dim clsD_ALLEGATI_DEBITO As clsD_ALLEGATI_DEBITO
            clsD_ALLEGATI_DEBITO = New clsD_ALLEGATI_DEBITO
            Dim vIdAllegatoDebito As Long
            Dim vIdentificativo As String
            vIdentificativo = cFileStorage.GeneraNomeFile(1)
            Dim vUP As Boolean
            vUP = cFileStorage.UploadFile(vfrmNuovoAllegato.NOME_FILE, vIdentificativo, "A", VariabiliTALSATIX.xAllegatiCloud)
            If vUP Then
                clsD_ALLEGATI.DESCRIZIONE = vfrmNuovoAllegato.DESCRIZIONE
                clsD_ALLEGATI.VERSIONE = 1
                clsD_ALLEGATI.NOMECOMPLETO = cFileStorage.NOME_FILE
                clsD_ALLEGATI.IDENTIFICATIVO = vIdentificativo
                clsD_ALLEGATI.DESCRIZIONE = vfrmNuovoAllegato.DESCRIZIONE
                clsD_ALLEGATI.ID_AZIENDA = xIdAzienda
                clsD_ALLEGATI.ID_FASCICOLO = cIdFascicolo
                ' The attachment row must be inserted before the link row, because the link stores
                ' the ID returned here. TIPO 3 on the link is the value AggiornaDati filters on.
                vIdAllegato = clsD_ALLEGATI.Inserisci(0)
                clsD_ALLEGATI_DEBITO.ID_ALLEGATO = vIdAllegato
                clsD_ALLEGATI_DEBITO.ID_D_VERSIONE = cIdFascicolo
                clsD_ALLEGATI_DEBITO.TIPO = 3
                vIdAllegatoDebito = clsD_ALLEGATI_DEBITO.Inserisci(0)
                AggiornaDati()
                ' The new link's ID is the key in the grid's ID column, so it is used to focus the
                ' row just added.
                PuntaRecord(vIdAllegatoDebito)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Replaces the file of the selected attachment with one chosen in the dialog. The same
    ''' attachment row is kept, but VERSIONE is incremented and the new identifier and file name are
    ''' stored.
    ''' </summary>
    Private Sub cmdAggiorna_Click(sender As Object, e As EventArgs) Handles cmdAggiorna.Click

        If Me.Id = 0 Then
            Exit Sub
        End If
        Dim vidAllegato As Long = Id()
        Dim clsD_ALLEGATI_DEBITO As clsD_ALLEGATI_DEBITO
        clsD_ALLEGATI_DEBITO = New clsD_ALLEGATI_DEBITO
        Dim Allegato As clsD_ALLEGATI
        Allegato = New clsD_ALLEGATI
        Dim cFileStorage As clsFILESTORAGE
        cFileStorage = New clsFILESTORAGE

        clsD_ALLEGATI_DEBITO.Locate(vidAllegato)
        Allegato.Locate(clsD_ALLEGATI_DEBITO.ID_ALLEGATO)
        Dim vfrmAggiornaAllegato As frmAggiornaAllegato
        vfrmAggiornaAllegato = New frmAggiornaAllegato
        vfrmAggiornaAllegato.FILE_PRECEDENTE = Allegato.NOMECOMPLETO
        vfrmAggiornaAllegato.ShowDialog()
        If vfrmAggiornaAllegato.Tag = "C" Then
            ' Both records are located again after the dialog closes, so the update starts from
            ' the values currently stored.
            clsD_ALLEGATI_DEBITO.Locate(vidAllegato)
            Allegato.Locate(clsD_ALLEGATI_DEBITO.ID_ALLEGATO)
            Dim vIdentificativo As String
            Dim VIdentificativoPrecedente As String
            VIdentificativoPrecedente = Allegato.IDENTIFICATIVO
            ' The new identifier is derived from the previous one. The previous identifier is kept
            ' so its file can be removed after the upload and the record update. For example, if
            ' the upload fails, neither the row nor the old file is touched.
            vIdentificativo = cFileStorage.AggiornaNomeFile(Allegato.IDENTIFICATIVO)
            Dim vUP As Boolean
            vUP = cFileStorage.UploadFile(vfrmAggiornaAllegato.NOME_FILE, vIdentificativo, "A", VariabiliTALSATIX.xAllegatiCloud)
            If vUP Then
                Allegato.Locate(clsD_ALLEGATI_DEBITO.ID_ALLEGATO)
                Allegato.DESCRIZIONE = vfrmAggiornaAllegato.DESCRIZIONE
                Allegato.VERSIONE += 1
                Allegato.NOMECOMPLETO = cFileStorage.NOME_FILE
                Allegato.IDENTIFICATIVO = vIdentificativo
                Allegato.DESCRIZIONE = vfrmAggiornaAllegato.DESCRIZIONE
                ' The record is saved before the old file is deleted, so the row already points at
                ' the new upload when the previous file is removed.
                Allegato.Registra()
                'Cancello File precedente
                cFileStorage.Elimina(VIdentificativoPrecedente)
                AggiornaDati()
                PuntaRecord(vidAllegato)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected link after confirmation, with No as the default button. The stored file
    ''' and the attachment row are removed only when VerificaAllegatoDebito returns True for this
    ''' attachment and VariabiliTALSATIX.xAziIdFascicolo. The link row itself is removed in every
    ''' confirmed case.
    ''' </summary>
    Private Sub cmElimina_Click(sender As Object, e As EventArgs) Handles cmElimina.Click
        If Me.Id() = 0 Then
            Exit Sub
        End If

        If MsgBox("Cancellare l'allegato selezionato ?", vbYesNo + vbDefaultButton2, cApplicationName) = vbNo Then Exit Sub
        Dim vidAllegato As Long = Id()
        Dim clsD_ALLEGATI_DEBITO As clsD_ALLEGATI_DEBITO
        clsD_ALLEGATI_DEBITO = New clsD_ALLEGATI_DEBITO
        Dim Allegato As clsD_ALLEGATI
        Allegato = New clsD_ALLEGATI
        Dim cFileStorage As clsFILESTORAGE
        Dim vVerificaAllegato As Boolean
        cFileStorage = New clsFILESTORAGE
        clsD_ALLEGATI_DEBITO.Locate(vidAllegato)
        Allegato.Locate(clsD_ALLEGATI_DEBITO.ID_ALLEGATO)
        vVerificaAllegato = Allegato.VerificaAllegatoDebito(Allegato.ID, VariabiliTALSATIX.xAziIdFascicolo)
        clsD_ALLEGATI_DEBITO.Locate(vidAllegato)
        If vVerificaAllegato Then
            Allegato.Locate(clsD_ALLEGATI_DEBITO.ID_ALLEGATO)
            ' The file is removed from storage before the attachment row, using the identifier
            ' read from that row.
            cFileStorage.Elimina(Allegato.IDENTIFICATIVO)
            Allegato.Elimina(clsD_ALLEGATI_DEBITO.ID_ALLEGATO)
        End If
        clsD_ALLEGATI_DEBITO.Elimina(vidAllegato)
        AggiornaDati()
    End Sub
    ''' <summary>
    ''' Opens the selected attachment by downloading it into the cache folder under the startup
    ''' path, named after its storage identifier. If the download returns True, the storage object's
    ''' ESTENSIONE is appended and the file is opened. For example, identifier ABC with ESTENSIONE
    ''' pdf opens cache\ABC.pdf.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click

        If Me.Id = 0 Then
            Exit Sub
        End If
        Dim vidAllegato As Long = Id()
        Dim clsD_ALLEGATI_DEBITO As clsD_ALLEGATI_DEBITO
        clsD_ALLEGATI_DEBITO = New clsD_ALLEGATI_DEBITO
        Dim Allegato As clsD_ALLEGATI
        Allegato = New clsD_ALLEGATI
        Dim cFileStorage As clsFILESTORAGE
        cFileStorage = New clsFILESTORAGE

        clsD_ALLEGATI_DEBITO.Locate(vidAllegato)
        Allegato.Locate(clsD_ALLEGATI_DEBITO.ID_ALLEGATO)
        Dim vfile As String
        Dim xPath As String
        xPath = Application.StartupPath & "\cache\"
        vfile = xPath & Allegato.IDENTIFICATIVO
        Dim vDownload As Boolean
        vDownload = cFileStorage.DownloadFile(Allegato.IDENTIFICATIVO, vfile, VariabiliTALSATIX.xAllegatiCloud, False)
        If vDownload Then
            vfile = vfile & "." & cFileStorage.ESTENSIONE
            Moduli.ShellExecute(vfile)
        End If
        Exit Sub

    End Sub
#End Region

    ''' <summary>
    ''' Replaces the chosen destination with a copy of the REP_GDD.xlsx template from the startup
    ''' folder. GeneraReportGestioneDelDebitoDemo then fills the copy, and the file is opened. Any
    ''' exception while copying, filling or opening shows one generic error message.
    ''' </summary>
    Public Sub EsportaDati()
        Dim vCartella As String
        vCartella = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        SaveFileDialog1.InitialDirectory = xAppUserDocument
        SaveFileDialog1.FileName = "REPORT GESTIONE DEL DEBITO.xlsx"
        SaveFileDialog1.Filter = "File excel|*.xlsx"
        SaveFileDialog1.Title = "Esporta dati"
        Dim vFileName As String
        If (SaveFileDialog1.ShowDialog() = DialogResult.OK) Then
            Try
                Dim vFileDestinazione As String
                vFileDestinazione = SaveFileDialog1.FileName
                Dim vFileSorgente As String
                vFileSorgente = Application.StartupPath & "\REP_GDD.xlsx"
                ' File.Copy without an overwrite flag throws when the destination exists, so an
                ' existing file is deleted first.
                If System.IO.File.Exists(vFileDestinazione) Then
                    System.IO.File.Delete(vFileDestinazione)
                End If
                System.IO.File.Copy(vFileSorgente, vFileDestinazione)
                GeneraReportGestioneDelDebitoDemo(SaveFileDialog1.FileName)
                ApriFile(SaveFileDialog1.FileName)
            Catch ex As Exception
                MsgBox("Errore nella registrazione del file", vbCritical, xApplicationName)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Writes the form's values into the first sheet of the workbook at vFileName and saves it back
    ''' to the same path. Column E receives the controls ending in _AC and column F those ending in
    ''' _AP, so each row pairs the two. The cell addresses must match the layout of the template
    ''' copied by EsportaDati.
    ''' </summary>
    Public Sub GeneraReportGestioneDelDebitoDemo(vFileName As String)
        moduliExcel.ApriWorkbook(vFileName)
        xcl.VaiANumeroFoglio(0)
        ' Rows 6–7 take the A_A_1 and A_A_2 values. Rows 9–10 and 12–13 take the SCADUTI and
        ' ISCRITTI values of A_A_3 and A_A_4. Rows 14–19 take A_B through A_H, row 21 the A total,
        ' rows 26–29 the B section and row 31 the RAPPORTO values.
        xcl.ScriviNumero("E6", CType(valA_A_1_AC.Value, Double))
        xcl.ScriviNumero("E7", CType(valA_A_2_AC.Value, Double))
        xcl.ScriviNumero("F6", CType(valA_A_1_AP.Value, Double))
        xcl.ScriviNumero("F7", CType(valA_A_2_AP.Value, Double))

        xcl.ScriviNumero("E9", CType(valA_A_3_SCADUTI_AC.Value, Double))
        xcl.ScriviNumero("E10", CType(valA_A_3_ISCRITTI_AC.Value, Double))
        xcl.ScriviNumero("F9", CType(valA_A_3_SCADUTI_AP.Value, Double))
        xcl.ScriviNumero("F10", CType(valA_A_3_ISCRITTI_AP.Value, Double))

        xcl.ScriviNumero("E12", CType(valA_A_4_SCADUTI_AC.Value, Double))
        xcl.ScriviNumero("E13", CType(valA_A_4_ISCRITTI_AC.Value, Double))
        xcl.ScriviNumero("F12", CType(valA_A_4_SCADUTI_AP.Value, Double))
        xcl.ScriviNumero("F13", CType(valA_A_4_ISCRITTI_AP.Value, Double))

        xcl.ScriviNumero("E14", CType(valA_B_DEBITO_AC.Value, Double))
        xcl.ScriviNumero("F14", CType(valA_B_DEBITO_AP.Value, Double))
        xcl.ScriviNumero("E15", CType(valA_C_CREDITO_AC.Value, Double))
        xcl.ScriviNumero("F15", CType(valA_C_CREDITO_AP.Value, Double))
        xcl.ScriviNumero("E16", CType(valA_D_RATE_AC.Value, Double))
        xcl.ScriviNumero("F16", CType(valA_D_RATE_AP.Value, Double))
        xcl.ScriviNumero("E17", CType(valA_F_RISORSE_AC.Value, Double))
        xcl.ScriviNumero("F17", CType(valA_F_RISORSE_AP.Value, Double))
        xcl.ScriviNumero("E18", CType(valA_G_FINANZIARIE_AC.Value, Double))
        xcl.ScriviNumero("F18", CType(valA_G_FINANZIARIE_AP.Value, Double))
        xcl.ScriviNumero("E19", CType(valA_H_STIMA_AC.Value, Double))
        xcl.ScriviNumero("F19", CType(valA_H_STIMA_AP.Value, Double))
        xcl.ScriviNumero("E21", CType(valA_TOTALE_AC.Value, Double))
        xcl.ScriviNumero("F21", CType(valA_TOTALE_AP.Value, Double))

        xcl.ScriviNumero("E26", CType(valB_A_MOL_AC.Value, Double))
        xcl.ScriviNumero("F26", CType(valB_A_MOL_AP.Value, Double))
        xcl.ScriviNumero("E27", CType(valB_B_INVESTIMENTI_AC.Value, Double))
        xcl.ScriviNumero("F27", CType(valB_B_INVESTIMENTI_AP.Value, Double))
        xcl.ScriviNumero("E28", CType(valB_C_IMPOSTE_AC.Value, Double))
        xcl.ScriviNumero("F28", CType(valB_C_IMPOSTE_AP.Value, Double))
        xcl.ScriviNumero("E29", CType(valB_TOTALE_AC.Value, Double))
        xcl.ScriviNumero("F29", CType(valB_TOTALE_AP.Value, Double))

        xcl.ScriviNumero("E31", CType(sngRAPPORTO_AC.Value, Double))
        xcl.ScriviNumero("F31", CType(sngRAPPORTO_AP.Value, Double))

        moduliExcel.SalvaWorkbook(vFileName)

    End Sub

End Class

''' <summary>
''' Shared file-system helpers: zipping a folder, emptying a folder, fetching a dossier's
''' attachments into the local cache, and opening a folder or file in the shell.
''' </summary>
Module ModuloZip
    ''' <summary>
    ''' Crea un file Zip da una Cartella di origine
    ''' </summary>
    Public Sub CreaFileZip(vCartellaOrigine As String, vNomeCompletoDestinazione As String)

        Dim sourceDirectory As String = vCartellaOrigine
        Dim zipFilePath As String = vNomeCompletoDestinazione

        CreateZipFromDirectory(sourceDirectory, zipFilePath)
    End Sub
    ''' <summary>
    ''' ZipFile.CreateFromDirectory throws when the destination file already exists, so any existing
    ''' archive is deleted first. Errors are shown in a message box and are not passed to the
    ''' caller.
    ''' </summary>
    Sub CreateZipFromDirectory(sourceDirectory As String, zipFilePath As String)
        Try
            ' Verifica se il file ZIP esiste già
            If File.Exists(zipFilePath) Then
                File.Delete(zipFilePath)
            End If

            ' Crea il file ZIP dalla cartella specificata
            System.IO.Compression.ZipFile.CreateFromDirectory(sourceDirectory, zipFilePath)
        Catch ex As Exception
            MsgBox("Si è verificato un errore durante la creazione del file ZIP:" & vbCrLf & ex.Message, vbCritical, cApplicationName)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes only the files directly inside vPercorso; subfolders and their contents stay. A
    ''' missing folder does nothing. Any exception silently stops the loop, and files deleted before
    ''' it stay deleted.
    ''' </summary>
    Public Sub SvuotaCartella(vPercorso As String)
        Dim cartella As String = vPercorso
        Try
            If Directory.Exists(cartella) Then
                Dim directoryInfo As New DirectoryInfo(cartella)
                Dim files As FileInfo() = directoryInfo.GetFiles()
                Array.ForEach(files, Sub([file]) [file].Delete())
            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Downloads into the cache folder the attachments of one dossier for one section type. The
    ''' first query reaches attachments through groups and sections. Its WHERE on D_SEZIONI and
    ''' T_SEZIONI columns drops the rows that the outer joins filled with nulls. Only attachments
    ''' tied to a section of this dossier and type remain.
    ''' </summary>
    Public Sub DownloadAllegatiFascicolo(vIdFascicolo As Long, vIdTipologia As Long)
        Dim vDt As New DataTable
        Dim vSelect As String
        Dim vRow As DataRow
        Dim xPath As String
        xPath = System.Windows.Forms.Application.StartupPath & "\cache\"
        Dim cFilestorage As New clsFILESTORAGE
        Dim vDownload As Boolean

        vSelect = "SELECT        dbo.D_ALLEGATI.IDENTIFICATIVO
FROM            dbo.D_SEZIONI LEFT OUTER JOIN
                         dbo.T_SEZIONI ON dbo.D_SEZIONI.ID_T_SEZIONE = dbo.T_SEZIONI.ID RIGHT OUTER JOIN
                         dbo.D_GRUPPI ON dbo.D_SEZIONI.ID = dbo.D_GRUPPI.ID_SEZIONE RIGHT OUTER JOIN
                         dbo.D_ALLEGATI_GRUPPO ON dbo.D_GRUPPI.ID = dbo.D_ALLEGATI_GRUPPO.ID_D_GRUPPO RIGHT OUTER JOIN
                         dbo.D_ALLEGATI ON dbo.D_ALLEGATI_GRUPPO.ID_ALLEGATO = dbo.D_ALLEGATI.ID
WHERE        (dbo.D_SEZIONI.ID_FASCICOLO = " & vIdFascicolo.ToString & ") AND (dbo.T_SEZIONI.ID_TIPOLOGIA = " & vIdTipologia.ToString & ")"
        vDt.Clear()
        FunzionidiBase.RiempiDataTable(vDt, vSelect)
        For Each vRow In vDt.Rows
            ' Each identifier is looked up in storage, and only entries flagged SELEZIONATO are
            ' downloaded, to cache\ID.ESTENSIONE.
            cFilestorage.Locate(vRow.Item("IDENTIFICATIVO"))

            If cFilestorage.SELEZIONATO Then
                vDownload = cFilestorage.DownloadFile(cFilestorage.ID, xPath & cFilestorage.ID & "." & cFilestorage.ESTENSIONE, True, True)
            End If
        Next

        ' Only type 1 also pulls the debt attachments, linked through D_ALLEGATI_DEBITO by
        ' ID_D_VERSIONE. Unlike AggiornaDati, this query has no TIPO filter, so links of any TIPO
        ' are included.
        If vIdTipologia = 1 Then
            vDt.Clear()
            vSelect = "SELECT        dbo.D_ALLEGATI.IDENTIFICATIVO
FROM            dbo.D_ALLEGATI RIGHT OUTER JOIN
                         dbo.D_ALLEGATI_DEBITO ON dbo.D_ALLEGATI.ID = dbo.D_ALLEGATI_DEBITO.ID_ALLEGATO
WHERE        (dbo.D_ALLEGATI_DEBITO.ID_D_VERSIONE = " & vIdFascicolo.ToString & ")"
            FunzionidiBase.RiempiDataTable(vDt, vSelect)
            For Each vRow In vDt.Rows
                cFilestorage.Locate(vRow.Item("IDENTIFICATIVO"))

                If cFilestorage.SELEZIONATO Then
                    vDownload = cFilestorage.DownloadFile(cFilestorage.ID, xPath & cFilestorage.ID & "." & cFilestorage.ESTENSIONE, True, True)
                End If
            Next
        End If
    End Sub
    Public Sub ApriCartella(vCartella As String)
        If Directory.Exists(vCartella) Then
            ' Apre la cartella in Windows Explorer
            Process.Start("explorer.exe", vCartella)
        Else
            ' La cartella non esiste
            MsgBox("La cartella non esiste", vbCritical, cApplicationName)
        End If
    End Sub
    Public Sub ApriFile(vFile As String)
        If System.IO.File.Exists(vFile) Then
            ' Il file esiste, lo apre con l'applicazione associata
            Process.Start("explorer.exe", vFile)
        Else
            ' Il file non esiste
            MsgBox("Errore nell'apertura del file", vbCritical, cApplicationName)
        End If
    End Sub

End Module

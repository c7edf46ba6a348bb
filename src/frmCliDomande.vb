' Shows one group's questions and its attachments, both filtered by the group id given to the
' constructor, in two grids backed by the cDataTable and cDataTableAllegati fields. The
' constructor fills both grids and then reads the group (cGruppo) and its template (cTGruppo),
' which decide whether the attachment panel and the notes box are shown and whether only one
' attachment is allowed. The attachment buttons upload, replace, delete or open files through
' clsFILESTORAGE, write the D_ALLEGATI and D_ALLEGATI_GRUPPO rows, reload the attachment grid and
' refocus the affected row. On closing, RegistraDati writes back to the group the list of stored
' files, a validation flag and, if edited, the note.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Public Class frmCliDomande
    ''' <summary>
    ''' Bound to the attachment grid and reused across reloads: it is cleared and refilled each
    ''' time, and its row count becomes cNumeroAllegati.
    ''' </summary>
    Dim cDataTableAllegati As New DataTable
    ''' <summary>
    ''' Bound to the question grid; RegistraDati also scans its VALIDATO column to decide whether
    ''' the group is validated.
    ''' </summary>
    Dim cDataTable As New DataTable

    ''' <summary>
    ''' Set once in the constructor; every query and insert in the form filters on or links to this
    ''' id.
    ''' </summary>
    Dim cIdGruppo As Long
    Dim cIdTGruppo As Long
    ''' <summary>
    ''' Loaded by AggiornaDettagliGruppo and reused later: RegistraDati checks cTGruppo.NOTE, and
    ''' SimpleButton7 shows cTGruppo.DESCRIZIONE_ALLEGATO, without reloading the template first.
    ''' </summary>
    Dim cGruppo As New clsD_GRUPPI
    Dim cTGruppo As New clsT_GRUPPI
    ''' <summary>
    ''' Combined with cNumeroAllegati in cmdNuovo: a single-attachment group with exactly one
    ''' attachment already refuses a new one.
    ''' </summary>
    Dim cAllegatoSingolo As Boolean = False
    Dim cNumeroAllegati As Int16 = 0
    ''' <summary>
    ''' Set by the change handlers only while cEditing is False, so text loaded by code does not
    ''' count as an edit; RegistraDati saves the note only when this is True.
    ''' </summary>
    Dim cModificato As Boolean = False
    Dim cEditing As Boolean = False
    Dim cDataServer As Date = xSys.GetDataServer

    ''' <summary>
    ''' The grids are loaded before AggiornaDettagliGruppo, so cNumeroAllegati is already counted
    ''' when the template settings are read.
    ''' </summary>
    Sub New(vIdGruppo As Long)

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()
        cIdGruppo = vIdGruppo
        Call AggiornaDati()
        Call AggiornaDatiAllegati()
        Call AggiornaDettagliGruppo()
        ' A locked file disables every editing control here, and the close button also skips
        ' RegistraDati, so nothing is written for a locked file.
        If xAziFascicoloBloccato Then
            cmdAggiorna.Enabled = False
            cmdElimina.Enabled = False
            cmdNuovo.Enabled = False
            txtNote.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Locates the group and then its template by the group's ID_T_GRUPPO, so cTGruppo always
    ''' matches the current cGruppo after this call.
    ''' </summary>
    Public Sub AggiornaDettagliGruppo()

        cGruppo.Locate(cIdGruppo)
        cTGruppo.Locate(cGruppo.ID_T_GRUPPO)

        Me.Text = "Domande per il gruppo " & cTGruppo.DESCRIZIONE
        ' cEditing is raised around setting txtNote.Text so that its EditValueChanged handler does
        ' not mark the note as modified.
        cEditing = True
        ' The panel is only ever hidden here; nothing in this form makes it visible again.
        If Not cTGruppo.ALLEGATO Then
            PannelloAllegati.Visible = False
        End If
        cAllegatoSingolo = cTGruppo.ALLEGATO_SINGOLO

        If cTGruppo.NOTE Then
            txtNote.Visible = True
            txtNote.Text = cGruppo.NOTA
        Else
            txtNote.Visible = False
        End If
        cEditing = False

    End Sub

    Private Sub frmAziDomande_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub


    ''' <summary>
    ''' The LEFT OUTER JOIN keeps every D_DOMANDE row of the group even without a matching T_DOMANDE
    ''' row; the template columns are then null and sort by ORDINE like any other value.
    ''' </summary>
    Public Sub AggiornaDati()
        Dim vSql As String = "SELECT        TOP (100) PERCENT dbo.D_DOMANDE.ID, dbo.T_DOMANDE.ORDINE, dbo.T_DOMANDE.DOMANDA, dbo.D_DOMANDE.COMPILATO, dbo.D_DOMANDE.R_SI, dbo.D_DOMANDE.R_NO, dbo.D_DOMANDE.R_NA, dbo.D_DOMANDE.VALIDATO, " & vbCrLf &
                       "                         dbo.D_DOMANDE.APPROFONDIMENTO, dbo.D_DOMANDE.A_SI, dbo.D_DOMANDE.A_NO, dbo.D_DOMANDE.A_NA, dbo.D_DOMANDE.A_INTERVENTO, dbo.D_DOMANDE.A_COMPLETATO, " & vbCrLf &
                       "                         dbo.D_DOMANDE.A_ID_PROFESSIONISTA, dbo.D_DOMANDE.A_ID_INTERVENTO, dbo.D_DOMANDE.ATTIVA, dbo.T_DOMANDE.LIC_B, dbo.T_DOMANDE.LIC_F, dbo.T_DOMANDE.LIC_P, dbo.T_DOMANDE.M1, dbo.T_DOMANDE.M2, dbo.T_DOMANDE.M3, dbo.T_DOMANDE.M4, dbo.T_DOMANDE.NOTE_DOMANDA" & vbCrLf &
                       "FROM            dbo.D_DOMANDE LEFT OUTER JOIN" & vbCrLf &
                       "                         dbo.T_DOMANDE ON dbo.D_DOMANDE.ID_T_DOMANDE = dbo.T_DOMANDE.ID" & vbCrLf &
                       "WHERE        (dbo.D_DOMANDE.ID_GRUPPO = " & cIdGruppo.ToString & ")" & vbCrLf &
                       "ORDER BY dbo.T_DOMANDE.ORDINE"

        BindData(vSql)

    End Sub

    ''' <summary>
    ''' An empty argument falls back to a default query. The DataSource is reset to Nothing before
    ''' it is reassigned, which makes the grid rebind to the refilled table.
    ''' </summary>
    Private Sub BindData(Optional vStringaSql As String = "")
        Dim strSql As String

        cDataTable.Clear()

        If Len(vStringaSql) > 0 Then
            strSql = vStringaSql
        Else
            strSql = "Select * from parametri order by id"
        End If

        RiempiDataTable(cDataTable, strSql)
        GridDomande.DataSource = Nothing
        GridDomande.DataSource = cDataTable
        GridDomande.Views(0).RefreshData()


    End Sub
    ''' <summary>
    ''' Returns the ID of the focused question row, or 0 when the table has no rows or reading the
    ''' cell throws; callers treat 0 as no selection.
    ''' </summary>
    Friend Function Id() As Long
        Try
            If cDataTable.Rows.Count > 0 Then
                Id = GridViewDomande.GetRowCellValue(GridViewDomande.FocusedRowHandle, "ID")
                Exit Function
            End If
            Id = 0
        Catch ex As Exception
            Id = 0
        End Try
    End Function
    ''' <summary>
    ''' Finds the list index of the row whose ID equals vid through the IBindingList behind the
    ''' grid's CurrencyManager, then turns that index into a grid row handle and focuses it. It is
    ''' called after a reload, so the row must already be in cDataTable.
    ''' </summary>
    Public Sub PuntaRecord(vid As Long)

        Dim vcm As CurrencyManager
        Dim lRow As Integer
        Dim prop1 As System.ComponentModel.PropertyDescriptor

        vcm = BindingContext(GridDomande.DataSource, GridDomande.DataMember)
        prop1 = vcm.GetItemProperties()("ID")

        lRow = CType(vcm.List, System.ComponentModel.IBindingList).Find(prop1, vid)
        GridViewDomande.FocusedRowHandle = GridViewDomande.GetRowHandle(lRow)

    End Sub
    ''' <summary>
    ''' The RIGHT OUTER JOINs keep every D_ALLEGATI_GRUPPO row of the group, even when the linked
    ''' D_ALLEGATI or FILESTORAGE row is missing; in that case the description and extension are
    ''' null.
    ''' </summary>
    Public Sub AggiornaDatiAllegati()
        Dim vSql As String = "SELECT        TOP (100) PERCENT dbo.D_ALLEGATI_GRUPPO.ID, dbo.D_ALLEGATI.DESCRIZIONE, dbo.D_ALLEGATI_GRUPPO.DATA, dbo.D_ALLEGATI_GRUPPO.SCADUTO, dbo.D_ALLEGATI_GRUPPO.SCADENZA, dbo.D_ALLEGATI_GRUPPO.DATA_SCADENZA, dbo.D_ALLEGATI_GRUPPO.DATA_PREAVVISO, dbo.D_ALLEGATI_GRUPPO.PREAVVISO, " &
                              " dbo.D_ALLEGATI.VERSIONE, dbo.D_ALLEGATI.IDENTIFICATIVO, dbo.FILESTORAGE.ESTENSIONE" & vbCrLf &
                              "FROM            dbo.FILESTORAGE RIGHT OUTER JOIN" & vbCrLf &
                              "                         dbo.D_ALLEGATI ON dbo.FILESTORAGE.ID = dbo.D_ALLEGATI.IDENTIFICATIVO RIGHT OUTER JOIN" & vbCrLf &
                              "                         dbo.D_ALLEGATI_GRUPPO ON dbo.D_ALLEGATI.ID = dbo.D_ALLEGATI_GRUPPO.ID_ALLEGATO" & vbCrLf &
                              "WHERE        (dbo.D_ALLEGATI_GRUPPO.ID_D_GRUPPO = " & cIdGruppo.ToString & ")" & vbCrLf &
                              "ORDER BY dbo.D_ALLEGATI_GRUPPO.ID"

        BindDataAllegati(vSql)
        'verifica il numero di allegati

        cNumeroAllegati = 0
        Try
            cNumeroAllegati = cDataTableAllegati.Rows.Count
        Catch ex As Exception
        End Try


    End Sub
    ''' <summary>
    ''' Same steps as BindData, applied to the attachment table and grid.
    ''' </summary>
    Private Sub BindDataAllegati(Optional vStringaSql As String = "")
        Dim strSql As String

        cDataTableAllegati.Clear()

        If Len(vStringaSql) > 0 Then
            strSql = vStringaSql
        Else
            strSql = "Select * from parametri order by id"
        End If

        RiempiDataTable(cDataTableAllegati, strSql)
        GridControlAllegati.DataSource = Nothing
        GridControlAllegati.DataSource = cDataTableAllegati
        GridControlAllegati.Views(0).RefreshData()


    End Sub
    ''' <summary>
    ''' Same rule as Id, for the focused attachment row: 0 when there are no rows or the read fails.
    ''' </summary>
    Friend Function IdAllegato() As Long
        Try
            If cDataTableAllegati.Rows.Count > 0 Then
                IdAllegato = GridViewAllegati.GetRowCellValue(GridViewAllegati.FocusedRowHandle, "ID")
                Exit Function
            End If
            IdAllegato = 0
        Catch ex As Exception
            IdAllegato = 0
        End Try
    End Function
    ''' <summary>
    ''' Same lookup as PuntaRecord, used after the attachment grid has been reloaded so that the
    ''' inserted or edited row is focused again.
    ''' </summary>
    Private Sub PuntaRecordAllegato(vid As Long)

        Dim vcm As CurrencyManager
        Dim lRow As Integer
        Dim prop1 As System.ComponentModel.PropertyDescriptor

        vcm = BindingContext(GridControlAllegati.DataSource, GridControlAllegati.DataMember)
        prop1 = vcm.GetItemProperties()("ID")

        lRow = CType(vcm.List, System.ComponentModel.IBindingList).Find(prop1, vid)
        GridViewAllegati.FocusedRowHandle = GridViewAllegati.GetRowHandle(lRow)

    End Sub
    ''' <summary>
    ''' The dialog's close button saves only when the file is not locked, and closes the form in
    ''' either case.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton6.Click
        If Not xAziFascicoloBloccato Then RegistraDati()

        Me.Close()

    End Sub
    ''' <summary>
    ''' Rebuilds the group's summary fields from the database and the loaded questions, then saves
    ''' them. It relies on cTGruppo having been loaded by AggiornaDettagliGruppo.
    ''' </summary>
    Public Sub RegistraDati()

        Dim dtTable As New DataTable
        Dim vRow As DataRow
        Dim vSql As String
        Dim vAllegati As String = ""
        Dim vPrimaAllegato As Boolean = False
        Dim vValidazione As Boolean


        'aggiorna il campo allegati nel gruppo
        vSql = "SELECT ID_ALLEGATO FROM dbo.D_ALLEGATI_GRUPPO WHERE ID_D_GRUPPO=" & cIdGruppo.ToString

        RiempiDataTable(dtTable, vSql)

        If dtTable.Rows.Count() > 0 Then
            Dim cAlle As New clsD_ALLEGATI
            Dim cStor As New clsFILESTORAGE

            ' For each linked attachment, this follows D_ALLEGATI.IDENTIFICATIVO to the storage
            ' row and appends "ID.ESTENSIONE". For example, storage ids 10 and 11 with extensions
            ' pdf and docx give "10.pdf; 11.docx".
            For Each vRow In dtTable.Rows
                cAlle.Locate(CLng(vRow.Item("ID_ALLEGATO")))
                cStor.Locate(cAlle.IDENTIFICATIVO)
                ' vPrimaAllegato becomes True after the first item, so the "; " separator goes
                ' only between items and never at the start.
                If vPrimaAllegato Then vAllegati = vAllegati & "; "
                vAllegati = vAllegati & cStor.ID & "." & cStor.ESTENSIONE
                vPrimaAllegato = True
            Next

        End If

        'verifica se il gruppo è validato

        vValidazione = True

        ' The group counts as validated only if every question row has VALIDATO True; with no
        ' question rows the flag stays True.
        For Each vRow In cDataTable.Rows
            If vRow.Item("VALIDATO") = False Then
                vValidazione = False
                Exit For
            End If
        Next

        cGruppo.Locate(cIdGruppo)
        ' A template that requires attachments also needs at least one D_ALLEGATI_GRUPPO row,
        ' otherwise validation drops to False.
        If vValidazione Then
            cTGruppo.Locate(cGruppo.ID_T_GRUPPO)
            If cTGruppo.ALLEGATO Then
                If dtTable.Rows.Count = 0 Then vValidazione = False
            End If

        End If
        cGruppo.VALIDATO = vValidazione
        cGruppo.D_ALLEGATI = vAllegati
        ' The first Registra always saves the validation flag and the attachment list; the second
        ' runs only when the template has notes and the note was edited.
        cGruppo.Registra()
        If cTGruppo.NOTE Then
            If cModificato Then
                cGruppo.NOTA = txtNote.Text
                cGruppo.Registra()
                If Not xAziFascicoloBloccato Then
                    xVersione.AggiornaDataAggiornamento(xAziIdFascicolo, xSys.GetDataServer)
                End If
            End If
        End If
        ' fAggiornaGruppo is set after every save, whatever changed.
        fAggiornaGruppo = True


    End Sub
    Private Sub SimpleButton4_Click(sender As System.Object, e As System.EventArgs) Handles cmdNuovo.Click

        ' With cAllegatoSingolo, a second attachment is refused only when the count is exactly 1.
        If cAllegatoSingolo And cNumeroAllegati = 1 Then
            MsgBoxEsteso("E' possibile inserire un solo allegato", 5)
            Exit Sub
        End If

        Dim vNuovo As New frmNuovoAllegatoGruppo
        vNuovo.NUOVO = True
        vNuovo.ID_GRUPPO = cIdGruppo
        vNuovo.ShowDialog()
        ' The dialog's Tag is checked against "C" before anything is uploaded or written.
        If vNuovo.Tag Is "C" Then

            Dim cStor As New clsFILESTORAGE
            Dim cAlle As New clsD_ALLEGATI
            Dim vIdAllegato As Long
            Dim cAlleGruppo As New clsD_ALLEGATI_GRUPPO
            Dim vIdAllegatoGruppo As Long
            Dim vIdentificativo As String

            ' The generated identifier is used both as the storage key for the upload and as
            ' D_ALLEGATI.IDENTIFICATIVO, which links the record to its stored file.
            vIdentificativo = cStor.GeneraNomeFile(1)


            ' The database rows are written only if the upload returns True; a failed upload
            ' leaves no record behind.
            If cStor.UploadFile(vNuovo.NOME_FILE, vIdentificativo, "A", xAllegatiCloud) Then

                cAlle.DESCRIZIONE = vNuovo.DESCRIZIONE
                cAlle.VERSIONE = 1
                cAlle.NOMECOMPLETO = cStor.NOME_FILE
                cAlle.IDENTIFICATIVO = vIdentificativo
                cAlle.DESCRIZIONE = vNuovo.DESCRIZIONE
                cAlle.ID_AZIENDA = xIdAzienda
                cAlle.ID_FASCICOLO = xAziIdFascicolo
                ' The id returned by Inserisci becomes the foreign key of the new link row in
                ' D_ALLEGATI_GRUPPO.
                vIdAllegato = cAlle.Inserisci(0)

                cAlleGruppo.ID_ALLEGATO = vIdAllegato
                cAlleGruppo.ID_D_GRUPPO = cIdGruppo
                cAlleGruppo.DATA = vNuovo.dtDataAllegato.DateTime
                cAlleGruppo.SCADENZA = vNuovo.SCADENZA
                cAlleGruppo.DATA_SCADENZA = vNuovo.dtDataScadenza.DateTime
                cAlleGruppo.PREAVVISO = vNuovo.PREAVVISO
                cAlleGruppo.DATA_PREAVVISO = vNuovo.dtDataPreavviso.DateTime
                cAlleGruppo.GG_PREAVVISO = vNuovo.intPreavviso.Value
                ' Frequency index 0, 1 and 2 set the 3-, 6- and 12-month flags; any other index
                ' leaves all three unset.
                If vNuovo.FrequenzaAggiornamento.SelectedIndex = 0 Then cAlleGruppo.FREQUENZA_3 = True
                If vNuovo.FrequenzaAggiornamento.SelectedIndex = 1 Then cAlleGruppo.FREQUENZA_6 = True
                If vNuovo.FrequenzaAggiornamento.SelectedIndex = 2 Then cAlleGruppo.FREQUENZA_12 = True

                vIdAllegatoGruppo = cAlleGruppo.Inserisci(0)

                ' The reload must happen before PuntaRecordAllegato, so that the new link row is
                ' in the bound table when it is searched.
                AggiornaDatiAllegati()

                xVersione.AggiornaDataAggiornamento(xAziIdFascicolo, xSys.GetDataServer)

                PuntaRecordAllegato(vIdAllegatoGruppo)

            End If

        End If
    End Sub

    ''' <summary>
    ''' Replaces the stored file of the focused attachment. The new identifier is derived from the
    ''' current one, and on success the version goes up by one (for example 2 becomes 3).
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles cmdAggiorna.Click

        If IdAllegato() = 0 Then Exit Sub

        Dim vId As Long = IdAllegato()
        Dim cAlleGruppo As New clsD_ALLEGATI_GRUPPO
        Dim cAlle As New clsD_ALLEGATI
        Dim cStor As New clsFILESTORAGE

        cAlleGruppo.Locate(vId)
        cAlle.Locate(cAlleGruppo.ID_ALLEGATO)

        Dim vNuovo As New frmAggiornaAllegato
        vNuovo.FILE_PRECEDENTE = cAlle.NOMECOMPLETO
        vNuovo.ShowDialog()
        If vNuovo.Tag Is "C" Then
            ' The rows are located again after the dialog closes, so the values used below are
            ' read after the user's action.
            cAlleGruppo.Locate(vId)
            cAlle.Locate(cAlleGruppo.ID_ALLEGATO)

            Dim vIdentificativoPrec As String = cAlle.IDENTIFICATIVO
            Dim vIdentificativo As String = cStor.AggiornaNomeFile(cAlle.IDENTIFICATIVO)


            If cStor.UploadFile(vNuovo.NOME_FILE, vIdentificativo, "A", xAllegatiCloud) Then

                'aggiornare allegato
                'registrare allegato

                cAlle.Locate(cAlleGruppo.ID_ALLEGATO)
                cAlle.DESCRIZIONE = vNuovo.DESCRIZIONE
                cAlle.VERSIONE = cAlle.VERSIONE + 1
                cAlle.NOMECOMPLETO = cStor.NOME_FILE
                cAlle.IDENTIFICATIVO = vIdentificativo
                cAlle.DESCRIZIONE = vNuovo.DESCRIZIONE
                cAlle.Registra()

                ' The previous stored file is deleted only after the new upload succeeded and the
                ' record points to the new identifier; a failed upload leaves the old file and
                ' record untouched.
                cStor.Elimina(vIdentificativoPrec)


                xVersione.AggiornaDataAggiornamento(xAziIdFascicolo, xSys.GetDataServer)

                AggiornaDatiAllegati()
                PuntaRecordAllegato(vId)

            End If

        End If


    End Sub

    ''' <summary>
    ''' The confirmation defaults to No. The link row is always deleted. The stored file and the
    ''' D_ALLEGATI row are removed only when VerificaAllegatoGruppo returns True for this attachment
    ''' and group.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As System.Object, e As System.EventArgs) Handles cmdElimina.Click

        If IdAllegato() = 0 Then Exit Sub
        If MsgBox("Cancellare l'allegato selezionato ?", MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, cApplicationName) = MsgBoxResult.No Then Exit Sub

        Dim vId As Long = IdAllegato()
        Dim cAlleGruppo As New clsD_ALLEGATI_GRUPPO
        Dim cAlle As New clsD_ALLEGATI
        Dim cStor As New clsFILESTORAGE
        Dim vPresente As Boolean = False

        cAlleGruppo.Locate(vId)
        cAlle.Locate(cAlleGruppo.ID_ALLEGATO)
        If cAlle.VerificaAllegatoGruppo(cAlle.ID, cIdGruppo) Then
            vPresente = True
        End If

        If vPresente Then
            cAlle.Locate(cAlleGruppo.ID_ALLEGATO)
            cStor.Elimina(cAlle.IDENTIFICATIVO)
            cAlle.Elimina(cAlleGruppo.ID_ALLEGATO)
        End If
        cAlleGruppo.Elimina(vId)
        xVersione.AggiornaDataAggiornamento(xAziIdFascicolo, xSys.GetDataServer)

        AggiornaDatiAllegati()

    End Sub

    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        If IdAllegato() = 0 Then Exit Sub
        Dim vId As Long = IdAllegato()
        Dim cAlleGruppo As New clsD_ALLEGATI_GRUPPO
        Dim cAlle As New clsD_ALLEGATI
        Dim cStor As New clsFILESTORAGE

        cAlleGruppo.Locate(vId)
        cAlle.Locate(cAlleGruppo.ID_ALLEGATO)

        ' The file is downloaded to the cache folder under the application path, named by its
        ' identifier.
        Dim vDestinazione As String = Application.StartupPath & "\cache\" & cAlle.IDENTIFICATIVO
        If cStor.DownloadFile(cAlle.IDENTIFICATIVO, vDestinazione, xAllegatiCloud, False) Then
            ' The extension is read from cStor after the download call and appended to the path
            ' that is then opened with ShellExecute.
            vDestinazione = vDestinazione & "." & cStor.ESTENSIONE
            ShellExecute(vDestinazione)
        End If

    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click

        ' Shows the attachment description of the template loaded in the constructor.
        MsgBox(cTGruppo.DESCRIZIONE_ALLEGATO, MsgBoxStyle.OkOnly, cApplicationName)

    End Sub

    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        EditDomanda()
    End Sub
    ''' <summary>
    ''' Opens the question editor for the focused row. When the editor is confirmed, the grid is
    ''' reloaded and the same question is focused again.
    ''' </summary>
    Public Sub EditDomanda()
        Dim vId As Long

        vId = Id()

        If vId = 0 Then Exit Sub

        Dim vModifica As New frmAziEditDomanda
        vModifica.ID_DOMANDA = vId
        vModifica.ShowDialog()
        If vModifica.Tag Is "C" Then
            AggiornaDati()
            PuntaRecord(vId)
        End If
        vModifica.Close()
    End Sub


    Private Sub GridDomande_DoubleClick(sender As Object, e As EventArgs) Handles GridDomande.DoubleClick
        EditDomanda()
    End Sub


    Private Sub FrequenzaAggiornamento_SelectedIndexChanged(sender As Object, e As EventArgs)
        If Not cEditing Then cModificato = True
    End Sub


    Private Sub dtDataPreavviso_EditValueChanged(sender As Object, e As EventArgs)
        If Not cEditing Then cModificato = True
    End Sub

    ''' <summary>
    ''' Edits typed by the user mark the note as modified; values set by AggiornaDettagliGruppo are
    ''' ignored because cEditing is True then.
    ''' </summary>
    Private Sub txtNote_EditValueChanged(sender As Object, e As EventArgs) Handles txtNote.EditValueChanged
        If Not cEditing Then cModificato = True
    End Sub

    Private Sub SimpleButton1_Click_1(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        Dim vLegenda As New frmLegendaColonneDomande

        vLegenda.ShowDialog()

    End Sub

    Private Sub GridControlAllegati_Click(sender As Object, e As EventArgs) Handles GridControlAllegati.Click

    End Sub

    ''' <summary>
    ''' Edits only the description and the date and frequency settings of the focused attachment;
    ''' the stored file is not touched.
    ''' </summary>
    Private Sub SimpleButton4_Click_1(sender As Object, e As EventArgs) Handles SimpleButton4.Click

        Dim vId As Long = IdAllegato()

        If vId = 0 Then Exit Sub

        Dim cAlleGruppo As New clsD_ALLEGATI_GRUPPO
        Dim cAlle As New clsD_ALLEGATI

        cAlleGruppo.Locate(vId)
        cAlle.Locate(cAlleGruppo.ID_ALLEGATO)

        Dim vModifica As New frmNuovoAllegatoGruppo
        vModifica.ID_ALLEGATO_GRUPPO = vId
        vModifica.ShowDialog()

        If vModifica.Tag Is "C" Then

            cAlle.Locate(cAlleGruppo.ID_ALLEGATO)
            cAlle.DESCRIZIONE = vModifica.DESCRIZIONE
            cAlle.Registra()
            cAlleGruppo.DATA = vModifica.dtDataAllegato.DateTime
            cAlleGruppo.SCADENZA = vModifica.SCADENZA
            cAlleGruppo.DATA_SCADENZA = vModifica.dtDataScadenza.DateTime
            cAlleGruppo.PREAVVISO = vModifica.PREAVVISO
            cAlleGruppo.DATA_PREAVVISO = vModifica.dtDataPreavviso.DateTime
            cAlleGruppo.GG_PREAVVISO = vModifica.intPreavviso.Value
            ' Unlike the insert path, each flag is assigned from a comparison, so the earlier
            ' frequency choice is cleared when a new one is picked.
            cAlleGruppo.FREQUENZA_3 = (vModifica.FrequenzaAggiornamento.SelectedIndex = 0)
            cAlleGruppo.FREQUENZA_6 = (vModifica.FrequenzaAggiornamento.SelectedIndex = 1)
            cAlleGruppo.FREQUENZA_12 = (vModifica.FrequenzaAggiornamento.SelectedIndex = 2)

            cAlleGruppo.Registra()

            AggiornaDatiAllegati()

            xVersione.AggiornaDataAggiornamento(xAziIdFascicolo, xSys.GetDataServer)

            PuntaRecordAllegato(vId)

        End If


    End Sub

    ''' <summary>
    ''' Blanks the preavviso date when PREAVVISO is false, and the scadenza date when SCADENZA is
    ''' false, so dates that are switched off do not show. Calls whose ListSourceRowIndex is
    ''' Integer.MinValue are skipped.
    ''' </summary>
    Private Sub GridViewAllegati_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles GridViewAllegati.CustomColumnDisplayText

        Dim view As DevExpress.XtraGrid.Views.Base.ColumnView = TryCast(sender, DevExpress.XtraGrid.Views.Base.ColumnView)

        If e.Column.FieldName = "DATA_PREAVVISO" Then
            If e.ListSourceRowIndex <> Integer.MinValue Then
                If Not CBool(view.GetListSourceRowCellValue(e.ListSourceRowIndex, "PREAVVISO")) Then
                    e.DisplayText = ""
                End If
            End If
        End If
        If e.Column.FieldName = "DATA_SCADENZA" Then
            If e.ListSourceRowIndex <> Integer.MinValue Then
                If Not CBool(view.GetListSourceRowCellValue(e.ListSourceRowIndex, "SCADENZA")) Then
                    e.DisplayText = ""
                End If
            End If
        End If


    End Sub
End Class

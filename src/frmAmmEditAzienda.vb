' Edits one company record and its dashboard, and shows three grids (activities, diary entries and
' license requests) whose queries are all filtered by the same id in cIdAzienda. The caller must
' set NUOVO before ID_AZIENDA, because the ID_AZIENDA setter reads cNuovo to decide whether to
' insert fresh rows before locating them and filling the controls. Child dialogs report
' confirmation by setting their Tag to "C"; the form then reloads the matching grid and refocuses
' the affected row. The form itself ends the same way: save sets Tag "C" and cancel sets "A", and
' both hide rather than close so the caller can still read Tag.
Imports System.ComponentModel

Public Class frmAmmEditAzienda

    ''' <summary>
    ''' Serves as the company id, the dashboard id and the ID_DASHBOARD/ID_AZIENDA filter in every
    ''' query, so all three grids and both entities point to one key.
    ''' </summary>
    Private cIdAzienda As Long = 0
    Private cAziende As New clsTD_AZIENDE
    Private cDtAttivita As New DataTable
    Private cDtDiario As New DataTable
    Private cDtRichiesteLicenze As New DataTable
    ''' <summary>
    ''' Set to True only while AggiornaDashBoard fills txtNote.
    ''' </summary>
    Private cEdit As Boolean = False
    ''' <summary>
    ''' Reset to False by AggiornaDashBoard after the name fields are loaded.
    ''' </summary>
    Private cModificato As Boolean = False
    Private cIdCliente As Long = 0
    Private cNuovo As Boolean = False
    Private cDashBoard As New clsCRM_DASHBOARD

    ''' <summary>
    ''' The Long value is converted to Boolean on assignment, so 0 gives False and any other value
    ''' gives True.
    ''' </summary>
    Public WriteOnly Property NUOVO As Long
        Set(value As Long)
            cNuovo = value
        End Set
    End Property

    Private Sub frmAmmEditAzienda_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' IDCODE becomes editable only with a developer license, and RegistraDati writes it back only
    ''' under the same flag, so other users cannot change it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        If Variabili.xAppLicenzaDeveloper = False Then
            txtIDCODE.Enabled = False
        Else
            txtIDCODE.Enabled = True
            txtIDCODE.ReadOnly = False
        End If
    End Sub
    ''' <summary>
    ''' On a new record this inserts a company with default license values and a dashboard under the
    ''' same id, then locates both. The controls are filled only when the company locate reports
    ''' SELEZIONATO, so an unknown id leaves the form empty.
    ''' </summary>
    Public WriteOnly Property ID_AZIENDA As Long
        Set(value As Long)
            cIdAzienda = value
            If cNuovo = True Then
                cAziende.ID_STUDIO = Variabili.licIdStudio
                cAziende.TIPO_LICENZA = "BASIC"
                cAziende.LIC_REVISIONE = True
                cAziende.LIC_PR = False
                ' The expiry is one year after the current date and time.
                cAziende.LIC_SCADENZA = DateAdd(DateInterval.Year, 1, Now)
                cAziende.Inserisci(cIdAzienda)
                'DashBoard
                cDashBoard.Inserisci(cIdAzienda)
            End If
            cAziende.Locate(cIdAzienda)
            cDashBoard.Locate(cIdAzienda)
            If cAziende.SELEZIONATO = True Then
                'CRM
                AggiornaDashBoard()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Copies the located dashboard and company values into the controls, then reloads all three
    ''' grids so they match the current id.
    ''' </summary>
    Sub AggiornaDashBoard()
        cEdit = True
        txtNote.Text = cDashBoard.NOTE
        cEdit = False


        'cliente
        txtDENOMINAZIONE.Text = cAziende.DENOMINAZIONE
        txtNATURA_GIURIDICA.Text = cAziende.NATURA_GIURIDICA
        cModificato = False
        chkStrategieIntervento.Checked = cAziende.LIC_REVISIONE
        chkPianoRisanamento.Checked = cAziende.LIC_PR
        dtDataScadenza.DateTime = cAziende.LIC_SCADENZA
        txtIDCODE.Text = cAziende.IDCODE

        ' Maps the stored license text to option index 0, 1 or 2. Any other text leaves the option
        ' group as it was, and RegistraDati maps the index back the same way.
        Select Case cAziende.TIPO_LICENZA
            Case "BASIC"
                optLicenza.SelectedIndex = 0
            Case "FULL"
                optLicenza.SelectedIndex = 1
            Case "PLUS"
                optLicenza.SelectedIndex = 2

        End Select

        chkAbilitaCloud.Checked = cAziende.P_CLOUD

        AggiornaDatiAttivita()
        AggiornaDatiDiario()
        AggiornaDatiRichiesteLicenze()


    End Sub

    ''' <summary>
    ''' Locates both entities again before assigning values, so the data goes to the current id even
    ''' if the cached entity moved. The dashboard note is saved first and the company second.
    ''' </summary>
    Public Sub RegistraDati()
        'DashBoard
        cDashBoard.Locate(cIdAzienda)
        cDashBoard.NOTE = txtNote.Text
        cDashBoard.Registra()

        cAziende.Locate(cIdAzienda)

        'cliente
        cAziende.DENOMINAZIONE = txtDENOMINAZIONE.Text
        cAziende.NATURA_GIURIDICA = txtNATURA_GIURIDICA.Text
        cAziende.LIC_REVISIONE = chkStrategieIntervento.Checked
        cAziende.LIC_PR = chkPianoRisanamento.Checked
        cAziende.LIC_SCADENZA = dtDataScadenza.DateTime

        If Variabili.xAppLicenzaDeveloper = True Then
            cAziende.IDCODE = txtIDCODE.Text
        End If


        ' An index outside 0 to 2, such as -1 when no option is selected, keeps the TIPO_LICENZA
        ' value that was located.
        Select Case optLicenza.SelectedIndex
            Case 0
                cAziende.TIPO_LICENZA = "BASIC"
            Case 1
                cAziende.TIPO_LICENZA = "FULL"
            Case 2
                cAziende.TIPO_LICENZA = "PLUS"
        End Select
        cAziende.P_CLOUD = chkAbilitaCloud.Checked

        cAziende.Registra()

    End Sub

    Sub AggiornaDatiAttivita()
        Dim vSql As String


        ' The left join keeps activities that have no matching status row; their STATUS column
        ' comes back null.
        vSql = "SELECT        dbo.CRM_ATTIVITA.ID, dbo.CRM_ATTIVITA.DATA, dbo.CRM_ATTIVITA.COMPLETATA, dbo.CRM_ATTIVITA.TITOLO, dbo.CRM_ATTIVITA.SET_STATUS, dbo.CRM_ATTIVITA.INCARICATO, dbo.CRM_STATUS.DESCRIZIONE AS STATUS
FROM            dbo.CRM_ATTIVITA LEFT OUTER JOIN
                         dbo.CRM_STATUS ON dbo.CRM_ATTIVITA.ID_STATUS = dbo.CRM_STATUS.ID"
        vSql = vSql & " WHERE ID_DASHBOARD= " & cIdAzienda.ToString
        ' When the box is checked, only activities with COMPLETATA = 0 are listed; the list is
        ' still ordered by DATA.
        If chkNascondiCompletate.Checked = True Then
            vSql = vSql & " AND COMPLETATA=0"
        End If
        vSql = vSql & " ORDER BY DATA"


        BindDataAttivita(vSql)

    End Sub


    ''' <summary>
    ''' Clears the cached table and refills it from the given query, or from a fallback query when
    ''' the string is empty. Setting DataSource to Nothing before reassigning the same table forces
    ''' the grid to rebind.
    ''' </summary>
    Private Sub BindDataAttivita(Optional ByVal vStringaSql As String = "")
        Dim sSql As String


        cDtAttivita.Clear()

        If Len(vStringaSql) > 0 Then
            sSql = vStringaSql
        Else
            sSql = "Select * from parametri order by id"
        End If

        RiempiDataTable(cDtAttivita, sSql)
        GridAttivita.DataSource = Nothing
        GridAttivita.DataSource = cDtAttivita
        GridAttivita.Views(0).RefreshData()

    End Sub
    ''' <summary>
    ''' Returns the ID of the focused row, or 0 when the table is empty or reading the cell throws.
    ''' Callers treat 0 as no selection.
    ''' </summary>
    Friend Function IdAttivita() As Long

        Try
            If cDtAttivita.Rows.Count > 0 Then
                Return GridViewAttivita.GetRowCellValue(GridViewAttivita.FocusedRowHandle, "ID")
            Else
                Return 0
            End If
        Catch ex As Exception
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Needs the bound list to expose an "ID" column, because that column's property descriptor is
    ''' the search key.
    ''' </summary>
    Private Sub PuntaRecordAttivita(ByVal vid As Long)
        Dim cm As CurrencyManager
        Dim pd As PropertyDescriptor
        Dim position As Integer

        cm = CType(BindingContext(GridAttivita.DataSource, GridAttivita.DataMember), CurrencyManager)
        pd = cm.GetItemProperties().Item("ID")
        ' The row index found by ID in the bound list is turned into a grid row handle and focused.
        position = CType(cm.List, IBindingList).Find(pd, CObj(vid))
        GridViewAttivita.FocusedRowHandle = GridViewAttivita.GetRowHandle(position)

    End Sub


    ''' <summary>
    ''' Lists diary entries for this dashboard with their type description; the left join keeps
    ''' entries without a type, and rows are ordered by ID and then DATA.
    ''' </summary>
    Sub AggiornaDatiDiario()
        Dim vSql As String

        vSql = "SELECT        TOP (100) PERCENT dbo.CRM_DIARIO.ID, dbo.CRM_DIARIO.ID_DASHBOARD, dbo.CRM_DIARIO.DATA, dbo.CRM_DIARIO.ID_TIPOLOGIA, dbo.CRM_DIARIO.DESCRIZIONE, 
                         dbo.CRM_TIPOLOGIA_DIARIO.DESCRIZIONE AS TIPOLOGIA
FROM            dbo.CRM_DIARIO LEFT OUTER JOIN
                         dbo.CRM_TIPOLOGIA_DIARIO ON dbo.CRM_DIARIO.ID_TIPOLOGIA = dbo.CRM_TIPOLOGIA_DIARIO.ID
WHERE        (dbo.CRM_DIARIO.ID_DASHBOARD = " & cIdAzienda.ToString & ")
ORDER BY dbo.CRM_DIARIO.ID, dbo.CRM_DIARIO.DATA"

        BindDataDiario(vSql)

    End Sub

    ''' <summary>
    ''' Works the same way as BindDataAttivita, but for the diary table and grid.
    ''' </summary>
    Private Sub BindDataDiario(Optional ByVal vStringaSql As String = "")
        Dim sSql As String


        cDtDiario.Clear()

        If Len(vStringaSql) > 0 Then
            sSql = vStringaSql
        Else
            sSql = "Select * from parametri order by id"
        End If

        RiempiDataTable(cDtDiario, sSql)
        GridDiario.DataSource = Nothing
        GridDiario.DataSource = cDtDiario
        GridDiario.Views(0).RefreshData()

    End Sub
    ''' <summary>
    ''' Returns 0 when the diary table is empty or reading the focused cell fails.
    ''' </summary>
    Friend Function IdDiario() As Long

        Try
            If cDtDiario.Rows.Count > 0 Then
                Return GridViewDiario.GetRowCellValue(GridViewDiario.FocusedRowHandle, "ID")
            Else
                Return 0
            End If
        Catch ex As Exception
            Return 0
        End Try

    End Function
    ''' <summary>
    ''' Focuses the diary row whose ID matches, using the same lookup through the binding list as
    ''' for activities.
    ''' </summary>
    Private Sub PuntaRecordDiario(ByVal vid As Long)
        Dim cm As CurrencyManager
        Dim pd As PropertyDescriptor
        Dim position As Integer

        cm = CType(BindingContext(GridDiario.DataSource, GridDiario.DataMember), CurrencyManager)
        pd = cm.GetItemProperties().Item("ID")
        position = CType(cm.List, IBindingList).Find(pd, CObj(vid))
        GridViewDiario.FocusedRowHandle = GridViewDiario.GetRowHandle(position)

    End Sub

    ''' <summary>
    ''' Toggling the filter reruns the activity query so the grid reflects it at once.
    ''' </summary>
    Private Sub chkNascondiCompletate_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkNascondiCompletate.CheckedChanged
        AggiornaDatiAttivita()
    End Sub

    ''' <summary>
    ''' Opens the activity dialog for a new record on this dashboard. On confirmation the grid
    ''' reloads and focuses the ID that the dialog reports.
    ''' </summary>
    Private Sub SimpleButton11_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton11.Click
        Dim frm As New frmCRM_Attivita

        frm.ID_DASHBOARD = cIdAzienda
        frm.NUOVO = True
        frm.ShowDialog()
        If frm.Tag Is "C" Then
            AggiornaDatiAttivita()
            PuntaRecordAttivita(frm.ID_ATTIVITA)
        End If
        frm.Close()

    End Sub

    ''' <summary>
    ''' Edits the focused activity; the saved vId is used to focus the same row again after the
    ''' reload.
    ''' </summary>
    Private Sub SimpleButton10_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton10.Click
        Dim vId As Long

        vId = IdAttivita()
        If vId <> 0 Then
            Dim frm As New frmCRM_Attivita

            frm.ID_DASHBOARD = cIdAzienda
            frm.ID_ATTIVITA = IdAttivita()
            frm.NUOVO = False
            frm.ShowDialog()
            If frm.Tag Is "C" Then
                AggiornaDatiAttivita()
                PuntaRecordAttivita(vId)
            End If
            frm.Close()
        End If

    End Sub

    ''' <summary>
    ''' DefaultButton2 makes No the default answer. Deletion goes ahead on any result other than No,
    ''' and the grid is then reloaded.
    ''' </summary>
    Private Sub SimpleButton9_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton9.Click
        Dim rsp As MsgBoxResult
        Dim vId As Long

        vId = IdAttivita()
        If vId <> 0 Then
            rsp = MsgBox("Eliminare l'attività selezionata?", MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, Variabili.cApplicationName)
            If rsp <> MsgBoxResult.No Then
                Dim vCrmAttivita As New clsCRM_ATTIVITA

                vCrmAttivita.Elimina(vId)

                AggiornaDatiAttivita()

            End If
        End If

    End Sub

    ''' <summary>
    ''' Creates a diary entry. The new ID is read from the dialog before the reload so that the new
    ''' row can be focused.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        Dim frm As New frmEditDiario

        frm.ID_DASHBOARD = cIdAzienda
        frm.NUOVO = True
        frm.ShowDialog()
        If frm.Tag Is "C" Then
            Dim vId As Long
            vId = frm.ID_DIARIO
            AggiornaDatiDiario()
            PuntaRecordDiario(vId)
        End If

    End Sub

    ''' <summary>
    ''' Only ID_DIARIO is passed to the edit dialog; the dashboard id is not set here.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        Dim vId As Long

        vId = IdDiario()
        If vId <> 0 Then
            Dim frm As New frmEditDiario

            frm.ID_DIARIO = vId

            frm.ShowDialog()
            If frm.Tag Is "C" Then
                AggiornaDatiDiario()
                PuntaRecordDiario(vId)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Deletes only on an explicit Yes; the default button is No.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        Dim rsp As MsgBoxResult
        Dim vId As Long

        vId = IdDiario()
        If vId <> 0 Then
            rsp = MsgBox("Eliminare il record selezionato?", MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, Variabili.cApplicationName)
            If rsp = MsgBoxResult.Yes Then
                Dim vCrmDiario As New clsCRM_DIARIO

                vCrmDiario.Elimina(vId)
                AggiornaDatiDiario()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves before setting Tag, so a caller that sees "C" finds the data already written.
    ''' </summary>
    Private Sub SimpleButton8_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton8.Click
        RegistraDati()

        Me.Tag = "C"
        Me.Hide()

    End Sub

    ''' <summary>
    ''' For a new record this removes the rows that ID_AZIENDA inserted, plus any activities and
    ''' diary entries added meanwhile under the same id. An existing record is left untouched.
    ''' </summary>
    Private Sub SimpleButton7_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton7.Click

        If cNuovo = True Then
            EseguiSql("DELETE FROM CRM_DASHBOARD WHERE ID=" & cIdAzienda.ToString)
            EseguiSql("DELETE FROM CRM_ATTIVITA WHERE ID_DASHBOARD=" & cIdAzienda.ToString)
            EseguiSql("DELETE FROM CRM_DIARIO WHERE ID_DASHBOARD=" & cIdAzienda.ToString)
            EseguiSql("DELETE FROM TD_AZIENDE WHERE ID=" & cIdAzienda.ToString)
        End If

        Me.Tag = "A"
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Because rows are ordered by DATA and then ID, MoveLast focuses the most recent request.
    ''' </summary>
    Sub AggiornaDatiRichiesteLicenze()
        Dim vSql As String

        vSql = "SELECT        TOP (100) PERCENT ID, DATA, HWID, ELABORATA, NOTE
FROM            dbo.TD_AZIENDE_RICHIESTE
WHERE        (ID_AZIENDA = " & cIdAzienda.ToString & ")
ORDER BY DATA, ID"

        BindDataRichiesteLicenze(vSql)
        GridViewLicenze.MoveLast()

    End Sub

    ''' <summary>
    ''' Works the same way as the other bind routines, for the license request grid.
    ''' </summary>
    Private Sub BindDataRichiesteLicenze(Optional ByVal vStringaSql As String = "")
        Dim sSql As String


        cDtRichiesteLicenze.Clear()

        If Len(vStringaSql) > 0 Then
            sSql = vStringaSql
        Else
            sSql = "Select * from parametri order by id"
        End If

        RiempiDataTable(cDtRichiesteLicenze, sSql)
        GridControlLicenze.DataSource = Nothing
        GridControlLicenze.DataSource = cDtRichiesteLicenze
        GridControlLicenze.Views(0).RefreshData()

    End Sub
    ''' <summary>
    ''' Returns 0 when the table is empty or reading the focused cell throws.
    ''' </summary>
    Friend Function IdRichiesteLicenze() As Long

        Try
            If cDtRichiesteLicenze.Rows.Count > 0 Then
                Return GridViewLicenze.GetRowCellValue(GridViewLicenze.FocusedRowHandle, "ID")
            Else
                Return 0
            End If
        Catch ex As Exception
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Focuses the license request whose ID matches, using the same binding-list lookup.
    ''' </summary>
    Private Sub PuntaRecordRichiesteLicenze(ByVal vid As Long)
        Dim cm As CurrencyManager
        Dim pd As PropertyDescriptor
        Dim position As Integer

        cm = CType(BindingContext(GridControlLicenze.DataSource, GridControlLicenze.DataMember), CurrencyManager)
        pd = cm.GetItemProperties().Item("ID")
        position = CType(cm.List, IBindingList).Find(pd, CObj(vid))
        GridViewLicenze.FocusedRowHandle = GridViewLicenze.GetRowHandle(position)

    End Sub

    ''' <summary>
    ''' Creates a license request for this company. On confirmation it reloads the grid, focuses the
    ''' new request and opens the mail form with the recipient, subject and a body naming the
    ''' company as shown in txtDENOMINAZIONE.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton6.Click
        Dim frm As New frmEditRichiestaLicenza
        Dim vIdLicenzaNuova As Long = 0

        frm.ID_AZIENDA = cIdAzienda
        frm.NUOVA = True
        frm.ShowDialog()
        If frm.Tag Is "C" Then
            vIdLicenzaNuova = frm.ID_RICHIESTA
            AggiornaDatiRichiesteLicenze()
            PuntaRecordRichiesteLicenze(vIdLicenzaNuova)
            Dim frmMail As New SendEmailNuovo
            frmMail.RecuperaDati()
            frmMail.EmailTo.Text = "licenze@software.example"
            frmMail.Oggetto.Text = "Richiesta Licenza TALSATIX"
            frmMail.TextBoxBody.Text = "Richiesta nuova licenza per : " & txtDENOMINAZIONE.Text
            frmMail.INVIO = True
            frmMail.ShowDialog()
        End If
        frm.Close()

    End Sub

    ''' <summary>
    ''' Edits the focused request. On confirmation it refocuses the same row and opens the mail form
    ''' with a modification subject.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton5.Click
        Dim vId As Long

        vId = IdRichiesteLicenze()
        If vId <> 0 Then
            Dim frm As New frmEditRichiestaLicenza

            frm.ID_RICHIESTA = vId
            frm.ShowDialog()
            If frm.Tag Is "C" Then
                AggiornaDatiRichiesteLicenze()
                PuntaRecordRichiesteLicenze(vId)
                Dim frmMail As New SendEmailNuovo
                frmMail.RecuperaDati()
                frmMail.EmailTo.Text = "licenze@software.example"
                frmMail.Oggetto.Text = "ModificaLicenza TALSATIX"
                frmMail.TextBoxBody.Text = "Modifica licenza per : " & txtDENOMINAZIONE.Text
                frmMail.INVIO = True
                frmMail.ShowDialog()
            End If
            frm.Close()
        End If

    End Sub

    ''' <summary>
    ''' Locates the request first so its ELABORATA flag can be checked. A processed request is
    ''' refused before any confirmation is asked.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton4.Click
        Dim rsp As MsgBoxResult
        Dim vId As Long

        vId = IdRichiesteLicenze()
        If vId <> 0 Then
            Dim vRichieste As New clsTD_AZIENDE_RICHIESTE
            vRichieste.Locate(vId)
            If vRichieste.ELABORATA = True Then
                MsgBox("Impossibile eliminare la richiesta, già elaborata", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Variabili.cApplicationName)
                Exit Sub
            End If
            rsp = MsgBox("Eliminare la richiesta selezionata?", MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, Variabili.cApplicationName)
            ' The grid is reloaded and the deletion notice is sent only after an explicit Yes.
            If rsp = MsgBoxResult.Yes Then
                vRichieste.Elimina(vId)
                AggiornaDatiRichiesteLicenze()
                Dim frmMail As New SendEmailNuovo
                frmMail.RecuperaDati()
                frmMail.EmailTo.Text = "licenze@software.example"
                frmMail.Oggetto.Text = "Eliminazione Licenza TALSATIX"
                frmMail.TextBoxBody.Text = "Eliminata licenza per : " & txtDENOMINAZIONE.Text
                frmMail.INVIO = True
                frmMail.ShowDialog()
            End If
        End If


    End Sub


End Class

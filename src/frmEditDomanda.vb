' Edits one question record and the list of models linked to it, then hands the outcome back to
' the caller through Tag. For a new question the caller sets ID_T_GRUPPO, ORDINE and NUOVO = True,
' which reserves the id. For an existing one, setting ID_DOMANDA loads the record into the
' controls and fills the model grid. Confirming validates the text, saves through RegistraDati,
' sets Tag to "C" and hides the form; cancelling sets Tag to "A". The model buttons go through
' frmEditModelloDomanda, save, then reload the grid via AggiornaDati and refocus a row.
Imports System.ComponentModel

Public Class frmEditDomanda
    ''' <summary>
    ''' One record object serves both loading and saving, so RegistraDati locates it again before an
    ''' update.
    ''' </summary>
    Dim cDomanda As New clsT_DOMANDE
    Dim cIdDomanda As Long
    Dim cNuovo As Boolean
    Dim cIdGruppo As Long
    Dim cOrdine As Short

    ''' <summary>
    ''' Holds the grid's rows. BindData clears and refills it, and Id checks its row count.
    ''' </summary>
    Dim cDataTable As New DataTable

    Public WriteOnly Property ORDINE() As Short
        Set(ByVal value As Short)
            cOrdine = value
        End Set
    End Property
    Public WriteOnly Property ID_T_GRUPPO() As Long
        Set(ByVal value As Long)
            cIdGruppo = value
        End Set
    End Property
    Public WriteOnly Property NUOVO() As Boolean
        Set(ByVal value As Boolean)
            ' Only True has an effect, so False leaves cNuovo unchanged. The reserved id is the
            ' one SimpleButton1 links new models to and the one RegistraDati passes to Inserisci.
            If value Then
                cNuovo = value
                cIdDomanda = xSys.GetNextTicket(0)
            End If
        End Set
    End Property
    Public Property ID_DOMANDA() As Long
        Get
            Return cIdDomanda
        End Get
        Set(ByVal value As Long)
            cIdDomanda = value
            ' Order matters here: the record is located first, then RecuperaDati copies it into
            ' the controls, then AggiornaDati loads the models for this id.
            cDomanda.Locate(cIdDomanda)
            RecuperaDati()
            AggiornaDati()
        End Set
    End Property
    Public Sub RecuperaDati()
        txtDomanda.Text = cDomanda.DOMANDA
        txtNote.Text = cDomanda.NOTE_DOMANDA
        chkLicB.Checked = cDomanda.LIC_B
        chkLicF.Checked = cDomanda.LIC_F
        chkLicP.Checked = cDomanda.LIC_P
        chkApprofondimento.Checked = cDomanda.APPROFONDIMENTO
        chkAnnotazioni.Checked = cDomanda.ANNOTAZIONI
        txtDomandaApprofondimento.Text = cDomanda.DOMANDA_APPROFONDIMENTO
        chkM1.Checked = cDomanda.M1
        chkM2.Checked = cDomanda.M2
        chkM3.Checked = cDomanda.M3
        chkM4.Checked = cDomanda.M4
        ' Setting Checked raises CheckedChanged only when the value changes, so visibility is
        ' synced explicitly here as well.
        GestionePannelloApprofondimento()
    End Sub

    Public Sub RegistraDati()
        ' An update writes the fields back onto the located record. An insert also sets the group
        ' and order, which only a new question receives. ID_MODELLO is set to "" in both branches.
        If Not cNuovo Then
            cDomanda.Locate(cIdDomanda)
            cDomanda.DOMANDA = txtDomanda.Text
            cDomanda.NOTE_DOMANDA = txtNote.Text
            cDomanda.LIC_B = chkLicB.Checked
            cDomanda.LIC_F = chkLicF.Checked
            cDomanda.LIC_P = chkLicP.Checked
            cDomanda.APPROFONDIMENTO = chkApprofondimento.Checked
            cDomanda.ID_MODELLO = ""
            cDomanda.DOMANDA_APPROFONDIMENTO = txtDomandaApprofondimento.Text
            cDomanda.ANNOTAZIONI = chkAnnotazioni.Checked
            cDomanda.M1 = chkM1.Checked
            cDomanda.M2 = chkM2.Checked
            cDomanda.M3 = chkM3.Checked
            cDomanda.M4 = chkM4.Checked
            cDomanda.Registra()
        Else
            cDomanda.ID_T_GRUPPO = cIdGruppo
            cDomanda.ORDINE = cOrdine
            cDomanda.DOMANDA = txtDomanda.Text
            cDomanda.NOTE_DOMANDA = txtNote.Text
            cDomanda.LIC_B = chkLicB.Checked
            cDomanda.LIC_F = chkLicF.Checked
            cDomanda.LIC_P = chkLicP.Checked
            cDomanda.APPROFONDIMENTO = chkApprofondimento.Checked
            cDomanda.ID_MODELLO = ""
            cDomanda.DOMANDA_APPROFONDIMENTO = txtDomandaApprofondimento.Text
            cDomanda.ANNOTAZIONI = chkAnnotazioni.Checked
            cDomanda.M1 = chkM1.Checked
            cDomanda.M2 = chkM2.Checked
            cDomanda.M3 = chkM3.Checked
            cDomanda.M4 = chkM4.Checked

            ' The reserved ticket is passed in, and the returned id replaces cIdDomanda.
            cIdDomanda = cDomanda.Inserisci(cIdDomanda)
        End If
    End Sub
    Private Sub frmEditDomanda_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click

        ' Whitespace-only text such as "   " trims to length 0, so the form stays open and nothing
        ' is saved.
        If Len(Trim(txtDomanda.Text)) = 0 Then
            MsgBoxEsteso("Inserire il testo della domanda", 5)
            Exit Sub
        End If

        RegistraDati()
        ' The form is hidden, not closed, so the caller can still read Tag and ID_DOMANDA.
        Me.Tag = "C"
        Me.Hide()
    End Sub

    Private Sub chkApprofondimento_CheckedChanged(sender As Object, e As EventArgs) Handles chkApprofondimento.CheckedChanged
        GestionePannelloApprofondimento()
    End Sub

    Sub GestionePannelloApprofondimento()
        If chkApprofondimento.Checked Then
            PannelloDomandaApprofondimento.Visible = True
        Else
            PannelloDomandaApprofondimento.Visible = False
        End If
    End Sub
    Sub AggiornaDati()
        Dim vsql As String
        ' The numeric id is concatenated into the filter, and rows are ordered by ID.
        vsql = "SELECT  ID, DESCRIZIONE" & _
               " FROM dbo.T_DOMANDE_MODELLI" & _
               " WHERE ID_DOMANDA=" & cIdDomanda.ToString & " ORDER BY ID"
        BindData(vsql)
    End Sub
    Private Sub BindData(Optional vStringaSql As String = "")
        ' The table is emptied first so each reload replaces the rows. An empty argument falls
        ' back to the parametri query.
        cDataTable.Clear()

        Dim vsql$

        If Len(vStringaSql) > 0 Then
            vsql = vStringaSql
        Else
            vsql = "Select * from parametri order by id"
        End If

        RiempiDataTable(cDataTable, vsql)
        ' Setting DataSource to Nothing first forces the grid to rebind to the same table object.
        GridModelli.DataSource = Nothing
        GridModelli.DataSource = cDataTable
        GridModelli.Views(0).RefreshData()
    End Sub
    ''' <summary>
    ''' Returns the ID of the focused grid row. It returns 0 when the table is empty or the cell
    ''' value can't be read as a Long, and callers treat 0 as no selection.
    ''' </summary>
    Friend Function Id() As Long
        Try
            If cDataTable.Rows.Count > 0 Then
                Id = CType(GridViewModelli.GetRowCellValue(GridViewModelli.FocusedRowHandle, "ID"), Long)
            Else
                Id = 0
            End If
        Catch ex As Exception
            Id = 0
        End Try
    End Function

    Private Sub PuntaRecord(ByVal vid As Long)
        Dim currencyManager1 As CurrencyManager
        Dim itemProperties As PropertyDescriptorCollection
        Dim propertyDescriptor As PropertyDescriptor
        Dim Position As Integer

        ' Looks up the list position whose ID column equals vid through the binding manager of the
        ' grid's data source.
        currencyManager1 = CType(BindingContext(GridModelli.DataSource, GridModelli.DataMember), CurrencyManager)
        itemProperties = currencyManager1.GetItemProperties
        propertyDescriptor = itemProperties("ID")
        ' The list position is turned into the grid's row handle, which differs once the grid is
        ' sorted or filtered.
        Position = CType(currencyManager1.List, IBindingList).Find(propertyDescriptor, vid)
        Me.GridViewModelli.FocusedRowHandle = Me.GridViewModelli.GetRowHandle(Position)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim NewOB As New frmEditModelloDomanda
        Dim rc As Long

        NewOB.ID_DOMANDA = cIdDomanda
        NewOB.NUOVO = True

        NewOB.ShowDialog()
        ' Only a confirmed dialog ("C") creates a link. Inserisci(0) returns the new row id, which
        ' is focused after the reload.
        If NewOB.Tag Is "C" Then
            Dim lOb As New clsT_DOMANDE_MODELLI
            lOb.ID_DOMANDA = cIdDomanda
            lOb.ID_MODELLO = NewOB.ID_MODELLO
            lOb.DESCRIZIONE = NewOB.DESCRIZIONE
            rc = lOb.Inserisci(0)
            AggiornaDati()
            PuntaRecord(rc)
        End If
        ' The dialog is only hidden when it ends, so it is closed here whatever the outcome.
        NewOB.Close()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Dim vId As Long
        Dim lObject As clsT_DOMANDE_MODELLI
        vId = Me.Id
        ' With no row selected, Id returns 0 and nothing happens.
        If vId = 0 Then Exit Sub

        lObject = New clsT_DOMANDE_MODELLI
        lObject.Locate(vId)

        Dim NewOB As New frmEditModelloDomanda

        NewOB.ID_DOMANDA = cIdDomanda
        NewOB.ID_MODELLO = lObject.ID_MODELLO
        NewOB.DESCRIZIONE = lObject.DESCRIZIONE

        NewOB.ShowDialog()

        If NewOB.Tag Is "C" Then
            ' The record is located again after the dialog, and only DESCRIZIONE is written back;
            ' ID_MODELLO stays as stored.
            lObject.Locate(vId)
            lObject.DESCRIZIONE = NewOB.DESCRIZIONE
            lObject.Registra()
            AggiornaDati()
            PuntaRecord(vId)
        End If
        NewOB.Close()
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim vId As Long

        vId = Me.Id
        If vId = 0 Then Exit Sub

        If MsgBox("Eliminare il modello selezionato?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub

        ' The row is deleted by direct SQL after a Yes answer, and the reload leaves focus
        ' wherever the grid puts it.
        EseguiSql("DELETE FROM dbo.T_DOMANDE_MODELLI WHERE ID=" & vId.ToString)

        AggiornaDati()
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        ' Cancel saves nothing; Tag "A" tells the caller the edit was abandoned.
        Me.Tag = "A"
        Me.Hide()
    End Sub
End Class

''' <summary>
''' Shows the T_VERSIONI rows of one studio in a grid so the user can pick one, mark it as the
''' default, edit it, create, duplicate or delete rows. Setting ID_STUDIO runs AggiornaDati, which
''' builds the query, binds it into the shared cDataTable through BindData, then focuses either the
''' default row or the last row. Id reads the focused row's ID, and each action stops when it
''' returns 0. Conferma and Annulla put "C" or "A" in Tag and hide the form for the caller to read.
''' SELEZIONA_MODELLO does not reload, so it must be set before ID_STUDIO to affect the query.
''' </summary>
Public Class frmAziSelezionaFascicolo

    Dim cDataTable As New DataTable
    Dim cIdStudio As Long
    ''' <summary>
    ''' When True, the query keeps only rows with ATTIVA = 1, and the row with PREDEFINITA set is
    ''' focused after loading.
    ''' </summary>
    Dim cSelezioneModello As Boolean = False
    ''' <summary>
    ''' Setting True hides the command panel; setting False never shows it again.
    ''' </summary>
    Public WriteOnly Property SELEZIONA_MODELLO As Boolean
        Set(value As Boolean)
            cSelezioneModello = value
            If value Then
                PannelloComandi.Visible = False
            End If
        End Set
    End Property

    Public WriteOnly Property ID_STUDIO As Long
        Set(value As Long)
            cIdStudio = value
            Call AggiornaDati()
        End Set
    End Property
    ''' <summary>
    ''' Data is not loaded here, so the grid stays empty until ID_STUDIO is set or AggiornaDati is
    ''' called.
    ''' </summary>
    Public Sub New()

        ' Chiamata richiesta dalla finestra di progettazione.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        cIdStudio = licIdStudio
        If xAppLicenzaStudio Then
            PannelloComandi.Visible = True
        End If
    End Sub
    Public Sub AggiornaDati()

        Dim mySql As String

        ' Both queries share the same columns and order; model mode only adds the ATTIVA = 1
        ' filter.
        If Not cSelezioneModello Then
            mySql = "SELECT        TOP (100) PERCENT DESCRIZIONE, ID, VERSIONE, REVISIONE, ATTIVA, PREDEFINITA" & vbCrLf &
          "FROM            dbo.T_VERSIONI" & vbCrLf &
          "WHERE        (ID_STUDIO = " & cIdStudio.ToString & ")" & vbCrLf &
          "ORDER BY VERSIONE, REVISIONE"
        Else
            mySql = "SELECT        TOP (100) PERCENT DESCRIZIONE, ID, VERSIONE, REVISIONE, ATTIVA, PREDEFINITA" & vbCrLf &
          "FROM            dbo.T_VERSIONI" & vbCrLf &
          "WHERE        (ID_STUDIO = " & cIdStudio.ToString & ") AND (ATTIVA = 1) " & vbCrLf &
          "ORDER BY VERSIONE, REVISIONE"
        End If


        Call BindData(mySql)
        ' The query runs a second time into a separate table just to find the default row, and the
        ' scan stops at the first match. With no match, focus stays where binding left it.
        If cSelezioneModello Then
            Dim ttDt As New DataTable
            Call RiempiDataTable(ttDt, mySql)

            For Each r As DataRow In ttDt.Rows
                If r("PREDEFINITA") = True Then
                    Call PuntaRecord(r("ID"))
                    Exit Sub
                End If
            Next
        Else
            ' With the VERSIONE, REVISIONE ordering, the last row is the highest version and
            ' revision.
            Me.GridViewFascicoli.MoveLast()
        End If

    End Sub

    ''' <summary>
    ''' An empty argument falls back to a query on parametri.
    ''' </summary>
    Private Sub BindData(Optional ByVal vStringaSql As String = "")
        cDataTable.Clear()
        Dim myStringaSql As String
        If Len(vStringaSql) > 0 Then
            myStringaSql = vStringaSql
        Else
            myStringaSql = "Select * from parametri order by id"
        End If

        RiempiDataTable(cDataTable, myStringaSql)
        ' Clearing DataSource first makes the grid drop its old binding before the refilled table
        ' is attached.
        Me.GridFascicoli.DataSource = Nothing
        Me.GridFascicoli.DataSource = cDataTable
        Me.GridFascicoli.Views(0).RefreshData()


    End Sub
    ''' <summary>
    ''' 0 means no selection: it is returned for an empty table and for any error while reading the
    ''' focused cell.
    ''' </summary>
    Friend Function Id() As Long
        Try
            If cDataTable.Rows.Count > 0 Then
                Id = Me.GridViewFascicoli.GetRowCellValue(Me.GridViewFascicoli.FocusedRowHandle, "ID")
            Else
                Id = 0
            End If
        Catch ex As Exception

            Id = 0
        End Try
    End Function
    ''' <summary>
    ''' The ID is looked up through the grid's bound data source, so this is only meaningful after
    ''' BindData has attached cDataTable.
    ''' </summary>
    Private Sub PuntaRecord(ByVal vid As Long)
        Dim cm As CurrencyManager = CType(Me.BindingContext(GridFascicoli.DataSource, GridFascicoli.DataMember), CurrencyManager)
        Dim pp As System.ComponentModel.PropertyDescriptor = cm.GetItemProperties.Item("ID")
        ' Find gives the list index of the row with this ID, and the grid turns that index into
        ' its row handle.
        Dim indice As Integer = CType(cm.List, System.ComponentModel.IBindingList).Find(pp, vid)
        Me.GridViewFascicoli.FocusedRowHandle = Me.GridViewFascicoli.GetRowHandle(indice)
    End Sub
    Public Sub Conferma()

        ' With no row selected the form stays open and Tag is unchanged.
        If Id() = 0 Then
            Exit Sub
        End If
        MyBase.Tag = "C"
        ' Hide rather than Close keeps the form alive, so the caller can still read Tag and Id.
        MyBase.Hide()
    End Sub
    Public Sub Annulla()
        MyBase.Tag = "A"
        MyBase.Hide()
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Call Conferma()
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Call Annulla()
    End Sub

    Private Sub GridFascicoli_Click(sender As Object, e As EventArgs) Handles GridFascicoli.Click

    End Sub

    Private Sub GridFascicoli_DoubleClick(sender As Object, e As EventArgs) Handles GridFascicoli.DoubleClick
        Call Conferma()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If Id() = 0 Then Exit Sub
        Dim myId As Long = Id()
        ' Every flag of this studio is cleared before the chosen row is set, so afterwards at most
        ' one row of the studio has PREDEFINITA = 1.
        EseguiSql("UPDATE T_VERSIONI SET PREDEFINITA=0 WHERE ID_STUDIO=" & cIdStudio.ToString)
        EseguiSql("UPDATE T_VERSIONI SET PREDEFINITA=1 WHERE ID=" & myId.ToString)
        ' AggiornaDati moves the focus, so the chosen row is focused again afterwards.
        Call AggiornaDati()
        Call PuntaRecord(myId)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Call EditFascicolo()
    End Sub
    Public Sub EditFascicolo()

        Dim lId As Long = Id()
        If lId = 0 Then Exit Sub
        Dim frm As New frmAziEditFascicolo With {.ID_FASCICOLO = lId}
        frm.ShowDialog()
        ' The list is reloaded and refocused only when the edit dialog was confirmed.
        If frm.Tag Is "C" Then
            Call AggiornaDati()
            Call PuntaRecord(lId)
        End If

        frm.Close()

    End Sub

    Private Sub frmAziSelezionaFascicolo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim lid As Long
        Dim cFascicolo As New frmAziNuovoFascicolo

        cFascicolo.ShowDialog()
        If cFascicolo.Tag Is "C" Then
            ' The new row's ID is read from the dialog only after confirmation, then focused once
            ' the list is reloaded.
            lid = cFascicolo.ID_FASCICOLO
            Call AggiornaDati()
            Call PuntaRecord(lid)
        End If

        cFascicolo.Close()

    End Sub

    Private Sub cmdDuplica_Click(sender As Object, e As EventArgs) Handles cmdDuplica.Click

        If Me.Id = 0 Then Exit Sub
        If MsgBox("Duplicare il fascicolo selezionato?", vbYesNo) = vbNo Then Exit Sub
        Dim vTfasc As New clsT_VERSIONI
        ' A positive return is taken as the ID of the copy, which is then focused and opened
        ' straight away in the editor.
        Dim nId As Long = vTfasc.DuplicaFascicolo(Me.Id)

        If nId > 0 Then
            Call AggiornaDati()
            Call PuntaRecord(nId)
            Call EditFascicolo()
        End If

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        If Me.Id = 0 Then Exit Sub
        If MsgBox("Eliminare il fascicolo selezionato?", vbYesNo) = vbNo Then Exit Sub
        ' Deletion is refused while any D_VERSIONI row still refers to this ID.
        If RowCountSqlGenerico("SELECT ID FROM D_VERSIONI WHERE ID_T_VERSIONI=" & Me.Id.ToString) > 0 Then
            MsgBox("Impossibile eliminare il fascicolo selezionato. Esistono fascicoli clienti abbinati a questo modello.")
            Exit Sub
        End If
        Dim vTfasc As New clsT_VERSIONI
        vTfasc.Elimina(Me.Id)

        ' After the reload, focus follows the AggiornaDati rules, because the deleted row is gone.
        Call AggiornaDati()
    End Sub

End Class

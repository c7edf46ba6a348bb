''' <summary>
''' Shows the CRM_ATTIVITA rows for the current Variabili.licIdStudio in a grid, with DENOMINAZIONE
''' from TD_AZIENDE, and lets the user open or delete the focused row. AggiornaDati builds the query
''' and passes it to BindData, which refills the shared cDataTable and rebinds the grid. This
''' happens on construction, on checkbox changes and after an edit or deletion. Id returns 0 when no
''' row can be read, and both buttons stop on that value.
''' </summary>
Public Class frmAmmElencoAttivita
    ''' <summary>
    ''' One instance is cleared and refilled on every reload rather than replaced.
    ''' </summary>
    Private cDataTable As New DataTable

    Public Sub New()

        InitializeComponent()

        AggiornaDati()

    End Sub

    Public Sub AggiornaDati()

        Dim lSql As String = "SELECT        TOP (100) PERCENT dbo.CRM_ATTIVITA.ID, dbo.CRM_ATTIVITA.ID_DASHBOARD, dbo.CRM_ATTIVITA.DATA, dbo.CRM_ATTIVITA.TITOLO, dbo.CRM_ATTIVITA.INCARICATO, dbo.TD_AZIENDE.DENOMINAZIONE, 
                         dbo.CRM_ATTIVITA.COMPLETATA
FROM            dbo.CRM_ATTIVITA LEFT OUTER JOIN
                         dbo.TD_AZIENDE ON dbo.CRM_ATTIVITA.ID_DASHBOARD = dbo.TD_AZIENDE.ID
WHERE        (ID_STUDIO = " & Variabili.licIdStudio.ToString & ")"

        ' When checked, only rows with COMPLETATA = 0 are kept. ORDER BY is appended afterwards
        ' because it must follow the WHERE clause.
        If chkSoloCompletate.Checked = True Then
            lSql = lSql & " AND (COMPLETATA = 0)"
        End If

        lSql = lSql & " ORDER BY dbo.CRM_ATTIVITA.DATA, dbo.TD_AZIENDE.DENOMINAZIONE"

        BindData(lSql)

    End Sub


    Private Sub BindData(Optional vStringaSql As String = "")

        cDataTable.Clear()

        Dim lSql As String

        ' An empty argument falls back to a query on parametri.
        If Len(vStringaSql) > 0 Then
            lSql = vStringaSql
        Else
            lSql = "Select * from parametri order by id"
        End If

        RiempiDataTable(cDataTable, lSql)

        ' Clearing DataSource first makes the grid drop its old binding before it rebinds to the
        ' refilled table.
        GridSezioni.DataSource = Nothing
        GridSezioni.DataSource = cDataTable

        GridSezioni.Views(0).RefreshData()

    End Sub


    Friend Function Id() As Long
        Try
            If cDataTable.Rows.Count > 0 Then
                ' A failed conversion falls to the Catch and returns 0, the same as an empty
                ' table.
                Id = CLng(GridViewSezioni.GetRowCellValue(GridViewSezioni.FocusedRowHandle, "ID"))
            Else
                Id = 0
            End If

        Catch ex As Exception
            Id = 0
        End Try
    End Function

    Private Sub PuntaRecord(ByVal vid As Long)

        Dim cm As CurrencyManager
        cm = CType(Me.BindingContext(GridSezioni.DataSource, GridSezioni.DataMember), CurrencyManager)

        Dim pdc As System.ComponentModel.PropertyDescriptorCollection = cm.GetItemProperties
        Dim pd As System.ComponentModel.PropertyDescriptor = pdc.Item("ID")
        ' Find returns an index in the bound list, or a negative value when the ID is absent,
        ' which leaves focus unchanged.
        Dim r As Integer = CType(cm.List, System.ComponentModel.IBindingList).Find(pd, vid)

        If r < 0 Then Exit Sub
        GridViewSezioni.FocusedRowHandle = GridViewSezioni.GetRowHandle(r)

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Close()
    End Sub

    Private Sub frmAmmElencoClienti_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Dim lIdAttivita As Long = Id()

        If lIdAttivita = 0 Then Exit Sub

        Dim lAttivita As New clsCRM_ATTIVITA
        lAttivita.Locate(lIdAttivita)

        Dim lAttivitaForm As New frmCRM_Attivita With {.ID_DASHBOARD = lAttivita.ID_DASHBOARD, .ID_ATTIVITA = lIdAttivita, .NUOVO = False}
        lAttivitaForm.ShowDialog()

        ' The grid is reloaded and refocused on the same ID only when the dialog leaves Tag "C".
        If lAttivitaForm.Tag Is "C" Then
            AggiornaDati()
            PuntaRecord(lIdAttivita)
        End If

        lAttivitaForm.Close()
    End Sub

    Private Sub chkSoloCompletate_CheckedChanged(sender As Object, e As EventArgs) Handles chkSoloCompletate.CheckedChanged
        AggiornaDati()
    End Sub


    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim lIdAttivita As Long = Id()

        If lIdAttivita = 0 Then Exit Sub

        ' vbDefaultButton2 makes No the default answer.
        If MsgBox("Eliminare l'attività selezionata ?", vbDefaultButton2 + vbYesNo, cApplicationName) = vbNo Then Exit Sub

        Dim lAttivita As New clsCRM_ATTIVITA
        lAttivita.Elimina(lIdAttivita)

        AggiornaDati()
    End Sub

End Class

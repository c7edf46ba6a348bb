''' <summary>
''' A licence management form that lists rows from LICENZE, each with the matching TD_AZIENDE id
''' where one exists, and lets the user add, edit, delete, mark as expired, purge expired licences,
''' open workstations and copy a licence code. AggiornaDati builds the query, BindData refills the
''' shared cTb table and rebinds GridLicenze, and Id() reads the ID of the focused grid row for
''' every action. After each change a handler calls AggiornaDati, which moves focus to the last row,
''' and then PuntaRecord where the affected ID should be refocused.
''' </summary>
Public Class frmLicenze
    Private cTb As New DataTable
    Private cCambioEnte As Boolean = False
    Public ReadOnly Property CambioEnte As Boolean
        Get
            CambioEnte = cCambioEnte
        End Get
    End Property

    Private Sub frmLicenze_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    End Sub
    Public Sub New()
        InitializeComponent()
        Panel1.Visible = True
        ' Today's date is the default cutoff used by the expiry button.
        dtData.DateTime = Now.Date
        AggiornaDati()
    End Sub
    Public Sub AggiornaDati()
        ' The left outer join keeps licences with no matching company, leaving ID_AZIENDA null.
        ' The COLLATE clause compares IDCODE under a case-insensitive collation.
        Dim Sql As String = "SELECT        TOP (100) PERCENT dbo.LICENZE.ID, dbo.LICENZE.IDCODE, dbo.LICENZE.SCADENZA, dbo.LICENZE.SCADUTO, dbo.LICENZE.UTENZA, dbo.LICENZE.VERSIONE, dbo.LICENZE.DATA, dbo.LICENZE.AUTH_IDCODE, 
                         dbo.LICENZE.AUTH_UTENZA, dbo.LICENZE.ACC_Q, dbo.LICENZE.PROFESSIONISTA, dbo.LICENZE.AZIENDE_MAX, dbo.LICENZE.AZIENDE_CNT, dbo.LICENZE.DATA_ORA, dbo.TD_AZIENDE.ID AS ID_AZIENDA
FROM            dbo.LICENZE LEFT OUTER JOIN
                         dbo.TD_AZIENDE ON dbo.LICENZE.IDCODE = dbo.TD_AZIENDE.IDCODE COLLATE SQL_Latin1_General_CP1_CI_AS
ORDER BY dbo.LICENZE.UTENZA"
        BindData(Sql)
        GridViewLicenze.MoveLast()
    End Sub
    Private Sub BindData(Optional vStringaSql As String = "")
        ' cTb is reused on every refresh, so its rows are cleared first to avoid appending
        ' duplicates.
        cTb.Clear()
        Dim mySQL As String
        ' An empty or omitted string falls back to the parametri query.
        If Len(vStringaSql) > 0 Then
            mySQL = vStringaSql
        Else
            mySQL = "Select * from parametri order by id"
        End If
        RiempiDataTable(cTb, mySQL)
        GridLicenze.DataSource = cTb
        GridLicenze.Views(0).RefreshData()
    End Sub
    Friend Function Id() As Long
        Try
            If cTb.Rows.Count > 0 Then
                ' CLng throws on a null or missing cell, and the Catch turns that into 0, so
                ' callers treat 0 as "nothing selected".
                Id = CLng(GridViewLicenze.GetRowCellValue(GridViewLicenze.FocusedRowHandle, "ID"))
            Else
                Id = 0
            End If
        Catch ex As Exception
            Return 0
        End Try
    End Function
    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        ' Tag "C" tells the caller how the form was left. Hide keeps the instance alive rather
        ' than disposing it.
        Me.Tag = "C"
        Me.Hide()
    End Sub

    Private Sub SimpleButton9_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton9.Click
        Dim cr As New TALVOVEX.clsLICENZE
        If Id() <> 0 Then
            ' The ID is captured before AggiornaDati because the refresh moves focus to the last
            ' row.
            Dim vIdSel As Long = Id()
            cr.Edit(vIdSel)
            AggiornaDati()
            PuntaRecord(vIdSel)
        End If
    End Sub
    Private Sub SimpleButton5_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton5.Click
        Dim cr As New TALVOVEX.clsLICENZE
        Dim vId As Long = cr.Nuovo()
        ' A new record is refocused only when Nuovo returns a positive ID.
        If vId > 0 Then
            AggiornaDati()
            PuntaRecord(vId)
        End If
    End Sub
    Private Sub PuntaRecord(ByVal vid As Long)
        Dim cm As System.Windows.Forms.CurrencyManager = DirectCast(Me.BindingContext(GridLicenze.DataSource, GridLicenze.DataMember), CurrencyManager)
        Dim prop As System.ComponentModel.PropertyDescriptor = cm.GetItemProperties()("ID")
        ' Find searches the bound list for the row whose ID column equals vid and returns its list
        ' index. GetRowHandle maps that index to the grid's row handle.
        Dim vRiga As Integer = DirectCast(cm.List, System.ComponentModel.IBindingList).Find(prop, vid)
        GridViewLicenze.FocusedRowHandle = GridViewLicenze.GetRowHandle(vRiga)
    End Sub
    Private Sub SimpleButton6_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton6.Click
        Dim vId As Long = Id()
        If vId <> 0 Then
            ' DefaultButton2 makes No the default, and any answer other than No proceeds.
            If MsgBox("Eliminare la licenza selezionata ?", MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, cApplicationName) <> vbNo Then
                Dim cr As New TALVOVEX.clsLICENZE
                cr.Elimina(vId)
                AggiornaDati()
            End If
        End If
    End Sub
    Private Sub btnScadenze_Click(sender As System.Object, e As System.EventArgs) Handles btnScadenze.Click
        If MsgBox("Aggiornare lo status delle licenze in base alla data di scadenza indicata ?", MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, cApplicationName) <> vbNo Then
            ' Licences expiring strictly before the chosen date get SCADUTO=1, while those on the
            ' date itself stay unchanged. Flags are only set here, never cleared.
            EseguiSql("update LICENZE set SCADUTO=1 WHERE SCADENZA<" & GeneraDataSql(CDate(dtData.Text)))
            AggiornaDati()
        End If
    End Sub
    Private Sub SimpleButton11_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton11.Click
        If MsgBox("Eliminare le licenze già scadute ?", MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, cApplicationName) <> vbNo Then
            Dim vT As New DataTable
            RiempiDataTable(vT, "SELECT ID, IDCODE FROM LICENZE WHERE SCADUTO=1")
            For Each vR As DataRow In vT.Rows
                ' Each licence's LICENZE_HWID rows are deleted before the licence itself. Quotes
                ' in IDCODE are doubled for the SQL literal.
                EseguiSql("DELETE FROM LICENZE_HWID WHERE IDCODE='" & vR("IDCODE").ToString.Replace("'", "''") & "'")
                EseguiSql("DELETE FROM LICENZE WHERE ID=" & vR("ID").ToString)
            Next
            AggiornaDati()
        End If
    End Sub
    Private Sub SimpleButton7_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton7.Click
    End Sub
    Private Sub SimpleButton35_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton35.Click
        Dim cr As New TALVOVEX.clsLICENZE
        If Id() <> 0 Then
            Dim L As Long = Id()
            cr.Locate(L)
            Dim frm As New frmPostazioni
            ' The IDCODE read from cr after Locate is handed to the workstations dialog, which is
            ' shown modally.
            frm.IDCODE = cr.IDCODE
            frm.ShowDialog()
        End If
    End Sub
    Private Sub dtData_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles dtData.EditValueChanged
    End Sub

    Private Sub GridLicenze_Click(sender As Object, e As EventArgs) Handles GridLicenze.Click
    End Sub

    Private Sub GridLicenze_DoubleClick(sender As Object, e As EventArgs) Handles GridLicenze.DoubleClick
        If Id() <> 0 Then
            Dim cr As New clsLICENZE
            cr.Locate(Id())
            ' A double click copies the focused licence's IDCODE to the clipboard.
            Clipboard.SetText(cr.IDCODE)
            MsgBox("Codice copiato negli appunti", MsgBoxStyle.OkOnly, cApplicationName)
        End If
    End Sub

End Class

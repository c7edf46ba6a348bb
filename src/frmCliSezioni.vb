' Lists the sections of one fascicolo for one section typology in a grid bound to cDataTable,
' which is refilled by a query. Setting ID_FASCICOLO runs the load, so ID_TIPOLOGIA_SEZIONE must
' already be set. Opening a section shows frmCliGruppi as a modal dialog, stores its ID in the
' shared fIdSezione and enables TimerAggiornamento. When the shared fAggiornaSezione flag is True,
' the tick recomputes validation, reloads the grid and focuses the opened section again.
Imports System.ComponentModel

Public Class frmCliSezioni

    Private cIdFascicolo As Long
    Private cDataTable As New DataTable
    Private cTipologiaSezione As Long

    Public WriteOnly Property ID_TIPOLOGIA_SEZIONE() As Long
        Set(ByVal value As Long)
            cTipologiaSezione = value
        End Set
    End Property
    ''' <summary>
    ''' The setter reloads at once using cTipologiaSezione, so a typology set afterwards has no
    ''' effect until AggiornaDati runs again.
    ''' </summary>
    Public WriteOnly Property ID_FASCICOLO() As Long
        Set(ByVal value As Long)
            cIdFascicolo = value
            AggiornaDati()
        End Set
    End Property
    Public Sub AggiornaDati()
        ' The query returns the column ID, which Id and PuntaRecord read, and sorts rows by
        ' T_SEZIONI.ORDINE.
        Dim vsql As String = "SELECT        TOP (100) PERCENT dbo.D_SEZIONI.ID, dbo.D_SEZIONI.ATTIVA, dbo.D_SEZIONI.VALIDATO, dbo.T_SEZIONI.DESCRIZIONE, dbo.T_SEZIONI.LIC_B, dbo.T_SEZIONI.LIC_F, dbo.T_SEZIONI.LIC_P, dbo.D_SEZIONI.COMPILATO, dbo.T_SEZIONI.ORDINE
FROM            dbo.D_SEZIONI INNER JOIN
                         dbo.T_SEZIONI ON dbo.D_SEZIONI.ID_T_SEZIONE = dbo.T_SEZIONI.ID
WHERE        (dbo.D_SEZIONI.ID_FASCICOLO = " & cIdFascicolo.ToString & ") AND (dbo.T_SEZIONI.ID_TIPOLOGIA = " & cTipologiaSezione.ToString & ")
ORDER BY dbo.T_SEZIONI.ORDINE"
        Me.BindData(vsql)

    End Sub
    Private Sub BindData(Optional vStringaSql As String = "")
        Dim Str As String

        ' Clearing first means each reload starts with no rows. An empty query string falls back
        ' to the parametri table.
        cDataTable.Clear()
        If Len(vStringaSql) > 0 Then
            Str = vStringaSql
        Else
            Str = "Select * from parametri order by id"
        End If

        Call FunzionidiBase.RiempiDataTable(cDataTable, Str)

        ' Detaching first makes assigning the same table object a real change of source.
        GridSezioni.DataSource = Nothing

        GridSezioni.DataSource = cDataTable

        GridSezioni.Views(0).RefreshData()
    End Sub

    ''' <summary>
    ''' Returns 0 when the table is empty or reading the focused row fails. ApriSezione treats 0 as
    ''' no selection.
    ''' </summary>
    Friend Function Id() As Long
        Try
            If cDataTable.Rows.Count > 0 Then
                Id = CType(GridViewSezioni.GetRowCellValue(GridViewSezioni.FocusedRowHandle, "ID"), Long)
            Else
                Id = 0
            End If
        Catch ex As Exception
            Id = 0
        End Try
    End Function
    ''' <summary>
    ''' Finds the list position whose ID equals vid, converts it to a grid row handle and focuses
    ''' that row.
    ''' </summary>
    Private Sub PuntaRecord(ByVal vid As Long)
        Dim myCM As CurrencyManager
        Dim pr As PropertyDescriptor
        myCM = CType(BindingContext(GridSezioni.DataSource, GridSezioni.DataMember), CurrencyManager)
        pr = myCM.GetItemProperties.Item("ID")
        Dim position As Integer
        position = CType(myCM.List, IBindingList).Find(pr, vid)
        GridViewSezioni.FocusedRowHandle = GridViewSezioni.GetRowHandle(position)
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Close()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ApriSezione()
    End Sub

    Public Sub ApriSezione()
        If Me.Id <> 0 Then
            Dim vIdSezione As Long = Me.Id
            Dim vfrmCliGruppi As New frmCliGruppi With {.ID_SEZIONE = vIdSezione}
            vfrmCliGruppi.ShowDialog()
            ' The timer acts only once fAggiornaSezione becomes True, as the dialog's Chiudi sets it.
            fIdSezione = vIdSezione
            Me.TimerAggiornamento.Enabled = True
        End If
    End Sub
    Private Sub GridSezioni_Click(sender As Object, e As EventArgs) Handles GridSezioni.Click

    End Sub

    Private Sub GridSezioni_DoubleClick(sender As Object, e As EventArgs) Handles GridSezioni.DoubleClick
        ApriSezione()
    End Sub

    Private Sub TimerAggiornamento_Tick(sender As Object, e As EventArgs) Handles TimerAggiornamento.Tick
        If fAggiornaSezione = True Then
            ' The flag is cleared first, so each request is handled by a single 500 ms tick; the
            ' timer stops, as frmCliGruppi's does, so that a closed window takes no later request.
            fAggiornaSezione = False
            TimerAggiornamento.Enabled = False
            Dim cls As New clsD_SEZIONI
            cls.Locate(fIdSezione)
            cls.AggiornaValidazione()
            ' Typology 1 also revalidates the version record located by the fascicolo ID.
            If cTipologiaSezione = 1 Then
                Dim clsV As New clsD_VERSIONI
                clsV.Locate(cIdFascicolo)
                clsV.AggiornaValidazione()
            End If
            Me.AggiornaDati()
            PuntaRecord(fIdSezione)
            ' After the row is focused again, fIdSezione is reset to 0 until the next ApriSezione.
            fIdSezione = 0
        End If
    End Sub

    Private Sub frmCliSezioni_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class

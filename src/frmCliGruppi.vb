' Shows the groups of one section in a grid and lets the user open each group's questions. Setting
' ID_SEZIONE titles the form after the section's description and loads the rows. After a group's
' dialog closes, its ID goes into the shared VariabiliTALSATIX.fIdGruppo and the timer starts.
' Once fAggiornaGruppo is true, the timer marks that group validated, reloads and refocuses it.
' Closing through SimpleButton6 raises fAggiornaSezione.
Imports System.ComponentModel

Public Class frmCliGruppi

    Private cDataTable As New DataTable
    Private cIdSezione As Long


    Public WriteOnly Property ID_SEZIONE() As Long
        Set(value As Long)
            cIdSezione = value
            ' Resolves the section row first, because its ID_T_SEZIONE is what locates the
            ' description used as the form caption.
            Dim mD_SEZIONI As New clsD_SEZIONI
            mD_SEZIONI.Locate(cIdSezione)

            Dim mT_SEZIONI As New clsT_SEZIONI
            mT_SEZIONI.Locate(mD_SEZIONI.ID_T_SEZIONE)

            Me.Text = mT_SEZIONI.DESCRIZIONE

            AggiornaDati()
        End Set
    End Property


    Private Sub frmAziGruppi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Sub AggiornaDati()
        Dim mSQL As String
        ' The LEFT JOIN keeps groups that have no T_GRUPPI match, with empty description fields.
        ' The section ID is numeric, so it is appended as digits.
        mSQL = "SELECT        TOP (100) PERCENT dbo.D_GRUPPI.ID, dbo.T_GRUPPI.ORDINE, dbo.T_GRUPPI.DESCRIZIONE, dbo.T_GRUPPI.LIC_B, dbo.T_GRUPPI.LIC_F, dbo.T_GRUPPI.LIC_P, dbo.D_GRUPPI.COMPILATO, dbo.D_GRUPPI.ATTIVA, dbo.D_GRUPPI.VALIDATO" & vbNewLine _
             & "FROM            dbo.D_GRUPPI LEFT OUTER JOIN" & vbNewLine _
             & "                         dbo.T_GRUPPI ON dbo.D_GRUPPI.ID_T_GRUPPO = dbo.T_GRUPPI.ID" & vbNewLine _
             & "WHERE        (dbo.D_GRUPPI.ID_SEZIONE = " & cIdSezione.ToString & ")" & vbNewLine _
             & "ORDER BY dbo.T_GRUPPI.ORDINE"
        BindData(mSQL)
    End Sub

    Private Sub BindData(Optional ByVal vStringaSql As String = "")
        Dim mSQL As String

        ' Clears the shared table before refilling so rows from a previous section do not remain.
        cDataTable.Clear()
        If Len(vStringaSql) > 0 Then
            mSQL = vStringaSql
        Else
            ' An empty argument falls back to a parameters query.
            mSQL = "Select * from parametri order by id"
        End If
        Call FunzionidiBase.RiempiDataTable(cDataTable, mSQL)
        ' Resetting DataSource to Nothing before reassigning forces the grid to rebind to the
        ' refilled table.
        GridDomande.DataSource = Nothing
        GridDomande.DataSource = cDataTable

        GridDomande.Views(0).RefreshData()

    End Sub

    ''' <summary>
    ''' Returns 0 when the grid is empty or the focused cell cannot be read, and callers treat 0 as
    ''' no selection.
    ''' </summary>
    Friend Function Id() As Long
        Try
            If cDataTable.Rows.Count > 0 Then
                Id = CLng(GridViewDomande.GetRowCellValue(GridViewDomande.FocusedRowHandle, "ID"))
            Else
                Id = 0
            End If
        Catch ex As Exception
            Id = 0
        End Try
    End Function

    Private Sub PuntaRecord(vid As Long)
        ' Finds the row by ID in the bound list, then converts that list index into a grid row
        ' handle, so focus lands on the same group after a reload.
        Dim currencyManager1 As CurrencyManager = CType(Me.BindingContext(GridDomande.DataSource, GridDomande.DataMember), CurrencyManager)
        Dim pd As PropertyDescriptor = currencyManager1.GetItemProperties()("ID")
        Dim index As Integer = CType(currencyManager1.List, IBindingList).Find(pd, vid)
        GridViewDomande.FocusedRowHandle = GridViewDomande.GetRowHandle(index)
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        VariabiliTALSATIX.fAggiornaSezione = True
        Me.Close()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Call ApriGruppo()
    End Sub

    Sub ApriGruppo()
        If Id() = 0 Then Exit Sub
        Dim mId As Long
        mId = Id()
        Dim FORM As New frmCliDomande(mId)
        FORM.ShowDialog()

        ' Reads the focused row again after the dialog, so the timer acts on whichever group is
        ' focused now.
        VariabiliTALSATIX.fIdGruppo = Id()
        TimerAggiornamento.Enabled = True
    End Sub

    Private Sub GridDomande_Click(sender As Object, e As EventArgs) Handles GridDomande.Click

    End Sub

    Private Sub GridDomande_DoubleClick(sender As Object, e As EventArgs) Handles GridDomande.DoubleClick
        Call ApriGruppo()
    End Sub

    Private Sub TimerAggiornamento_Tick(sender As Object, e As EventArgs) Handles TimerAggiornamento.Tick
        If VariabiliTALSATIX.fAggiornaGruppo = True Then
            TimerAggiornamento.Enabled = False
            ' While the file is locked, the group is reloaded without setting VALIDATO.
            If VariabiliTALSATIX.xAziFascicoloBloccato = False Then
                Dim mD_GRUPPI As New clsD_GRUPPI
                mD_GRUPPI.Locate(VariabiliTALSATIX.fIdGruppo)
                mD_GRUPPI.VALIDATO = True
            End If
            Call AggiornaDati()
            PuntaRecord(VariabiliTALSATIX.fIdGruppo)
            ' Both shared values are reset so a later tick does not repeat the update.
            VariabiliTALSATIX.fAggiornaGruppo = False
            VariabiliTALSATIX.fIdGruppo = 0    'azzero
        End If
    End Sub
End Class

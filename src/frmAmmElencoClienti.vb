' Lists the current studio's companies in a grid and opens `frmAmmEditAzienda` to edit the focused
' row or create a new one. `AggiornaDati` builds the query and passes it to `BindData`, which
' refills the shared `cDataTable` and rebinds the grid. After a dialog returns `Tag` "C", the list
' is reloaded and `PuntaRecord` refocuses the row by ID.
Imports System.Data.SqlClient
Imports System.Windows.Forms.TreeNode

Public Class frmAmmElencoClienti
    ''' <summary>
    ''' Cleared and refilled in place by `BindData`; `Id` and `PuntaRecord` read the grid rows bound
    ''' to it.
    ''' </summary>
    Dim cDataTable As New DataTable
    Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Loaded in the constructor, so the grid is already filled when the form is shown.
        AggiornaDati()

    End Sub
    Public Sub AggiornaDati()
        Dim vSql As String = "SELECT        TOP (100) PERCENT ID, IDCODE, DENOMINAZIONE, NATURA_GIURIDICA, TIPO_LICENZA, LIC_REVISIONE, LIC_PR, LIC_SCADENZA, LICENZA_CREATA
FROM            dbo.TD_AZIENDE
WHERE        (ID_STUDIO = " & licIdStudio.ToString & ")"
        If chkSenzaLicenza.Checked Then
            ' Appended before ORDER BY so the clauses stay in valid SQL order.
            vSql = vSql & " AND (LICENZA_CREATA = 0)"
        End If
        vSql = vSql & " ORDER BY DENOMINAZIONE"
        BindData(vSql)

    End Sub
    Private Sub BindData(Optional ByVal vStringaSql As String = "")
        cDataTable.Clear()
        Dim cq As String
        ' An empty argument falls back to a query on the parametri table.
        If Len(vStringaSql) > 0 Then
            cq = vStringaSql
        Else
            cq = "Select * from parametri order by id"
        End If
        FunzionidiBase.RiempiDataTable(cDataTable, cq)

        ' Clearing first forces the grid to rebind, even though the same table object is assigned
        ' again.
        GridSezioni.DataSource = Nothing
        GridSezioni.DataSource = cDataTable

        GridSezioni.Views(0).RefreshData()

    End Sub
    Friend Function Id() As Long
        Try
            ' Returns 0 when there are no rows or any error occurs; click handlers read 0 as no
            ' selection.
            If cDataTable.Rows.Count > 0 Then
                Return GridViewSezioni.GetRowCellValue(GridViewSezioni.FocusedRowHandle, "ID")
            End If
            Return 0
        Catch ex As Exception
            Return 0
        End Try
    End Function
    Private Sub PuntaRecord(vid As Long)
        Dim cm As CurrencyManager = DirectCast(BindingContext(GridSezioni.DataSource, GridSezioni.DataMember), CurrencyManager)
        Dim pd As System.ComponentModel.PropertyDescriptor = cm.GetItemProperties()("ID")
        ' Finds the list position whose ID equals `vid`, which `GetRowHandle` then converts to a
        ' grid row handle.
        Dim pos As Integer = CType(cm.List, System.ComponentModel.IBindingList).Find(pd, vid)
        GridViewSezioni.FocusedRowHandle = GridViewSezioni.GetRowHandle(pos)
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Close()
    End Sub

    Private Sub frmAmmElencoClienti_Load(sender As Object, e As EventArgs) Handles Me.Load


    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If Id() = 0 Then Exit Sub
        Dim iID As Long = Id()

        Dim Dialog As New frmAmmEditAzienda With {
        .ID_AZIENDA = iID
            }

        Dialog.ShowDialog()
        ' Reloads only when the dialog reports a confirmed save with `Tag` "C".
        If Dialog.Tag Is "C" Then

            AggiornaDati()
            PuntaRecord(iID)
        End If

        Dialog.Close()
        Dialog.Dispose()

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' The ID is taken before the dialog opens, so `PuntaRecord` can find the new record
        ' afterwards; `NUOVO` = -1 is set only here, not when editing.
        Dim ID As Long = xSys.GetNextTicket(0)
        Dim Dialog As New frmAmmEditAzienda With {
            .NUOVO = -1,
            .ID_AZIENDA = ID
               }
        Dialog.ShowDialog()
        If Dialog.Tag Is "C" Then

            AggiornaDati()
            PuntaRecord(ID)

        End If
        Dialog.Close()
        Dialog.Dispose()
    End Sub

End Class

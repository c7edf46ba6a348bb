' Lists the attachment link records for the current cIdFascicolo with TIPO 2 in a grid and lets
' the user add, replace, delete and open them. Each row action reads the focused row's ID through
' Id(), loads that link record and then the attachment record it points to, and works on stored
' files through clsFILESTORAGE. After a change, AggiornaDati reloads the grid and PuntaRecord
' refocuses the affected row. Database records are written only after an upload reports success,
' and an Id() of 0 stops every row action.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSpreadsheet.Commands.Runtime


Partial Public Class frmSegnali
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmSegnali_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' The LEFT OUTER JOIN keeps link rows whose attachment is missing, with null attachment
    ''' columns. MoveLast focuses the last row in attachment-ID order.
    ''' </summary>
    Sub AggiornaDati()
        Dim x As String
        x = "SELECT        TOP (100) PERCENT dbo.D_ALLEGATI_DEBITO.ID, dbo.D_ALLEGATI.IDENTIFICATIVO, dbo.D_ALLEGATI.DESCRIZIONE, dbo.D_ALLEGATI.ID AS ID_ALLEGATO
FROM            dbo.D_ALLEGATI_DEBITO LEFT OUTER JOIN
                         dbo.D_ALLEGATI ON dbo.D_ALLEGATI_DEBITO.ID_ALLEGATO = dbo.D_ALLEGATI.ID
WHERE        (dbo.D_ALLEGATI_DEBITO.ID_D_VERSIONE = " & cIdFascicolo.ToString & " AND dbo.D_ALLEGATI_DEBITO.TIPO=2)
ORDER BY dbo.D_ALLEGATI.ID"


        BindData(x)
        Me.GridViewFascicoli.MoveLast()
    End Sub
    ''' <summary>
    ''' An empty argument falls back to the parametri query. The table is cleared before refilling
    ''' so rows from an earlier query do not remain.
    ''' </summary>
    Private Sub BindData(Optional ByVal vStringaSql As String = "")

        cDataTable.Clear()
        Dim cStringa As String
        If Len(vStringaSql) > 0 Then
            cStringa = vStringaSql
        Else
            cStringa = "Select * from parametri order by id"
        End If
        FunzionidiBase.RiempiDataTable(cDataTable, cStringa)
        ' The grid's DataSource is reset to Nothing before the same DataTable instance is assigned
        ' again, which forces the grid to pick up the reloaded rows.
        GridFascicoli.DataSource = Nothing
        GridFascicoli.DataSource = cDataTable
        GridFascicoli.Views.Item(0).RefreshData()
    End Sub
    ''' <summary>
    ''' The grid's ID column holds the link record ID, not the attachment ID. A read or conversion
    ''' failure, such as DBNull or no focused row, returns 0, which callers treat as "nothing
    ''' selected".
    ''' </summary>
    Friend Function Id() As Long
        Try
            If cDataTable.Rows.Count > 0 Then
                Id = CLng(GridViewFascicoli.GetRowCellValue(GridViewFascicoli.FocusedRowHandle, "ID"))
            Else
                Id = 0
            End If
        Catch ex As Exception
            Id = 0
        End Try
    End Function
    ''' <summary>
    ''' Finds the list index of the row whose ID equals vid through the currency manager, then
    ''' converts it with GetRowHandle, because the grid's row handles need not match list positions.
    ''' </summary>
    Private Sub PuntaRecord(ByVal vid As Long)

        Dim xBindingContext As BindingManagerBase
        xBindingContext = Me.BindingContext.Item(GridFascicoli.DataSource, GridFascicoli.DataMember)
        Dim xCM As CurrencyManager
        xCM = CType(xBindingContext, CurrencyManager)
        Dim xProprietaId As PropertyDescriptor
        xProprietaId = xCM.GetItemProperties.Item("ID")
        Dim xPosizione As Integer
        xPosizione = CType(xCM.List, IBindingList).Find(xProprietaId, vid)
        Me.GridViewFascicoli.FocusedRowHandle = Me.GridViewFascicoli.GetRowHandle(xPosizione)

    End Sub
    ''' <summary>
    ''' frmNuovoAllegato signals confirmation through its Tag value "C".
    ''' </summary>
    Private Sub cmdAggiungi_Click(sender As Object, e As EventArgs) Handles cmdAggiungi.Click

        Dim frmNuA As New frmNuovoAllegato
        frmNuA.ShowDialog()

        If frmNuA.Tag Is "C" Then

            Dim xClsFILESTORAGE As New clsFILESTORAGE
            Dim xClsD_ALLEGATI As New clsD_ALLEGATI
            Dim xClsD_ALLEGATI_DEBITO As New clsD_ALLEGATI_DEBITO

            Dim xIdentificativoNuovo As String = xClsFILESTORAGE.GeneraNomeFile(1)
            ' If the upload returns False, no record is written.
            If xClsFILESTORAGE.UploadFile(frmNuA.NOME_FILE, xIdentificativoNuovo, "A", VariabiliTALSATIX.xAllegatiCloud) Then
                With xClsD_ALLEGATI
                    .DESCRIZIONE = frmNuA.DESCRIZIONE
                    .VERSIONE = 1
                    ' NOMECOMPLETO is read from the storage object after the upload, so it
                    ' reflects the uploaded file.
                    .NOMECOMPLETO = xClsFILESTORAGE.NOME_FILE
                    .IDENTIFICATIVO = xIdentificativoNuovo
                    .DESCRIZIONE = frmNuA.DESCRIZIONE
                    .ID_AZIENDA = Variabili.xIdAzienda
                    .ID_FASCICOLO = cIdFascicolo
                End With
                Dim xIdAllegato As Long
                ' The ID returned by Inserisci becomes the link record's ID_ALLEGATO.
                xIdAllegato = xClsD_ALLEGATI.Inserisci(0)
                With xClsD_ALLEGATI_DEBITO
                    .ID_ALLEGATO = xIdAllegato
                    .ID_D_VERSIONE = cIdFascicolo
                    ' TIPO 2 matches the filter in AggiornaDati, so the new link appears after the
                    ' refresh.
                    .TIPO = 2
                End With
                Dim xidrecord As Long
                xidrecord = xClsD_ALLEGATI_DEBITO.Inserisci(0)
                Me.AggiornaDati()
                ' The link ID is used here because that is the value the grid's ID column holds.
                Me.PuntaRecord(xidrecord)
            End If

        End If
    End Sub

    Private Sub cmdAggiorna_Click(sender As Object, e As EventArgs) Handles cmdAggiorna.Click

        If Id() = 0 Then Exit Sub
        Dim xidrecord As Long
        xidrecord = Me.Id

        Dim xClsD_ALLEGATI_DEBITO As New clsD_ALLEGATI_DEBITO
        Dim xClsD_ALLEGATI As New clsD_ALLEGATI
        Dim xClsFILESTORAGE As New clsFILESTORAGE

        xClsD_ALLEGATI_DEBITO.Locate(xidrecord)
        xClsD_ALLEGATI.Locate(xClsD_ALLEGATI_DEBITO.ID_ALLEGATO)

        Dim frmNuA As New frmAggiornaAllegato
        ' The dialog receives the current file name so it can show what is being replaced.
        frmNuA.FILE_PRECEDENTE = xClsD_ALLEGATI.NOMECOMPLETO

        frmNuA.ShowDialog()

        If frmNuA.Tag = "C" Then

            xClsD_ALLEGATI_DEBITO.Locate(xidrecord)
            xClsD_ALLEGATI.Locate(xClsD_ALLEGATI_DEBITO.ID_ALLEGATO)

            Dim xIdentificativoPrecedente As String = xClsD_ALLEGATI.IDENTIFICATIVO
            ' The new identifier is derived from the current one, so the new file never overwrites
            ' the old one during the upload.
            Dim xIdentificativoNuovo As String = xClsFILESTORAGE.AggiornaNomeFile(xClsD_ALLEGATI.IDENTIFICATIVO)

            If xClsFILESTORAGE.UploadFile(frmNuA.NOME_FILE, xIdentificativoNuovo, "A", VariabiliTALSATIX.xAllegatiCloud) Then

                xClsD_ALLEGATI.Locate(xClsD_ALLEGATI_DEBITO.ID_ALLEGATO)

                With xClsD_ALLEGATI
                    .DESCRIZIONE = frmNuA.DESCRIZIONE
                    ' Each replacement raises the version by one, for example from 3 to 4.
                    .VERSIONE += 1
                    .NOMECOMPLETO = xClsFILESTORAGE.NOME_FILE
                    .IDENTIFICATIVO = xIdentificativoNuovo
                    .DESCRIZIONE = frmNuA.DESCRIZIONE
                    .Registra()
                End With

                ' The previous file is deleted only after the new upload and Registra have both
                ' run. A failed upload leaves the old file and record untouched.
                xClsFILESTORAGE.Elimina(xIdentificativoPrecedente)

                Me.AggiornaDati()
                Me.PuntaRecord(xidrecord)
            End If

        End If

    End Sub

    Private Sub cmElimina_Click(sender As Object, e As EventArgs) Handles cmElimina.Click

        If Id() = 0 Then Exit Sub

        ' DefaultButton2 makes No the default answer.
        If MsgBox("Cancellare l'allegato selezionato ?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, Variabili.cApplicationName) = MsgBoxResult.No Then
            Exit Sub
        End If

        Dim xidrecord As Long
        xidrecord = Me.Id

        Dim xClsD_ALLEGATI_DEBITO As New clsD_ALLEGATI_DEBITO
        Dim xClsD_ALLEGATI As New clsD_ALLEGATI
        Dim xClsFILESTORAGE As New clsFILESTORAGE

        xClsD_ALLEGATI_DEBITO.Locate(xidrecord)
        xClsD_ALLEGATI.Locate(xClsD_ALLEGATI_DEBITO.ID_ALLEGATO)

        ' The file and the attachment record are removed only when this check returns True.
        ' Otherwise only the link row below is deleted.
        Dim xAllegatoEsterno As Boolean = xClsD_ALLEGATI.VerificaAllegatoDebito(xClsD_ALLEGATI.ID, VariabiliTALSATIX.xAziIdFascicolo)
        ' The link record is located again before its ID_ALLEGATO is used.
        xClsD_ALLEGATI_DEBITO.Locate(xidrecord)

        If xAllegatoEsterno Then
            xClsD_ALLEGATI.Locate(xClsD_ALLEGATI_DEBITO.ID_ALLEGATO)
            xClsFILESTORAGE.Elimina(xClsD_ALLEGATI.IDENTIFICATIVO)
            xClsD_ALLEGATI.Elimina(xClsD_ALLEGATI_DEBITO.ID_ALLEGATO)
        End If
        xClsD_ALLEGATI_DEBITO.Elimina(xidrecord)

        Me.AggiornaDati()
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click

        If Id() = 0 Then Exit Sub

        Dim xidrecord As Long
        xidrecord = Me.Id

        Dim xClsD_ALLEGATI_DEBITO As New clsD_ALLEGATI_DEBITO
        Dim xClsD_ALLEGATI As New clsD_ALLEGATI
        Dim xClsFILESTORAGE As New clsFILESTORAGE

        xClsD_ALLEGATI_DEBITO.Locate(xidrecord)
        xClsD_ALLEGATI.Locate(xClsD_ALLEGATI_DEBITO.ID_ALLEGATO)

        ' The file is downloaded into the cache folder under the application's startup path, named
        ' by its identifier.
        Dim xPathFile As String = Application.StartupPath + "\cache\" + xClsD_ALLEGATI.IDENTIFICATIVO
        If xClsFILESTORAGE.DownloadFile(xClsD_ALLEGATI.IDENTIFICATIVO, xPathFile, VariabiliTALSATIX.xAllegatiCloud, False) Then
            ' The path gets the extension the storage object reports after the download, so
            ' ShellExecute opens it with the associated program.
            xPathFile += "." + xClsFILESTORAGE.ESTENSIONE
            Moduli.ShellExecute(xPathFile)
        End If

    End Sub


End Class

' Collects a group description and a set of check-box flags, and on confirmation inserts a new
' group record under the section and order the caller supplied. The new record's id is then
' available through ID_GRUPPO. The caller sets ID_SEZIONE and ORDINE before showing the form, then
' reads Tag: "C" after an insert, "A" after cancel. The form is only hidden, so the caller can
' still read it afterwards.
Imports DevExpress.XtraEditors
Public Class frmNuovoGruppo

    Private cIdGruppo As Long
    Private cNuovo As Boolean
    Private cIdSezione As Long
    Private cOrdine As Short

    WriteOnly Property ORDINE As Short
        Set(ByVal value As Short)
            cOrdine = value
        End Set
    End Property

    WriteOnly Property ID_SEZIONE As Long
        Set(ByVal value As Long)
            cIdSezione = value
        End Set
    End Property

    WriteOnly Property NUOVO As Boolean
        Set(ByVal value As Boolean)
            cNuovo = value
        End Set
    End Property

    Property ID_GRUPPO As Long
        Get
            Return cIdGruppo
        End Get
        Set(ByVal value As Long)
            cIdGruppo = value
        End Set
    End Property


    Public Sub Inserisci()
        Dim vGruppo As New clsT_GRUPPI
        vGruppo.DESCRIZIONE = txtDescrizione.Text
        vGruppo.LIC_B = chkLicB.Checked
        vGruppo.LIC_F = chkLicF.Checked
        vGruppo.LIC_P = chkLicP.Checked
        vGruppo.ALLEGATO = chkAllegati.Checked
        vGruppo.ALLEGATO_SINGOLO = chkAllegatoSingolo.Checked
        vGruppo.NOTE = chkNote.Checked
        vGruppo.SCADENZA = chkScadenza.Checked
        vGruppo.FREQUENZA = chkFrequenza.Checked
        vGruppo.ID_T_SEZIONE = cIdSezione
        vGruppo.ORDINE = cOrdine
        ' The value returned by the insert becomes the group id that ID_GRUPPO reports.
        cIdGruppo = vGruppo.Inserisci(0)
    End Sub


    Private Sub frmNuovoGruppo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub


    Private Sub SimpleButton8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SimpleButton8.Click

        Conferma()
    End Sub

    Public Sub Conferma()
        ' A description made only of spaces, such as "   ", trims to length 0, so the form stays
        ' open with Tag unchanged.
        If Len(Trim(txtDescrizione.Text)) = 0 Then
            MsgBoxEsteso("Inserire la descrizione del gruppo", 5)
            Exit Sub
        End If
        Inserisci()
        ' Set after Inserisci, so "C" is only seen once the record is written.
        Me.Tag = "C"
        Me.Hide()
    End Sub

    Private Sub SimpleButton7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SimpleButton7.Click
        Me.Tag = "A"
        Me.Hide()
    End Sub

End Class

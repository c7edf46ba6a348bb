''' <summary>
''' Dialog for linking a model to a question: the user picks the model through a selection dialog
''' and types a description. ID_DOMANDA and NUOVO should be set before ID_MODELLO, because its
''' setter uses both for the duplicate check. Confirming stores "C" in Tag and cancelling stores
''' "A"; both only hide the form, so its properties stay readable.
''' </summary>
Public Class frmEditModelloDomanda
    Private cIdDomanda As Long
    Private cNuovo As Boolean
    Private cIdModello As String


    Public Property ID_MODELLO() As String
        Get
            Return cIdModello
        End Get
        Set(value As String)
            ' verifica esistenza
            If cNuovo Then
                ' For a new link, looks for an existing row with this question and model. Single
                ' quotes are doubled so the value stays inside the SQL string. On a match,
                ' cIdModello and the button text stay unchanged.
                If VerificaEsistenzaSQL("SELECT ID FROM dbo.T_DOMANDE_MODELLI WHERE ID_DOMANDA=" + cIdDomanda.ToString + " AND ID_MODELLO='" + Replace(value, "'", "''") + "'") Then
                    MsgBoxEsteso("Attenzione. Il modello selezionato è già stato associato a questa domanda", 10)
                    Exit Property
                End If
            End If
            cIdModello = value
            ' Cleared first so an empty value leaves the field blank.
            buttonModello.Text = ""
            If value <> "" Then
                Dim objTemp As New clsMODELLI
                objTemp.Locate(cIdModello)
                buttonModello.Text = objTemp.DESCRIZIONE
            End If
        End Set
    End Property

    Public Property DESCRIZIONE() As String
        Get
            Return txtDescrizione.Text
        End Get
        Set(value As String)
            txtDescrizione.Text = value
        End Set
    End Property

    Public WriteOnly Property ID_DOMANDA() As Long
        Set(value As Long)
            cIdDomanda = value
        End Set
    End Property

    Public WriteOnly Property NUOVO() As Boolean
        Set(value As Boolean)
            cNuovo = value
        End Set
    End Property


    Private Sub frmEditModelloDomanda_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub buttonModello_EditValueChanged(sender As Object, e As EventArgs) Handles buttonModello.EditValueChanged


    End Sub

    Private Sub buttonModello_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles buttonModello.ButtonClick
        Dim frm As New frmSelezionaModelli
        frm.ID_STUDIO = licIdStudio
        frm.ShowDialog()
        ' The chosen Id goes through the property setter, so the duplicate check also runs here.
        If frm.Tag Is "C" Then
            ID_MODELLO = frm.Id
        End If
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        ' Salva
        If cNuovo AndAlso (cIdModello = "") Then
            MsgBoxEsteso("Selezionare un modello", 5)
            Exit Sub
        End If
        If Len(Trim(txtDescrizione.Text)) = 0 Then
            MsgBoxEsteso("Inserire una descrizione", 5)
            Exit Sub
        End If
        Me.Tag = "C"
        Hide()

    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        ' Annulla
        Me.Tag = "A"
        Hide()
    End Sub
End Class

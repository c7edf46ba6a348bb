''' <summary>
''' Edits a code and description pair in a dialog whose caller reads the values back through
''' properties. Conferma requires both fields to hold non-blank text, then sets Tag to "C" and hides
''' the form, while Annulla sets Tag to "A" and hides it, so the caller tells the outcomes apart by
''' Tag. F10, F9 and two buttons all route to these two methods.
''' </summary>
Public Class frmEditProcedura

    Private Sub frmEditProcedura_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Public ReadOnly Property STATUS As Boolean
        Get
            Return chkPredefinito.Checked
        End Get
    End Property

    ''' <summary>
    ''' Passing False leaves the status panel's visibility unchanged; only True shows it.
    ''' </summary>
    Public WriteOnly Property NUOVO As Boolean
        Set(value As Boolean)
            If value = True Then
                PannelloStatus.Visible = True
            End If
        End Set
    End Property

    Public Property CODICE As String
        Get
            Return txtCodice.Text
        End Get
        Set(value As String)
            txtCodice.Text = value
        End Set
    End Property

    Public Property DESCRIZIONE As String
        Get
            Return txtDescrizione.Text
        End Get
        Set(value As String)
            txtDescrizione.Text = value
        End Set
    End Property


    Public Sub Conferma()

        ' Trim makes whitespace-only input count as empty, so the form stays open and Tag is left
        ' unset.
        If Len(Trim(txtCodice.Text)) = 0 Then
            MsgBox("Inserire il codice", vbCritical, Variabili.cApplicationName)
            Exit Sub
        End If

        If Len(Trim(txtDescrizione.Text)) = 0 Then
            MsgBox("Inserire la descrizione", vbCritical, Variabili.cApplicationName)
            Exit Sub
        End If

        Me.Tag = "C"
        ' Hide leaves the form undisposed, so the caller can still read CODICE, DESCRIZIONE and
        ' STATUS afterwards.
        Me.Hide()

    End Sub

    Public Sub Annulla()
        Me.Tag = "A"
        Me.Hide()

    End Sub

    Private Sub frmEditProcedura_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.F10 Then
            Conferma()
        End If

        If e.KeyCode = Keys.F9 Then
            Annulla()
        End If
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        Conferma()
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Annulla()

    End Sub
End Class

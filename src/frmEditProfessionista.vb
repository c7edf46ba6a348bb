' Edits one professional's record (surname, name, email, mobile, code, active flag) in a dialog.
' Setting ID loads that record into the controls. Conferma requires a surname and a name and
' rejects a full name already used in the same studio. It then saves and hides the form with Tag
' "C", while Annulla hides it with Tag "A".
#Region "Imports"

Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors

#End Region

Public Class frmEditProfessionista

#Region "Variabili locali"
    ''' <summary>
    ''' In SalvaDati this flag makes a new row get inserted before the update. In Conferma it
    ''' decides whether the record's own ID is left out of the duplicate check.
    ''' </summary>
    Private cNuovo As Boolean = False
    Private cIdProfessionista As Long = 0
#End Region

#Region "Proprieta"
    WriteOnly Property NUOVO() As Boolean
        Set(ByVal value As Boolean)
            cNuovo = value
        End Set
    End Property
    Property ID() As Long
        Get
            ID = cIdProfessionista
        End Get
        Set(ByVal value As Long)
            cIdProfessionista = value
            ' Assigning ID at once refills every control from the stored record.
            LeggiDati()
        End Set
    End Property
#End Region

#Region "Form method"

    Private Sub frmEditProfessionista_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

#End Region

#Region "Metodi e funzioni di base"

    Public Sub New()
        InitializeComponent()
        ' The code field becomes editable only under the developer licence.
        If xAppLicenzaDeveloper = True Then
            txtIDCODE.Properties.ReadOnly = False
        End If
    End Sub


    Sub LeggiDati()
        Dim rs As New clsTD_PROFESSIONISTI
        rs.Locate(cIdProfessionista)

        txtCognome.Text = rs.COGNOME
        txtNome.Text = rs.NOME

        txtEmail.Text = rs.EMAIL
        txtCellulare.Text = rs.CELLULARE
        txtIDCODE.Text = rs.IDCODE

        chkAttivo.Checked = rs.ATTIVO

    End Sub

    Sub SalvaDati()
        Dim rs As New clsTD_PROFESSIONISTI

        If cNuovo = True Then
            ' A new record takes its ID from GetNextTicket(0) and is inserted empty, tagged with
            ' the studio. It then follows the same Locate-and-update path as an edit.
            cIdProfessionista = xSys.GetNextTicket(0)
            rs.SvuotaCampi()
            rs.ID_STUDIO = licIdStudio
            rs.Inserisci(cIdProfessionista)
        End If

        rs.Locate(cIdProfessionista)
        rs.COGNOME = txtCognome.Text
        rs.NOME = txtNome.Text
        ' For example, "Rossi" and "Mario" give "Rossi Mario". Conferma builds the same string for
        ' its duplicate check, so the two must match.
        rs.NOMINATIVO = txtCognome.Text + " " + txtNome.Text
        rs.EMAIL = txtEmail.Text
        rs.CELLULARE = txtCellulare.Text
        rs.IDCODE = txtIDCODE.Text

        rs.ATTIVO = chkAttivo.Checked

        rs.Registra()

    End Sub

    Sub Conferma()

        If Len(Trim(txtCognome.Text)) = 0 Then
            MsgBox("Inserire il cognome del professionista", MsgBoxStyle.Critical, cApplicationName)
            Exit Sub
        End If

        If Len(Trim(txtNome.Text)) = 0 Then
            MsgBox("Inserire il nome del professionista", MsgBoxStyle.Critical, cApplicationName)
            Exit Sub
        End If

        Dim cNominativo As String = txtCognome.Text + " " + txtNome.Text

        ' Quotes are doubled so that "D'Amico Luca" becomes 'D''Amico Luca' inside the SQL
        ' literal.
        Dim cSQL As String = "SELECT ID From TD_PROFESSIONISTI WHERE NOMINATIVO='" + Replace(cNominativo, "'", "''") + "' AND ID_STUDIO=" + licIdStudio.ToString
        ' When editing, the record's own row is excluded so that saving an unchanged name doesn't
        ' count as a duplicate.
        If cNuovo = False Then
            cSQL = cSQL + " AND ID<>" + cIdProfessionista.ToString
        End If

        If VerificaEsistenzaSQL(cSQL) = True Then
            MsgBox("Professionista già presente in archivio", MsgBoxStyle.Critical, cApplicationName)
            Exit Sub
        End If

        SalvaDati()

        ' The form is hidden rather than closed, so the caller can still read Tag.
        Me.Tag = "C"
        Me.Hide()
    End Sub

    Sub Annulla()
        Me.Tag = "A"
        Me.Hide()
    End Sub

#End Region

#Region "Controlli della form"
    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Annulla()
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        Conferma()
    End Sub

#End Region

End Class

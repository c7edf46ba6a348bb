' Edit dialog for one template record. The caller sets ID_STUDIO, NUOVO, TIPOLOGIA and the field
' properties, shows the form, and after it hides reads Tag ("C" for confirmed, "A" for cancelled)
' and the field values. For a new record the typed ID gets a prefix: the studio number, padded to
' three digits, and a dash. That composed key is used for the duplicate check in MODELLI and for
' the FILESTORAGE row. Uploading replaces any stored file under the key and locks the ID field,
' and cancelling a new record deletes the stored file again.
Imports System.IO
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Public Class frmEdit_Modelli
    ''' <summary>
    ''' Set through NUOVO. It decides whether keys are built with the studio prefix or taken from
    ''' the ID text as typed.
    ''' </summary>
    Private cNuovo As Boolean = False
    Private cIdTipologia As Long = 0
    Private cIdStudio As Long = 0
    ''' <summary>
    ''' Becomes True only after an upload succeeds. SimpleButton1 reads it to decide whether a
    ''' stored file must be removed.
    ''' </summary>
    Private cFileCaricato As Boolean = False

    Public WriteOnly Property ID_STUDIO As Long
        Set(value As Long)
            cIdStudio = value
        End Set
    End Property


    Private Sub frmEdit_Modelli_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    ''' <summary>
    ''' Whatever value is passed, this enables the cancel button and the ID field and limits the ID
    ''' to 18 characters. The four-character "NNN-" prefix added in Conferma is what the later limit
    ''' of 22 makes room for.
    ''' </summary>
    Public WriteOnly Property NUOVO As Boolean
        Set(value As Boolean)
            cNuovo = value
            SimpleButton1.Enabled = True
            txtID.Properties.MaxLength = 18
            txtID.Enabled = True
        End Set
    End Property

    ''' <summary>
    ''' Maps radio index 0/1/2 to "EXCEL"/"WORD"/"PDF" and returns Nothing when no option is
    ''' selected. Setting an unrecognised string leaves the current selection unchanged.
    ''' </summary>
    Public Property TIPOLOGIA As String
        Get
            Select Case optTIPOLOGIA.SelectedIndex
                Case 0
                    Return "EXCEL"
                Case 1
                    Return "WORD"
                Case 2
                    Return "PDF"
            End Select
            Return Nothing
        End Get
        Set(value As String)
            Select Case value
                Case "EXCEL"
                    optTIPOLOGIA.SelectedIndex = 0
                Case "WORD"
                    optTIPOLOGIA.SelectedIndex = 1
                Case "PDF"
                    optTIPOLOGIA.SelectedIndex = 2
            End Select
        End Set
    End Property
    Public Sub New()

        ' Chiamata richiesta dalla finestra di progettazione.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        dtData.DateTime = Now.Date
    End Sub
    Public Property ID As String
        Get
            Return txtID.Text
        End Get
        Set(value As String)
            txtID.Text = value
        End Set
    End Property

    Public Property DATA As Date
        Get
            Return dtData.DateTime
        End Get
        Set(value As Date)
            dtData.DateTime = value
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

    Public Property VERSIONE As String
        Get
            Return txtVersione.Text
        End Get
        Set(value As String)
            txtVersione.Text = value
        End Set
    End Property

    Public Property NOME_FILE As String
        Get
            Return txtNOME_FILE.Text
        End Get
        Set(value As String)
            txtNOME_FILE.Text = value
        End Set
    End Property

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Reads the whole file into memory and inserts one FILESTORAGE row with parameterised values.
    ''' It opens and closes the shared connection itself, so that connection must be closed on
    ''' entry. On any error it closes the connection if it is open and shows the message.
    ''' </summary>
    Public Sub InserisciFile(vFile As String, vNomeModello As String, vId As String, vTipo As String, vEstensione As String)
        Dim filebc = File.ReadAllBytes(vFile)
        Dim transactCmd As New SqlCommand()
        transactCmd.Connection = VariabiliDatabase.Connection
        Try
            VariabiliDatabase.Connection.Open()
            transactCmd.CommandText = "INSERT INTO FILESTORAGE(id, nome_file, contenuto, tipo, estensione)VALUES(@id, @filename, @content, @tipo, @estensione)"

            transactCmd.Parameters.Add(New SqlParameter("@id", vId))
            transactCmd.Parameters.Add(New SqlParameter("@filename", vNomeModello))
            transactCmd.Parameters.Add(New SqlParameter("@content", filebc))
            transactCmd.Parameters.Add(New SqlParameter("@tipo", vTipo))

            transactCmd.Parameters.Add(New SqlParameter("@estensione", vEstensione))

            transactCmd.ExecuteNonQuery()
            VariabiliDatabase.Connection.Close()
            MsgBox("Saved")
        Catch ex As Exception
            If VariabiliDatabase.Connection.State = System.Data.ConnectionState.Open Then VariabiliDatabase.Connection.Close()
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' The checks run in order, and the first failure shows a message and returns with the form
    ''' still visible. Tag is set only when every check passes.
    ''' </summary>
    Public Sub Conferma()

        If Len(Trim(txtDescrizione.Text)) = 0 Then
            MsgBox("Inserire la descrizione", MsgBoxStyle.Critical, Variabili.cApplicationName)
            Exit Sub
        End If
        If Len(Trim(txtVersione.Text)) = 0 Then
            MsgBox("Inserire la versione", MsgBoxStyle.Critical, Variabili.cApplicationName)
            Exit Sub
        End If
        If Len(Trim(txtNOME_FILE.Text)) = 0 Then
            MsgBox("Inserire il nome del file", MsgBoxStyle.Critical, Variabili.cApplicationName)
            Exit Sub
        End If
        If cNuovo Then
            'Verifica codici esistenti
            If Len(Trim(txtID.Text)) = 0 Then
                Moduli.MsgBoxEsteso("Inserire l'ID del modello", 5)
                Exit Sub
            End If
            ' Example: with cIdStudio = 7 and ID "ABC", the key is "007-ABC".
            Dim vIdConcatStudio As String = Format(cIdStudio, "000") & "-" & txtID.Text
            ' Single quotes are doubled before the key is embedded in the SQL literal.
            If FunzionidiBase.VerificaEsistenzaSQL("SELECT ID FROM dbo.MODELLI WHERE (ID = N'" & Replace(vIdConcatStudio, "'", "''") & "')") = True Then
                MsgBox("Esiste già un modello con lo stesso ID. Si prega di modificarlo", MsgBoxStyle.Critical, Variabili.cApplicationName)
                Exit Sub
            End If
            ' The limit is raised from 18 to 22 so that the composed key (4 + 18 characters) fits
            ' in the field.
            txtID.Properties.MaxLength = 22
            txtID.Text = vIdConcatStudio
        End If
        ' Tag carries the outcome to whoever showed the form, and "C" marks confirmation.
        Me.Tag = "C"

        Me.Hide()

    End Sub

    ''' <summary>
    ''' For a new record with an ID, this deletes any file stored under the composed key, so a
    ''' cancelled new template leaves no stored file behind.
    ''' </summary>
    Public Sub Annulla()
        If cNuovo And Len(Trim(txtID.Text)) > 0 Then
            FunzionidiBase.EseguiSql("DELETE FROM FILESTORAGE WHERE ID=N'" & Replace(Format(cIdStudio, "000") & "-" & txtID.Text, "'", "''") & "'")
        End If


        Me.Tag = "A"

        Me.Hide()
    End Sub

    Private Sub txtTIPOLOGIA_EditValueChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub txtTIPOLOGIA_KeyDown(sender As Object, e As KeyEventArgs)

        ' Swallows every key, so the control cannot be edited from the keyboard.
        e.SuppressKeyPress = True
    End Sub

    Private Sub ButtonProprietario_EditValueChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        Conferma()
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' The key is composed with the studio prefix only for new records. Existing records use
        ' the ID text unchanged.
        FunzionidiBase.EseguiSql("DELETE FROM FILESTORAGE WHERE ID=N'" & Replace(If(cNuovo, Format(cIdStudio, "000") & "-" & txtID.Text, txtID.Text), "'", "''") & "'")
        MsgBox("File eliminato dal data storage", MsgBoxStyle.Critical, Variabili.cApplicationName)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' A new record needs its ID before uploading, because the upload disables the ID field.
        ' The user must also confirm, and "No" is the default button.
        If cNuovo Then
            If Len(Trim(txtID.Text)) = 0 Then
                Moduli.MsgBoxEsteso("Inserire il codice del modello", 5)
                Exit Sub
            Else
                If MsgBox("Il caricamento del file impedirà la modifica del codice del modello. Si desidera continuare ?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, Variabili.cApplicationName) = MsgBoxResult.No Then Exit Sub
            End If
        End If

        Dim estens As String = ""
        ' The dialog filter follows the selected type. With no type selected, the filter stays an
        ' empty string.
        Select Case optTIPOLOGIA.SelectedIndex
            Case 0
                estens = "File Excel|*.xlsx"
            Case 1
                estens = "File Word|*.docx"
            Case 2
                estens = "File PDF|*.pdf"
        End Select

        OpenFileDialog1.Filter = estens
        OpenFileDialog1.Title = "Seleziona il file del modello aggiornato"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                txtNOME_FILE.Text = Path.GetFileNameWithoutExtension(OpenFileDialog1.FileName)
                ' Any previous file under the same key is deleted first, so the key holds only the
                ' newly chosen file.
                FunzionidiBase.EseguiSql("DELETE FROM FILESTORAGE WHERE ID=N'" & Replace(If(cNuovo, Format(cIdStudio, "000") & "-" & txtID.Text, txtID.Text), "'", "''") & "'")
                Dim o As New clsFILESTORAGE
                Dim vId As String = ""
                If cNuovo Then
                    vId = Format(cIdStudio, "000") & "-" & txtID.Text
                Else
                    vId = txtID.Text
                End If

                o.UploadFile(OpenFileDialog1.FileName, vId, "M", True)
                ' The stored file is bound to this key, so the ID can no longer change. The flag
                ' later tells the cancel button to clean up.
                txtID.Enabled = False
                cFileCaricato = True
            Catch ex As Exception
                MsgBox("Errore nell'inserimento del file", MsgBoxStyle.Critical, Variabili.xApplicationName)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Acts only for new records and does nothing when editing an existing one. The stored file is
    ''' removed only if this session uploaded one.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If cNuovo Then
            If cFileCaricato Then
                Dim vId As String = Format(cIdStudio, "000") & "-" & txtID.Text
                Dim o As New clsFILESTORAGE
                o.Elimina(vId)
            End If

            Me.Tag = "A"

            Me.Hide()
        End If
    End Sub
End Class

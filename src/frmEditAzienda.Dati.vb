' Loads one company record from clsTD_AZIENDE into the form's editors, lets the user pick a size
' category in a separate dialog, and writes the edited values back when the user confirms. Setting
' ID_AZIENDA is the entry point: it stores the id in cIdAzienda, sets up the cloud-attachments
' checkbox, then calls RecuperaDati to fill every control and refresh the category caption.
' cIdAzienda and cTipologiaAzienda are the state shared between methods, and RegistraDati reads
' both, so the id must be assigned before saving. The save button checks the name and category
' before RegistraDati runs and the form closes.
Partial Public Class frmEditAzienda
    Inherits DevExpress.XtraEditors.XtraForm


    Public WriteOnly Property ID_AZIENDA As Long
        Set(ByVal value As Long)
            cIdAzienda = value
            Dim mAziende As New clsTD_AZIENDE
            ' Only a positive id reads P_CLOUD. For zero or a negative id the checkbox keeps its
            ' current Enabled state, but RecuperaDati still runs with that id.
            If cIdAzienda > 0 Then
                mAziende.Locate(cIdAzienda)
                ' P_CLOUD decides only whether the checkbox can be used. The Checked value set
                ' here is overwritten in RecuperaDati from ALLEGATI_CLOUD, so a record with
                ' P_CLOUD true and ALLEGATI_CLOUD false ends up enabled but unchecked.
                If mAziende.P_CLOUD Then
                    chkAllegatiCloud.Enabled = True
                    chkAllegatiCloud.Checked = True
                Else
                    chkAllegatiCloud.Enabled = False
                    chkAllegatiCloud.Checked = False
                End If
            End If
            RecuperaDati()
        End Set
    End Property


    ''' <summary>
    ''' A fresh clsTD_AZIENDE is positioned with Locate on cIdAzienda, and each editor receives its
    ''' matching field. RegistraDati writes the same fields back, so a field added here must also be
    ''' added there.
    ''' </summary>
    Public Sub RecuperaDati()
        Dim mAziende As New clsTD_AZIENDE
        mAziende.Locate(cIdAzienda)
        txtDENOMINAZIONE.Text = mAziende.DENOMINAZIONE
        txtNATURA_GIURIDICA.Text = mAziende.NATURA_GIURIDICA
        txtCODICE_FISCALE.Text = mAziende.CODICE_FISCALE
        txtPARTITA_IVA.Text = mAziende.PARTITA_IVA
        txtREGIONE.Text = mAziende.REGIONE
        txtPROVINCIA.Text = mAziende.PROVINCIA
        txtCOMUNE.Text = mAziende.COMUNE
        txtCAP.Text = mAziende.CAP
        txtINDIRIZZO.Text = mAziende.INDIRIZZO
        txtTELEFONO.Text = mAziende.TELEFONO
        txtFAX.Text = mAziende.FAX
        txtEMAIL.Text = mAziende.EMAIL
        txtPEC.Text = mAziende.PEC
        txtPOSIZIONE_INPS.Text = mAziende.POSIZIONE_INPS
        txtPOSIZIONE_INAIL.Text = mAziende.POSIZIONE_INAIL
        txtATTIVITA_PREVALENTE.Text = mAziende.ATTIVITA_PREVALENTE
        intNumero_Locali.Value = mAziende.NUMERO_LOCALI
        txtCODICE_ATECO.Text = mAziende.CODICE_ATECO
        intTOT_DIPENDENTI.Value = mAziende.TOT_DIPENDENTI
        intDIP_UOMINI.Value = mAziende.DIP_UOMINI
        intDIP_DONNE.Value = mAziende.DIP_DONNE
        intDIP_FULL.Value = mAziende.DIP_FULL
        intDIP_PART.Value = mAziende.DIP_PART
        intDIP_Apprendisti.Value = mAziende.DIP_APPRENDISTI
        intDIP_CFL.Value = mAziende.DIP_CFL
        txtLR_COGNOME.Text = mAziende.LR_COGNOME
        txtLR_NOME.Text = mAziende.LR_NOME
        txtLR_CFISC.Text = mAziende.LR_CFISC
        txtLR_LUOGO_NASCITA.Text = mAziende.LR_LUOGO_NASCITA
        dtLR_DATA_NASCITA.DateTime = mAziende.LR_DATA_NASCITA
        txtLR_CELLULARE.Text = mAziende.LR_CELLULARE
        txtCS_COGNOME.Text = mAziende.CS_COGNOME
        txtCS_NOME.Text = mAziende.CS_NOME
        txtCS_CFISC.Text = mAziende.CS_CFISC
        txtCS_LUOGO_NASCITA.Text = mAziende.CS_LUOGO_NASCITA
        dtCS_Data_Nascita.DateTime = mAziende.CS_DATA_NASCITA
        txtCS_CELLULARE.Text = mAziende.CS_CELLULARE
        ' The category is kept in a field, not in a control, so the caption only changes when
        ' ImpostaTipologiaAzienda runs.
        cTipologiaAzienda = mAziende.TIPOLOGIA_AZIENDA
        chkAllegatiCloud.Checked = mAziende.ALLEGATI_CLOUD
        Call ImpostaTipologiaAzienda()

    End Sub
    ''' <summary>
    ''' Maps the category code to the caption shown on ButtonTipologia. For example, 3 gives "Media
    ''' Impresa", and 0 or any value outside 1 to 4 gives "Non definita". The caption is display
    ''' only, and the value itself stays in cTipologiaAzienda.
    ''' </summary>
    Public Sub ImpostaTipologiaAzienda()
        Select Case cTipologiaAzienda
            Case 1
                ButtonTipologia.Text = "Micro Impresa"
            Case 2
                ButtonTipologia.Text = "Piccola Impresa"
            Case 3
                ButtonTipologia.Text = "Media Impresa"
            Case 4
                ButtonTipologia.Text = "Grande Impresa"
            Case Else
                ButtonTipologia.Text = "Non definita"
        End Select

    End Sub

    ''' <summary>
    ''' Locate positions on the record loaded by RecuperaDati, so Registra writes the edited values
    ''' back to that company rather than creating a different one.
    ''' </summary>
    Public Sub RegistraDati()
        Dim mAziende As New clsTD_AZIENDE
        mAziende.Locate(cIdAzienda)
        mAziende.DENOMINAZIONE = txtDENOMINAZIONE.Text
        mAziende.NATURA_GIURIDICA = txtNATURA_GIURIDICA.Text
        mAziende.CODICE_FISCALE = txtCODICE_FISCALE.Text
        mAziende.PARTITA_IVA = txtPARTITA_IVA.Text
        mAziende.REGIONE = txtREGIONE.Text
        mAziende.PROVINCIA = txtPROVINCIA.Text
        mAziende.COMUNE = txtCOMUNE.Text
        mAziende.CAP = txtCAP.Text
        mAziende.INDIRIZZO = txtINDIRIZZO.Text
        mAziende.TELEFONO = txtTELEFONO.Text
        mAziende.FAX = txtFAX.Text
        mAziende.EMAIL = txtEMAIL.Text
        mAziende.PEC = txtPEC.Text
        mAziende.POSIZIONE_INPS = txtPOSIZIONE_INPS.Text
        mAziende.POSIZIONE_INAIL = txtPOSIZIONE_INAIL.Text
        mAziende.ATTIVITA_PREVALENTE = txtATTIVITA_PREVALENTE.Text
        mAziende.NUMERO_LOCALI = intNumero_Locali.Value
        mAziende.CODICE_ATECO = txtCODICE_ATECO.Text
        mAziende.TOT_DIPENDENTI = intTOT_DIPENDENTI.Value
        mAziende.DIP_UOMINI = intDIP_UOMINI.Value
        mAziende.DIP_DONNE = intDIP_DONNE.Value
        mAziende.DIP_FULL = intDIP_FULL.Value
        mAziende.DIP_PART = intDIP_PART.Value
        mAziende.DIP_APPRENDISTI = intDIP_Apprendisti.Value
        mAziende.DIP_CFL = intDIP_CFL.Value
        mAziende.LR_COGNOME = txtLR_COGNOME.Text
        mAziende.LR_NOME = txtLR_NOME.Text
        mAziende.LR_CFISC = txtLR_CFISC.Text
        mAziende.LR_LUOGO_NASCITA = txtLR_LUOGO_NASCITA.Text
        mAziende.LR_DATA_NASCITA = dtLR_DATA_NASCITA.DateTime
        mAziende.LR_CELLULARE = txtLR_CELLULARE.Text
        mAziende.CS_COGNOME = txtCS_COGNOME.Text
        mAziende.CS_NOME = txtCS_NOME.Text
        mAziende.CS_CFISC = txtCS_CFISC.Text
        mAziende.CS_LUOGO_NASCITA = txtCS_LUOGO_NASCITA.Text
        mAziende.CS_DATA_NASCITA = dtCS_Data_Nascita.DateTime
        mAziende.CS_CELLULARE = txtCS_CELLULARE.Text
        mAziende.TIPOLOGIA_AZIENDA = cTipologiaAzienda
        mAziende.ALLEGATI_CLOUD = chkAllegatiCloud.Checked
        ' The global copy of the category is updated before Registra is called.
        VariabiliTALSATIX.xAziTipologiaAzienda = cTipologiaAzienda
        mAziende.Registra()
        ' The global cloud flag follows the value just saved, so other code that reads
        ' VariabiliTALSATIX sees the new choice.
        If mAziende.ALLEGATI_CLOUD Then
            VariabiliTALSATIX.xAllegatiCloud = True
        Else
            VariabiliTALSATIX.xAllegatiCloud = False
        End If
    End Sub

    ''' <summary>
    ''' The save checks run in order: a name that is empty or only spaces, then a category still at
    ''' 0, then confirmation of cloud storage. Any early exit leaves the form open and writes
    ''' nothing.
    ''' </summary>
    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        If Len(Trim(txtDENOMINAZIONE.Text)) = 0 Then
            MsgBox("Inserire la denominazione dell'azienda", MsgBoxStyle.Critical, Variabili.cApplicationName)
            Exit Sub
        End If
        If cTipologiaAzienda = 0 Then
            MsgBox("Selezionare la tipologia dell'azienda", MsgBoxStyle.Critical, Variabili.cApplicationName)
            Exit Sub
        End If
        If chkAllegatiCloud.Checked Then
            ' DefaultButton2 makes No the default answer, so pressing Enter cancels the save.
            If MsgBox("Confermate l'opzione di memorizzare gli allegati al fascicolo su CLOUD anziché in locale ?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, Variabili.cApplicationName) = MsgBoxResult.No Then
                Exit Sub
            End If
        End If
        Call RegistraDati()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without calling RegistraDati, so any edits are discarded.
    ''' </summary>
    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Me.Close()
    End Sub

    Private Sub frmEditAzienda_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub ButtonTipologia_EditValueChanged(sender As Object, e As EventArgs) Handles ButtonTipologia.EditValueChanged
    End Sub

    ''' <summary>
    ''' The dialog is preset with the current category only when one has already been chosen.
    ''' </summary>
    Private Sub ButtonTipologia_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ButtonTipologia.ButtonClick
        Dim frmTipo As New frmTipologiaAzienda
        If cTipologiaAzienda > 0 Then
            frmTipo.ID_TIPOLOGIA = cTipologiaAzienda
        End If
        frmTipo.ShowDialog()
        ' The new category is taken only when the dialog's Tag holds "C". Otherwise the previous
        ' value and caption stay unchanged.
        If frmTipo.Tag Is "C" Then
            cTipologiaAzienda = frmTipo.ID_TIPOLOGIA
            Call ImpostaTipologiaAzienda()
        End If
    End Sub
End Class

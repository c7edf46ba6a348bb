Imports DevExpress.XtraBars.Ribbon
Imports Treeks_Licensing2
Imports DocumentFormat.OpenXml
Imports DevExpress.Diagram.Core.Shapes.DiagramShapeTemplateElement
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraExport.Helpers
Imports Microsoft.VisualBasic.FileIO
Imports DevExpress.XtraSpreadsheet.Localization.Parsers
Imports System.IO
Imports System.IO.Compression
''' <summary>
''' Drives the main ribbon window: a one-shot timer tick runs the license check, then branches.
''' Without a license, the user picks a mode: register, close, or a demo with a reduced ribbon. With
''' a valid license, it reads the license fields and options into shared global flags, shows the
''' ribbon pages those flags allow, asks for login, and runs the startup checks in a fixed order.
''' Ribbon click handlers then open dialogs or MDI children and pass them the current company and
''' file ids, which live in shared globals such as xIdAzienda and xAziIdFascicolo. The
''' file-selection handlers set xAziIdFascicolo and enable RibbonFascicolo, so the file-specific
''' buttons depend on one of them having run first.
''' </summary>
Public Class frmAvvio
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Holds the result of AvvioProgramma from the startup tick; True selects the licensed path
    ''' instead of the mode-selection dialog.
    ''' </summary>
    Private cLicenza As Boolean

    ''' <summary>
    ''' Matches MDI children by their Name string, not their type. On a match it activates the first
    ''' such child and returns True, so callers can refuse to go on while that form is open.
    ''' </summary>
    Private Function ControllaForm(vNomeForm As String) As Boolean
        Dim f As Form
        ControllaForm = False
        For Each f In Me.MdiChildren
            If f.Name = vNomeForm Then
                ControllaForm = True
                f.Activate()
                Exit For
            End If
        Next
    End Function

    ''' <summary>
    ''' Matches by runtime type rather than by name. If a child of the same type already exists,
    ''' that one is activated and childForm is never shown or parented.
    ''' </summary>
    Private Sub OpenForm(ByVal childForm As System.Windows.Forms.Form)
        Dim i As Form
        For Each i In Me.MdiChildren
            If i.GetType() Is childForm.GetType() Then
                i.Activate()
                Return
            End If
        Next
        childForm.MdiParent = Me
        childForm.Show()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Disabling the timer first makes the startup sequence run only once, even though the
        ' sequence below includes several modal dialogs.
        Timer1.Enabled = False
        SplashScreenManager2.ShowWaitForm()
        SplashScreenManager2.SetWaitFormDescription("Verifica licenza")
        cLicenza = AvvioProgramma()
        SplashScreenManager2.CloseWaitForm()
        ' The mode dialog reports the choice through its Tag. "L" registers a license and ends the
        ' process if the license is still not valid. "C" ends the process. "D" switches to demo
        ' mode.
        If Not cLicenza Then
            Dim vF As New frmSelezionaModalitaAvvio
            vF.ShowDialog()
            If vF.Tag Is "L" Then
                Dim vG As New frmRegistraLicenzaNuovo
                vG.ShowDialog()
                If Not xgl.LicenzaValida Then
                    MsgBox("Licenza non valida o non registrata. Impossibile proseguire", MsgBoxStyle.Critical, cApplicationName)
                    End
                End If
            End If
            If vF.Tag Is "C" Then
                End
            End If
            If vF.Tag Is "D" Then
                ' Demo mode shows only the file-management ribbon and enables just the three debt
                ' and crisis buttons. Their handlers check xAppLicenzaDemo and then open the forms
                ' without a file id.
                xAppLicenzaDemo = True
                ribbonGestioneFascicolo.Visible = True
                ribbonAmministrazione.Visible = False
                ribbonProfessionisti.Visible = False
                ribbonSelezioneFascicolo.Visible = False
                RibbonDatiAziendali.Visible = False
                ribbonSelezioneFascicolo.Visible = False
                RibbonFascicolo.Enabled = True
                ButtonAnalisiDebito.Enabled = True
                ButtonGestioneDebito.Enabled = True
                ButtonSegnaliCrisi.Enabled = True
                ButtonFascicolo.Enabled = False
                ButtonCheckList.Enabled = False
                ButtonPianoRisanamento.Enabled = False
                ButtonQuestionari.Enabled = False
            End If
        Else
            ' Attributes and options must be read before ImpostaButtonBar and the caption below.
            ' The caption reads the tier flags set by RecuperaAttributiLicenza, and the button bar
            ' reads the role flags set by RecuperaOpzioniLicenza.
            RecuperaAttributiLicenza()
            RecuperaOpzioniLicenza()
            Dim StringaLicenza As String = ""
            ' The three checks run in sequence, so if several tier flags are true the last one
            ' wins. If none is true, the caption is left empty.
            If xAppLicenzaBase Then
                StringaLicenza = "Licenza Base"
            End If
            If xAppLicenzaFull Then
                StringaLicenza = "Licenza Full"
            End If
            If xAppLicenzaPlus Then
                StringaLicenza = "Licenza Plus"
            End If
            lblTipoLicenza.Caption = StringaLicenza
            ImpostaButtonBar()
            ' For a time-limited license, the warning appears only when the remaining days are
            ' strictly between 0 and 30. For example, 12 days shows "12", while exactly 0 or 30
            ' shows nothing.
            If xgl.LicenzaTemporale Then
                Dim Giorni As Single = xgl.day2end
                If Giorni > 0 And Giorni < 30 Then
                    MsgBox("Attenzione, la licenza scadrà tra " & Giorni.ToString & " giorni. Contattare l'assistenza." & vbNewLine & "Oltre tale limite non sarà più possibile utilizzare il programma.", MsgBoxStyle.Critical, cApplicationName)
                End If
            End If

            Dim fL As New frmLogin
            fL.ShowDialog()
            ' A Tag of "A" from the login dialog means login was abandoned, so the application
            ' exits before any initialization runs.
            If fL.Tag Is "A" Then
                Application.Exit()
                Exit Sub
            End If
            fL.Dispose()
            ' These steps run in a fixed order. Initialization comes first. The cloud checks use
            ' licIDCODE and xHardwareId, which are already set by this point. Version and package
            ' updates follow. Company variables are loaded next, and template installation runs
            ' last.
            InizializzaProgramma()
            VerificaLicenzaCloud()
            VerificaAggiornamenti()
            VerificaUpdate()
            InizializzaVariabilixAzienda()
            InstallaModelli()
        End If
    End Sub
    ''' <summary>
    ''' Asks the package class to build this workstation's update list. The selection dialog, with
    ''' the current hardware id, is shown only when that call returns True.
    ''' </summary>
    Public Sub VerificaUpdate()
        Dim cPack As New clsSYS_PACKAGES
        Dim ok As Boolean = cPack.CreaListaAggiornamentiPostazione
        If ok Then
            Dim f As New frmSelezionaAggiornamenti
            f.HWID = xHardwareId
            f.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Looks for a pending license update for this hardware id and license code. If one is found
    ''' and its stored text registers successfully, the record is reloaded, the update flag is
    ''' cleared, the stored license text is blanked, the update is stamped with today's date, and
    ''' the record is saved. The new expiry appears only after a restart.
    ''' </summary>
    Public Sub VerificaAggiornamentoLicenza()
        Dim cL As New clsLICENZE_HWID
        Dim nId As Long = 0
        nId = cL.ControllaAggiornamentoLicenza(xHardwareId, licIDCODE)
        If nId > 0 Then
            cL.Locate(nId)
            If xgl.RegistraLicenza(cL.LICENZA) Then
                cL.Locate(nId)
                cL.AGGIORNAMENTO = False
                cL.DATA_AGGIORNAMENTO = Now.Date
                cL.LICENZA = ""
                cL.Registra()
                MsgBox("E' appena stata registrata la nuova licenza per l'applicazione. Al prossimo riavvio del programma sarà possibile visualizzare la nuova data di scadenza", MsgBoxStyle.OkOnly, cApplicationName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs two server-side checks against the license code: first the cloud subscription, then
    ''' whether this workstation's hardware id is registered. A failure shows a critical message and
    ''' requests application exit.
    ''' </summary>
    Public Sub VerificaLicenzaCloud()
        Dim cL As New clsLICENZE
        Dim bOk As Boolean
        bOk = cL.VerificaLicenza(licIDCODE)
        If Not bOk Then
            MsgBox("Attenzione, la validità del Cloud è scaduta. Impossibile avviare il programma", MsgBoxStyle.Critical, cApplicationName)
            Application.Exit()
        Else
            ' The workstation check runs only after the cloud check passes, so the user sees at
            ' most one of the two messages.
            bOk = cL.VerificaPostazione(licIDCODE, xHardwareId)
            If Not bOk Then
                MsgBox("Attenzione, la postazione in uso risulta priva di licenza. Impossibile avviare il programma", MsgBoxStyle.Critical, cApplicationName)
                Application.Exit()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Acts only for customer licenses. It loads the company record matching the license code and,
    ''' only if that record is flagged as selected, copies its id, type and cloud-attachment setting
    ''' into globals.
    ''' </summary>
    Public Sub InizializzaVariabilixAzienda()
        Dim nId As Long = xIdAziendaUtente
        If xAppLicenzaCliente Then
            Dim cD As New clsTD_AZIENDE
            cD.LocateAzienda(licIDCODE)
            If cD.SELEZIONATO Then
                xIdAzienda = cD.ID
                xAziTipologiaAzienda = cD.TIPOLOGIA_AZIENDA
                xAllegatiCloud = cD.ALLEGATI_CLOUD
                ' Counts the days from the last debt analysis to the server's date, not the local
                ' clock. For example, an analysis 91 days before the server date gives 91, which
                ' is over 90 and triggers the warning; exactly 90 does not.
                Dim nGiorni As Long = DateDiff(DateInterval.Day, cD.DATA_ANALISI_DEBITO, xSys.GetDataServer)
                If nGiorni > 90 Then
                    MsgBox("Attenzione, la data di analisi del debito risulta effettuata da più di 90 giorni." & vbNewLine & "E' necessario ripetere l'analisi", MsgBoxStyle.Critical, cApplicationName)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Compares the version stored in record 1 of the version table with the running assembly's
    ''' version. The comparison happens only when the license code is not blank, so a blank code
    ''' skips both messages and the download.
    ''' </summary>
    Public Sub VerificaAggiornamenti()
        Dim rMaggiore As Boolean = False

        Dim vTr As Boolean = False
        If Len(Trim(licIDCODE)) > 0 Then
            Dim cD As New clsVERSIONE
            cD.Locate(1)
            If cD.VER_A <> My.Application.Info.Version.Major Then
                rMaggiore = cD.VER_A > My.Application.Info.Version.Major
            ElseIf cD.VER_B <> My.Application.Info.Version.Minor Then
                rMaggiore = cD.VER_B > My.Application.Info.Version.Minor
            ElseIf cD.VER_C <> My.Application.Info.Version.Build Then
                rMaggiore = cD.VER_C > My.Application.Info.Version.Build
            ElseIf cD.VER_D > My.Application.Info.Version.Revision Then
                vTr = True
            End If
            If rMaggiore Then
                vTr = True
            End If
        End If
        ' vTr starts the executable download. rMaggiore also shows the package message, and that
        ' message appears even when the download returned False.
        If vTr Then
            If DownloadAggiornamento() Then
                MsgBox("Il programma non è aggiornato. E' necessario un riavvio per completare l'aggiornamento.", MsgBoxStyle.OkOnly, cApplicationName)
            End If
        End If
        If rMaggiore Then
            MsgBox("E' stata rilasciata una nuova versione del software" & vbNewLine & "Procede all'aggiornamento dei packages.", MsgBoxStyle.OkOnly, cApplicationName)
        End If
    End Sub

    ''' <summary>
    ''' Reads the target path from the second line of info.txt in the application folder and deletes
    ''' any file already at that path. It then loads the CONTENUTO bytes stored under id "EXE" in
    ''' FILESTORAGE and writes them to that path.
    ''' </summary>
    Public Function DownloadAggiornamento() As Boolean
        Dim PackFileName As String = ""
        Try
            If File.Exists(System.AppDomain.CurrentDomain.BaseDirectory & "\info.txt") Then
                Dim path As String = System.AppDomain.CurrentDomain.BaseDirectory & "\info.txt"
                Dim vTr As New StreamReader(path)
                ' The first line of info.txt is read and discarded; only the second line supplies
                ' the path used for deletion and writing.
                vTr.ReadLine()
                PackFileName = vTr.ReadLine()
                vTr.Close()
                If File.Exists(PackFileName) Then
                    File.Delete(PackFileName)
                End If
            End If
        Catch ex As Exception
            ' A failure while reading info.txt or deleting the old file stops the update before
            ' the database is touched.
            MsgBox("Errore aggiornamento programma", MsgBoxStyle.Critical, cApplicationName)
            Return False
        End Try

        ' The shared Connection is opened and closed around this single query. ExecuteScalar
        ' returns the first column of the first row, here the stored file content.
        Connection.Open()
        Dim fileName As String = "EXE"
        Dim data As Byte()
        Using command As New SqlClient.SqlCommand("SELECT CONTENUTO FROM FILESTORAGE WHERE ID=@FN", Connection)
            command.Parameters.AddWithValue("@FN", fileName)
            data = command.ExecuteScalar()
        End Using
        Connection.Close()

        Try
            File.WriteAllBytes(PackFileName, data)
            Return True
        Catch ex As Exception
            MsgBox("Errore aggiornamento programma", MsgBoxStyle.Critical, cApplicationName)
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Makes ribbon pages visible according to the role flags, except that the studio branch hides
    ''' the file-management page. The customer branch runs afterwards, so a license that is both
    ''' studio and customer, or a developer license, ends with that page visible. A developer
    ''' license passes every branch and shows all the pages.
    ''' </summary>
    Public Sub ImpostaButtonBar()
        If xAppLicenzaStudio Or xAppLicenzaDeveloper Then
            ribbonAmministrazione.Visible = True
            ribbonGestioneFascicolo.Visible = False
        End If
        If xAppLicenzaCliente Or xAppLicenzaDeveloper Then
            ribbonGestioneFascicolo.Visible = True
            RibbonDatiAziendali.Visible = True
            ribbonSelezioneFascicolo.Visible = True
        End If
        If xAppLicenzaProfessionista Or xAppLicenzaDeveloper Then
            ribbonProfessionisti.Visible = True
        End If
        If xAppLicenzaDeveloper Then
            RibbonSviluppatore.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Maps numbered optional license fields onto globals. Fields 1 to 4 hold the database
    ''' connection details, 5 the license code, 7 the studio id, 8 the tier, and 9 the professional
    ''' id.
    ''' </summary>
    Public Sub RecuperaAttributiLicenza()
        Dim Attributo As String = ""
        Attributo = Trim(xgl.CampoOpzionale(1))
        ' Each connection detail is overwritten only when its field is non-blank, so whatever
        ' value the global already holds survives a blank field.
        If Attributo <> "" Then
            licDatabaseServer = Attributo
        End If
        Attributo = Trim(xgl.CampoOpzionale(2))
        If Attributo <> "" Then
            licUserName = Attributo
        End If
        Attributo = Trim(xgl.CampoOpzionale(3))
        If Attributo <> "" Then
            licUserPassword = Attributo
        End If
        Attributo = Trim(xgl.CampoOpzionale(4))
        If Attributo <> "" Then
            licDatabaseName = Attributo
        End If
        Attributo = Trim(xgl.CampoOpzionale(5))
        ' Unlike the connection fields, a blank field 5 clears licIDCODE. That code later gates
        ' the version check and keys the cloud and company lookups.
        If Len(Trim(Attributo)) Then
            licIDCODE = Attributo
        Else
            licIDCODE = ""
        End If
        If xgl.VerificaOpzione("CRYPTDBDETAILS") Then
            licCriptInfo = True
        Else
            licCriptInfo = False
        End If
        Attributo = Trim(xgl.CampoOpzionale(8))
        ' A tier value other than BASE, FULL or PLUS, including blank, leaves all three tier flags
        ' as they were.
        Select Case Attributo
            Case "BASE"
                xAppLicenzaBase = True
                xAppLicenzaFull = False
                xAppLicenzaPlus = False
            Case "FULL"
                xAppLicenzaBase = False
                xAppLicenzaFull = True
                xAppLicenzaPlus = False
            Case "PLUS"
                xAppLicenzaBase = False
                xAppLicenzaFull = False
                xAppLicenzaPlus = True
        End Select
        ' Fields 7 and 9 go through Convert.ToInt64, so text in them must parse as a whole number
        ' or the call throws.
        licIdStudio = Convert.ToInt64(xgl.CampoOpzionale(7))
        licIdProfessionista = Convert.ToInt64(xgl.CampoOpzionale(9))
    End Sub

    ''' <summary>
    ''' Each flag is assigned directly from whether the license carries the named option, so this
    ''' method both sets and clears them. A license can carry several roles at once.
    ''' </summary>
    Public Sub RecuperaOpzioniLicenza()
        licTALSATIX = xgl.VerificaOpzione("TALSATIX")
        licRISANAMENTO = xgl.VerificaOpzione("RISANAMENTO")
        licCHECKLIST = xgl.VerificaOpzione("CHECKLIST")
        xAppLicenzaProfessionista = xgl.VerificaOpzione("PROFESSIONISTA")
        xAppLicenzaStudio = xgl.VerificaOpzione("AMMINISTRAZIONE")
        xAppLicenzaDeveloper = xgl.VerificaOpzione("DEVELOPER")
        xAppLicenzaCliente = xgl.VerificaOpzione("CLIENTE")
    End Sub

    ''' <summary>
    ''' Opens the studio-level file selector for the licensed studio. A Tag of "C" means a file was
    ''' confirmed: its id becomes the current file, and then the label and the edit button are
    ''' updated.
    ''' </summary>
    Private Sub bAziSelezionaFascicolo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles bAziSelezionaFascicolo.ItemClick
        Dim f As New frmAziSelezionaFascicolo
        f.ID_STUDIO = licIdStudio
        f.AggiornaDati()
        f.ShowDialog()
        If f.Tag Is "C" Then
            xAziIdFascicolo = f.Id
            ImpostaAziendaFascicolo()
        End If
    End Sub

    ''' <summary>
    ''' Builds the caption from description, version and revision. For example, VERSIONE 3 and
    ''' REVISIONE 2 give "&lt;description&gt; ver. 3.2".
    ''' </summary>
    Public Sub ImpostaAziendaFascicolo()
        Dim cD As New clsT_VERSIONI
        cD.Locate(xAziIdFascicolo)
        lblAziendaEtichettaFascicolo.Caption = cD.DESCRIZIONE & " ver. " & cD.VERSIONE.ToString & "." & cD.REVISIONE.ToString
        ButtonEditFascicolo.Enabled = True
    End Sub

    Private Sub ButtonEditFascicolo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ButtonEditFascicolo.ItemClick
        ' The flag records that a section editor was opened from here. While it is set, a click
        ' brings an open frmEditSezione forward instead of creating another one. If the flag is
        ' set but no child by that name exists, the click does nothing.
        If fAziSelezionaSezione Then
            Dim xForm As String = "frmEditSezione"
            Dim f As Form
            For Each f In Me.MdiChildren
                If f.Name = xForm Then
                    f.BringToFront()
                    Exit Sub
                End If
            Next
        Else
            Dim frm As New frmEditSezione
            frm.MdiParent = Me
            frm.ID_VERSIONE = xAziIdFascicolo
            frm.Show()
            fAziSelezionaSezione = True
        End If

    End Sub

    ''' <summary>
    ''' Edits the current company only when InizializzaVariabilixAzienda has set a non-zero id;
    ''' otherwise the click does nothing.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        If xIdAzienda <> 0 Then
            Dim f As New frmEditAzienda
            f.ID_AZIENDA = xIdAzienda
            f.ShowDialog()
        End If
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Dim cD As New clsD_VERSIONI
    End Sub

    ''' <summary>
    ''' Refuses to change the current file while a child named frmAziSezioni is open, and activates
    ''' that child instead. On confirmation ("C"), it loads the file's year and lock state and
    ''' enables the file ribbon.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarSelezionaFascicolo.ItemClick
        If ControllaForm("frmAziSezioni") Then
            MsgBoxEsteso("Chiudere i form aperti per poter procedere", 5)
            Exit Sub
        End If
        Dim f As New frmCliSelezionaFascicolo
        f.ID_AZIENDA = xIdAzienda
        f.ShowDialog()
        If f.Tag Is "C" Then
            xAziIdFascicolo = f.Id
            RecuperaDatiFascicolo()
            RibbonFascicolo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Copies the current file's year and locked flag into globals. It needs xAziIdFascicolo to be
    ''' set first.
    ''' </summary>
    Public Sub RecuperaDatiFascicolo()
        Dim cD As New clsD_VERSIONI
        cD.Locate(xAziIdFascicolo)
        xAziAnnoFascicolo = cD.ANNO
        xAziFascicoloBloccato = cD.BLOCCATO
    End Sub

    ''' <summary>
    ''' In demo mode no file id is passed, matching the demo branch of the startup tick.
    ''' </summary>
    Private Sub BarSegnaliCrisi_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ButtonAnalisiDebito.ItemClick
        Dim f As New frmSegnaliCrisi
        If Not xAppLicenzaDemo Then
            f.ID_FASCICOLO = xAziIdFascicolo
        End If
        f.ShowDialog()

    End Sub

    Private Sub BarEditFascicolo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ButtonGestioneDebito.ItemClick
        Dim f As New frmEditDebito
        If Not xAppLicenzaDemo Then
            f.ID_FASCICOLO = xAziIdFascicolo
        End If
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the same form as the checklist button; the two differ only in ID_TIPOLOGIA_SEZIONE,
    ''' which is 1 here and 2 there.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ButtonQuestionari.ItemClick
        Dim f As New frmCliSezioni
        f.ID_TIPOLOGIA_SEZIONE = 1
        f.ID_FASCICOLO = xAziIdFascicolo
        f.ShowDialog()
    End Sub

    Private Sub buttonAggiornamento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles buttonAggiornamento.ItemClick
        Dim f As New frmUpdater
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Requires a current company but not a selected file, so the form may receive xAziIdFascicolo
    ''' before any selection has set it.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ButtonFascicolo.ItemClick
        If xIdAzienda <> 0 Then
            Dim f As New frmAziDatiFascicolo
            f.ID_FASCICOLO = xAziIdFascicolo
            f.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Picks the company's active file automatically. Zero active files shows a message, and
    ''' exactly one becomes the current file. Two or more leave the selection unchanged without any
    ''' message.
    ''' </summary>
    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        If ControllaForm("frmAziSezioni") Then
            MsgBoxEsteso("Chiudere i form aperti per poter procedere", 5)
            Exit Sub
        End If
        Dim dt As New DataTable
        RiempiDataTable(dt, "SELECT ID FROM D_VERSIONI WHERE ATTIVA=1 AND ID_AZIENDA=" & xIdAzienda.ToString)
        If dt.Rows.Count = 0 Then
            MsgBoxEsteso("Non è stato selezionato alcun fascicolo", 5)
        ElseIf dt.Rows.Count = 1 Then
            xAziIdFascicolo = dt.Rows(0).Item("ID")
            RecuperaDatiFascicolo
            RibbonFascicolo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the user list only when no child named frmSelezionaUtenti is open; otherwise
    ''' ControllaForm has already activated the existing one.
    ''' </summary>
    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ButtonUtenti.ItemClick
        If Not ControllaForm("frmSelezionaUtenti") Then
            Dim f As New frmSelezionaUtenti
            f.ID_AZIENDA = xIdAzienda
            f.ShowDialog()
            f.Close()
        End If
    End Sub

    ''' <summary>
    ''' Passes the studio id read from license field 7 to the template class.
    ''' </summary>
    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        Dim cD As New clsMODELLI
        cD.Seleziona(licIdStudio)
    End Sub

    ''' <summary>
    ''' As with the other demo-enabled buttons, the file id is skipped in demo mode.
    ''' </summary>
    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ButtonSegnaliCrisi.ItemClick
        Dim f As New frmSegnali
        If Not xAppLicenzaDemo Then
            f.ID_FASCICOLO = xAziIdFascicolo
        End If
        f.ShowDialog()
    End Sub

    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ButtonCheckList.ItemClick
        Dim f As New frmCliSezioni
        f.ID_TIPOLOGIA_SEZIONE = 2
        f.ID_FASCICOLO = xAziIdFascicolo
        f.ShowDialog()
    End Sub

    Private Sub BarButtonItem12_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ButtonElencoClienti.ItemClick
        Dim f As New frmAmmElencoClienti
        f.ShowDialog()
    End Sub

    Private Sub ButtonAttivitaClienti_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ButtonAttivitaClienti.ItemClick
        Dim f As New frmAmmElencoAttivita
        f.ShowDialog()
    End Sub

    Private Sub BarButtonItem13_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ButtonElencoProfessionisti.ItemClick
        Dim f As New frmAmmElencoProfessionisti
        f.ShowDialog()
    End Sub

    Private Sub ButtonAssegnaLavori_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ButtonAssegnaLavori.ItemClick
        Dim f As New frmAmmAssegnaInterventi
        f.ShowDialog()
    End Sub

    Private Sub BarButtonItem12_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem12.ItemClick
        Dim f As New frmAmmGestioneInterventi
        f.ShowDialog()
    End Sub

    Private Sub BarButtonItem14_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem14.ItemClick
        Dim f As New frmProGestioneInterventi
        f.ShowDialog()

    End Sub

    Private Sub ButtonLicenze_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ButtonLicenze.ItemClick
        Dim f As New frmLicenze
        f.ShowDialog()
    End Sub

    Private Sub BarButtonItem2_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub
    ''' <summary>
    ''' Acts only when the customer ledger master workbook is missing. It empties the MODELLI
    ''' folder, creates the folder and its three subfolders if absent, and downloads eight stored
    ''' workbooks into fixed paths. The two True arguments are passed unchanged to every download.
    ''' </summary>
    Public Function InstallaModelli() As Boolean
        Dim nomedirModelloBase As String = Application.StartupPath & "\MODELLI\Modelli Contabilità Clienti Fornitori\Contabilità Clienti TalsaTix MASTER.xlsx"
        If Not File.Exists(nomedirModelloBase) Then
            SvuotaCartella(Application.StartupPath & "\MODELLI")
            Dim nomedir As String = Application.StartupPath & "\MODELLI"
            If Not Directory.Exists(nomedir) Then
                Directory.CreateDirectory(nomedir)
            End If

            nomedir = Application.StartupPath & "\MODELLI\Modelli Contabilità Clienti Fornitori"
            If Not Directory.Exists(nomedir) Then
                Directory.CreateDirectory(nomedir)
            End If

            nomedir = Application.StartupPath & "\MODELLI\Modelli Controllo di Gestione"
            If Not Directory.Exists(nomedir) Then
                Directory.CreateDirectory(nomedir)
            End If

            nomedir = Application.StartupPath & "\MODELLI\Modello Light Controllo di Gestione"
            If Not Directory.Exists(nomedir) Then
                Directory.CreateDirectory(nomedir)
            End If

            Dim cF As New clsFILESTORAGE
            ' Any exception stops the remaining downloads, and the method returns False after
            ' showing a message. Files already written stay in place.
            Try
                nomedirModelloBase = Application.StartupPath & "\MODELLI\Modelli Contabilità Clienti Fornitori\Contabilità Clienti TalsaTix MASTER.xlsx"
                cF.DownloadFile("CUSTOM01", nomedirModelloBase, True, True)

                nomedirModelloBase = Application.StartupPath & "\MODELLI\Modelli Contabilità Clienti Fornitori\Contabilità Fornitori TalsaTix MASTER.xlsx"
                cF.DownloadFile("CUSTOM02", nomedirModelloBase, True, True)

                nomedirModelloBase = Application.StartupPath & "\MODELLI\Modelli Controllo di Gestione\1. Interfaccia Modelli TalsaTix MASTER.xlsx"
                cF.DownloadFile("CUSTOM03", nomedirModelloBase, True, True)

                nomedirModelloBase = Application.StartupPath & "\MODELLI\Modelli Controllo di Gestione\2. Monitoraggio Aziendale Standard Modello TalsaTix MASTER.xlsx"
                cF.DownloadFile("CUSTOM04", nomedirModelloBase, True, True)

                nomedirModelloBase = Application.StartupPath & "\MODELLI\Modelli Controllo di Gestione\3. Check Up Aziendale Standard Modello TalsaTix MASTER.xlsx"
                cF.DownloadFile("CUSTOM05", nomedirModelloBase, True, True)

                nomedirModelloBase = Application.StartupPath & "\MODELLI\Modelli Controllo di Gestione\4. Budget Tesoreria oltre i 12 mesi TalsaTix MASTER.xlsx"
                cF.DownloadFile("CUSTOM06", nomedirModelloBase, True, True)

                nomedirModelloBase = Application.StartupPath & "\MODELLI\Modelli Controllo di Gestione\5. Piano Industriale TalsaTix Master.xlsx"
                cF.DownloadFile("CUSTOM07", nomedirModelloBase, True, True)

                nomedirModelloBase = Application.StartupPath & "\MODELLI\Modello Light Controllo di Gestione\Versione Light Controllo di Gerstione TalsaTix MASTER.xlsx"
                cF.DownloadFile("CUSTOM08", nomedirModelloBase, True, True)

            Catch ex As Exception
                MsgBox("Errore nel download dei modelli predefiniti", MsgBoxStyle.Critical, cApplicationName)
                Return False
            End Try

            Return True
        End If
    End Function

    ''' <summary>
    ''' Returns False when the destination folder does not exist or extraction throws.
    ''' ZipFile.ExtractToDirectory throws if a file being extracted already exists in the
    ''' destination, which also ends here as False.
    ''' </summary>
    Public Function EstraiFileFromZip(DirectoryDestinazione As String, FileZip As String) As Boolean
        Try
            If Not Directory.Exists(DirectoryDestinazione) Then
                Return False
            End If

            ZipFile.ExtractToDirectory(FileZip, DirectoryDestinazione)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' This handler and the next two open the three template folders that InstallaModelli creates
    ''' under MODELLI.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick_2(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ApriCartella(Application.StartupPath & "\MODELLI\Modelli Contabilità Clienti Fornitori")
    End Sub

    Private Sub BarButtonItem3_ItemClick_2(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ApriCartella(Application.StartupPath & "\MODELLI\Modelli Controllo di Gestione")
    End Sub

    Private Sub BarButtonItem6_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        ApriCartella(Application.StartupPath & "\MODELLI\Modello Light Controllo di Gestione")
    End Sub

    Private Sub ButtonGestionePackages_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ButtonGestionePackages.ItemClick
        Dim f As New frmGestionePackages
        f.ShowDialog()
    End Sub

    Private Sub ButtonPianoRisanamento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ButtonPianoRisanamento.ItemClick

    End Sub
End Class

''' <summary>
''' Login form that gathers database connection settings, pre-filled from license values in
''' Variabili, checks them, tries a connection through DbConnectionClass and then hides itself
''' instead of closing. The caller reads Tag to learn the outcome: "C" after a successful
''' connection, "A" after cancel. Variabili is the shared state: license values flow in, while the
''' entered credentials and the connection flag flow out. Fields are masked unless the license is a
''' developer license, and double-clicking the version label unmasks them.
''' </summary>
Public Class frmLogin
    Private cModalitaFile As Boolean = False
    Dim xcrypt As clsCrypt = New clsCrypt(Variabili.parPsw)


    Private Sub frmLogin_Load(sender As Object, e As EventArgs) Handles Me.Load
        txtNomeUtente.Text = "User"
        txtPasswordUtente.Text = "Password"

        cModalitaFile = False

        VisualizzaPannello()
        lblVersione.Text = Variabili.xApplicationName & " - versione " & Variabili.xAppVersion

        ' Only non-blank license values replace the designer defaults. Trim makes a value of
        ' spaces only count as blank.
        If Len(Trim(Variabili.licDatabaseServer)) > 0 Then txtDatabaseName.Text = Variabili.licDatabaseServer
        If Len(Trim(Variabili.licUserName)) > 0 Then txtUserName.Text = Variabili.licUserName
        If Len(Trim(Variabili.licUserPassword)) > 0 Then txtPassword.Text = Variabili.licUserPassword
        If Len(Trim(Variabili.licDatabaseName)) > 0 Then txtCatalog.Text = Variabili.licDatabaseName
        If Len(Trim(Variabili.licIDCODE)) > 0 Then txtIDCODE.Text = Variabili.licIDCODE

        ' The '|' mask hides every connection field from client users. lblVersione_DoubleClick is
        ' the only shown way to undo it.
        If Variabili.xAppLicenzaDeveloper = False Then
            txtDatabaseName.Properties.PasswordChar = "|"c
            txtUserName.Properties.PasswordChar = "|"c
            txtPassword.Properties.PasswordChar = "|"c
            txtCatalog.Properties.PasswordChar = "|"c
            txtIDCODE.Properties.PasswordChar = "|"c
        End If

        ' The hardware id is recomputed and stored globally on every load of the form.
        Variabili.xHardwareId = Variabili.xgl.HWID()

    End Sub

    Public Sub VisualizzaPannello()
        GroupBox1.Visible = True
    End Sub


    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs)
    End Sub


    ''' <summary>
    ''' Checks run in order, and the first empty field shows a message and stops. txtDatabaseName
    ''' holds the server value loaded from licDatabaseServer, and txtCatalog holds licDatabaseName.
    ''' </summary>
    Public Sub EseguiLogin()
        If Len(Trim(txtDatabaseName.Text)) = 0 Then
            MsgBox("Inserire il nome del database", MsgBoxStyle.Critical, Application.ProductName)
            Exit Sub
        End If

        If Len(Trim(txtUserName.Text)) = 0 Then
            MsgBox("Inserire il nome utente del database", MsgBoxStyle.Critical, Application.ProductName)
            Exit Sub
        End If

        If Len(Trim(txtPassword.Text)) = 0 Then
            MsgBox("Inserire la password per il database", MsgBoxStyle.Critical, Application.ProductName)
            Exit Sub
        End If

        If Len(Trim(txtCatalog.Text)) = 0 Then
            MsgBox("Inserire il nome del database", MsgBoxStyle.Critical, Application.ProductName)
            Exit Sub
        End If

        ' The globals are set before the connection attempt and keep these values even when the
        ' attempt fails.
        Variabili.xCatalog = txtCatalog.Text
        Variabili.xDatabaseName = txtDatabaseName.Text
        Variabili.xUsername = txtUserName.Text
        Variabili.xUserPassword = txtPassword.Text

        Dim conn As New DbConnectionClass
        ' chkCifra's state is passed as the second argument. Success is read afterwards from
        ' Variabili.xConnessione, not from a return value.
        conn.InizializzaConnection(False, chkCifra.Checked, "")
        If Not Variabili.xConnessione Then
            MsgBox("Errore di connessione. Verificare i dati di login", MsgBoxStyle.Critical, Application.ProductName)
            Exit Sub
        Else
            ' For client licenses the license record is looked up by IDCODE, and its version date
            ' is updated only if the record is found. A missing record does not block login.
            If Variabili.xAppLicenzaCliente Then

                Dim myLic As clsLICENZE = New clsLICENZE()
                myLic.LocateIdCode(Variabili.licIDCODE)
                If myLic.SELEZIONATO Then
                    Dim objTD_AZIENDE As clsTD_AZIENDE = New clsTD_AZIENDE()
                    myLic.AggiornaDataVersione()
                End If

            End If

            ' Hide, rather than Close, keeps the form alive so the caller can still read Tag.
            Me.Tag = "C"
            Me.Hide()
        End If
    End Sub

    Private Sub SimpleButton30_Click(sender As Object, e As EventArgs) Handles SimpleButton30.Click
        EseguiLogin()
    End Sub


    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        ' "A" marks the login as abandoned without any connection attempt.
        Me.Tag = "A"
        Me.Hide()
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs)
        VisualizzaPannello()
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs)
        VisualizzaPannello()
    End Sub


    Private Sub SimpleButton49_Click(sender As Object, e As EventArgs) Handles SimpleButton49.Click
        Dim frmInfoLicenzaNuova As frmInfoLicenzaNuova = New frmInfoLicenzaNuova()

        frmInfoLicenzaNuova.ShowDialog()
        ' A form shown with ShowDialog is not disposed on close, so it is disposed explicitly
        ' here.
        frmInfoLicenzaNuova.Dispose()
    End Sub

    Private Sub lblVersione_Click(sender As Object, e As EventArgs) Handles lblVersione.Click

    End Sub

    ''' <summary>
    ''' The password stays masked, now with '#', while the other fields and the IDCODE box and label
    ''' become readable.
    ''' </summary>
    Private Sub lblVersione_DoubleClick(sender As Object, e As EventArgs) Handles lblVersione.DoubleClick
        txtDatabaseName.Properties.PasswordChar = ChrW(0)
        txtUserName.Properties.PasswordChar = ChrW(0)
        txtPassword.Properties.PasswordChar = "#"c
        txtCatalog.Properties.PasswordChar = ChrW(0)
        txtIDCODE.Visible = True
        txtIDCODE.Properties.PasswordChar = ChrW(0)
        lblIDCODE.Visible = True
    End Sub

    Private Sub chkCifra_CheckedChanged(sender As Object, e As EventArgs) Handles chkCifra.CheckedChanged
        ' Disabling these boxes does not clear them, and EseguiLogin still requires both to be
        ' non-empty.
        If chkCifra.Checked Then
            txtUserName.Enabled = False
            txtPassword.Enabled = False
        Else
            txtUserName.Enabled = True
            txtPassword.Enabled = True
        End If
    End Sub
End Class

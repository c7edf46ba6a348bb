' Lets the user pick a new program executable, stores its bytes in the FILESTORAGE table under the
' ID typed in txtID, and fills four version boxes from the file's version number. The constructor
' loads those boxes from clsVERSIONE record 1. The confirm button writes them back to that same
' record and hides the form with Tag "C", while the cancel button hides it with Tag "A". A
' separate button deletes the stored file for the current ID.
Imports DevExpress.XtraEditors
Public Class frmUpdater

    Private cNuovo As Boolean = False

    Private Sub frmUpdater_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Public WriteOnly Property NUOVO As Boolean
        Set(value As Boolean)
            cNuovo = value
        End Set
    End Property

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        Dim MyVERSIONE As New clsVERSIONE
        dtData.DateTime = Now.Date
        ' Key 1 is also used in SimpleButton3_Click, so the values shown here are the ones saved
        ' back there.
        MyVERSIONE.Locate(1)
        verA.Value = MyVERSIONE.VER_A
        verB.Value = MyVERSIONE.VER_B
        verC.Value = MyVERSIONE.VER_C
        verD.Value = MyVERSIONE.VER_D

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click

        Dim xEstensione As String = ""

        Dim xFiltro As String = ""

        Dim xFile As String

        Dim xTipo As String = ""

        ' Type "B" and extension ".EXE" are stored alongside the file bytes, together with the
        ' fixed name "TALSATIX".
        xTipo = "B"
        xEstensione = ".EXE"
        xFiltro = "Applicazione|*.exe"

        OpenFileDialog1.Filter = xFiltro

        OpenFileDialog1.Title = "Seleziona il file dell'ultima versione del programma"

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                xFile = OpenFileDialog1.FileName
                ' The old row for this ID is replaced in the same transaction as the insert, so
                ' one stored file is left per ID.
                ' This call reports its own database errors, so the version boxes below are filled
                ' even when the save failed.
                InserisciFile(xFile, "TALSATIX", txtID.Text, xTipo, xEstensione)
                If IO.File.Exists(xFile) Then
                    Dim verArray() As String =
                        FileVersionInfo.GetVersionInfo(xFile).FileVersion.Split(" ")(0).ToString.Split(".")
                    verA.Value = CInt(verArray(0))
                    verB.Value = CInt(verArray(1))
                    verC.Value = CInt(verArray(2))
                    verD.Value = CInt(verArray(3))
                End If
            Catch ex As Exception
                MsgBox("Errore nell'apertura del file", MsgBoxStyle.Critical, xApplicationName)
            End Try
        End If


    End Sub

    Public Sub InserisciFile(ByVal vFile As String, ByVal vNomeModello As String, ByVal vId As String, ByVal vTipo As String, ByVal vEstensione As String)

        Dim bArray() As Byte

        ' The whole file is read before the Try, so a read failure goes up to the caller's Catch
        ' and no database work starts.
        bArray = IO.File.ReadAllBytes(vFile)

        Dim cmd As New SqlClient.SqlCommand
        Dim tr As SqlClient.SqlTransaction = Nothing

        cmd.Connection = Connection

        Try
            Connection.Open()
            ' The DELETE and INSERT run as one command inside this transaction, so an insert
            ' failure leaves no commit.
            tr = Connection.BeginTransaction()
            cmd.Transaction = tr
            cmd.CommandText =
                "DELETE FROM FILESTORAGE WHERE id=@id; INSERT INTO FILESTORAGE(id, nome_file, contenuto, tipo, estensione)VALUES(@id, @filename, @content, @tipo, @estensione)"
            cmd.Parameters.Add(New SqlClient.SqlParameter("@id", vId))
            cmd.Parameters.Add(New SqlClient.SqlParameter("@filename", vNomeModello))
            cmd.Parameters.Add(New SqlClient.SqlParameter("@content", bArray))
            cmd.Parameters.Add(New SqlClient.SqlParameter("@tipo", vTipo))
            cmd.Parameters.Add(New SqlClient.SqlParameter("@estensione", vEstensione))
            cmd.ExecuteNonQuery()
            tr.Commit()
            Connection.Close()
            MsgBox("Saved")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' If the commit never happened, the transaction is disposed without committing.
            If tr IsNot Nothing Then tr.Dispose()
            Connection.Close()
            cmd.Dispose()
        End Try

    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click

        Dim MyVERSIONE As New clsVERSIONE

        MyVERSIONE.Locate(1)
        MyVERSIONE.VER_A = verA.Value
        MyVERSIONE.VER_B = verB.Value
        MyVERSIONE.VER_C = verC.Value
        MyVERSIONE.VER_D = verD.Value
        MyVERSIONE.Registra()

        ' Tag tells whoever shows this form which button closed it.
        Me.Tag = "C"
        Me.Hide()
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click

        Me.Tag = "A"
        Me.Hide()

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Single quotes in the ID are doubled so the text stays inside the N'...' literal. The
        ' message is shown whether or not a row matched.
        EseguiSql("DELETE FROM FILESTORAGE WHERE ID=N'" & txtID.Text.Replace("'", "''") & "'")
        MsgBox("File eliminato dal data storage", MsgBoxStyle.Critical, cApplicationName)

    End Sub


End Class

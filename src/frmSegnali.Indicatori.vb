' Lets the user enter the figures behind a set of internal and external crisis indicators for one
' record, colours each indicator panel dark green or dark red by threshold rules, and then saves
' or exports the figures. Setting ID_FASCICOLO loads the stored figures through clsD_CRISI into
' the editors. Their EditValueChanged handlers recompute the colour of the affected panel unless
' cEdit is True. Saving copies the figures back to clsD_CRISI with one Boolean per panel derived
' from its colour. The demo export copies a template workbook and writes the same figures plus 1/0
' panel flags into its cells. The panel colours are the only carrier of indicator results, so they
' must be current before RegistraDati or the report generator reads them.
Partial Public Class frmSegnali
    Inherits DevExpress.XtraEditors.XtraForm

    Dim cDataTable As New DataTable

    ''' <summary>
    ''' The record id must be stored before Recuperadati runs, because loading here and saving in
    ''' RegistraDati both locate the record by cIdFascicolo.
    ''' </summary>
    Public WriteOnly Property ID_FASCICOLO As Long
        Set(value As Long)
            cIdFascicolo = value
            Recuperadati()
            AggiornaDati()
        End Set
    End Property

    ''' <summary>
    ''' While True, every EditValueChanged handler returns at once, so editors can be filled without
    ''' recomputing the indicator colours.
    ''' </summary>
    Dim cEdit As Boolean = False

    Public Sub New()

        ' Chiamata richiesta dalla finestra di progettazione.
        InitializeComponent()

        ' A demo licence disables the whole command panel; otherwise a locked record disables only
        ' saving and leaves the other commands usable.
        If xAppLicenzaDemo = True Then
            PannelloComandi.Enabled = False
        Else
            If xAziFascicoloBloccato = True Then
                cmdSalva.Enabled = False
            End If
        End If

    End Sub

    Private Sub cmdSalva_Click(sender As Object, e As EventArgs) Handles cmdSalva.Click
        ' In demo mode the user chooses between exporting the figures to Excel and saving them,
        ' with No (save) as the default button; either way the form closes afterwards.
        If xAppLicenzaDemo = True Then
            If MsgBox("Modalità DEMO" & vbCrLf & "Vuoi esportare i dati inseriti?" _
                      , MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, xApplicationName) = vbYes Then
                EsportaDati()
                Me.Close()
            Else
                RegistraDati()
                Me.Close()
            End If
        Else
            RegistraDati()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Fills an existing copy of the report template and saves it back to the same path: sheet 0
    ''' gets the internal indicators, sheet 1 the first three external ones and sheet 2 the
    ''' remaining six. Each flag cell is written only when at least one of its figures is non-zero,
    ''' so for an all-zero group the template's own cell content stays. The flag is 1 only for a
    ''' panel that is exactly DarkGreen, so a panel never coloured writes 0.
    ''' </summary>
    Public Sub GeneraReportSegnaliDiCrisiDemo(ByVal vFileName As String)

        'Apre il file Excel
        ApriWorkbook(vFileName)

        'Scrive INTERNI
        xcl.VaiANumeroFoglio(0)
        'SEGNALI DI CRISI INTERNI
        xcl.ScriviNumero("C6", valB8.Value)
        xcl.ScriviNumero("C7", valC10.Value)
        If valB8.Value <> 0 Or valC10.Value <> 0 Then
            If si_1.BackColor = Color.DarkGreen Then
                xcl.ScriviNumero("C4", 1)
            Else
                xcl.ScriviNumero("C4", 0)
            End If
        End If
        xcl.ScriviNumero("C13", valB21.Value)
        xcl.ScriviNumero("C14", valC21.Value)
        If valB21.Value <> 0 Or valC21.Value <> 0 Then
            If si_2.BackColor = Color.DarkGreen Then
                xcl.ScriviNumero("C11", 1)
            Else
                xcl.ScriviNumero("C11", 0)
            End If
        End If
        xcl.ScriviNumero("C20", valB38.Value)
        xcl.ScriviNumero("C21", valC38.Value)
        xcl.ScriviNumero("C22", valE38.Value)
        xcl.ScriviNumero("C23", valF38.Value)
        If valB38.Value <> 0 Or valC38.Value <> 0 Or valE38.Value <> 0 Or valF38.Value <> 0 Then
            If si_3.BackColor = Color.DarkGreen Then
                xcl.ScriviNumero("C18", 1)
            Else
                xcl.ScriviNumero("C18", 0)
            End If
        End If

        'Scrive SEGNALIDI CRISI ESTERNI
        xcl.VaiANumeroFoglio(1)
        xcl.ScriviNumero("C8", valB50.Value)
        xcl.ScriviNumero("C9", valC50.Value)
        If valB50.Value <> 0 Or valC50.Value <> 0 Then
            If se_1.BackColor = Color.DarkGreen Then
                xcl.ScriviNumero("C6", 1)
            Else
                xcl.ScriviNumero("C6", 0)
            End If
        End If

        xcl.ScriviNumero("C15", valB51.Value)
        If valB51.Value <> 0 Then
            If se_2.BackColor = Color.DarkGreen Then
                xcl.ScriviNumero("C13", 1)
            Else
                xcl.ScriviNumero("C13", 0)
            End If
        End If

        xcl.ScriviNumero("C24", valB54.Value)
        If valB54.Value <> 0 Then
            If se_3.BackColor = Color.DarkGreen Then
                xcl.ScriviNumero("C22", 1)
            Else
                xcl.ScriviNumero("C22", 0)
            End If
        End If

        'Scrive ANDAMENTO DEL DSCR E CCNL
        xcl.VaiANumeroFoglio(2)
        xcl.ScriviNumero("D5", valB64.Value)
        xcl.ScriviNumero("D6", valC64.Value)
        xcl.ScriviNumero("D7", valD64.Value)
        xcl.ScriviNumero("D8", valE64.Value)

        ' On this sheet each flag depends on a single figure: C64 drives C6, D64 drives C7 and E64
        ' drives C8, while B64 never triggers a flag write.
        If valC64.Value <> 0 Then
            If se_4.BackColor = Color.DarkGreen Then
                xcl.ScriviNumero("C6", 1)
            Else
                xcl.ScriviNumero("C6", 0)
            End If
        End If

        If valD64.Value <> 0 Then
            If se_5.BackColor = Color.DarkGreen Then
                xcl.ScriviNumero("C7", 1)
            Else
                xcl.ScriviNumero("C7", 0)
            End If
        End If

        If valE64.Value <> 0 Then
            If se_6.BackColor = Color.DarkGreen Then
                xcl.ScriviNumero("C8", 1)
            Else
                xcl.ScriviNumero("C8", 0)
            End If
        End If

        'Scrive ANDAMENTO DEL DSCR E CCNL
        xcl.ScriviNumero("D16", valB75.Value)
        xcl.ScriviNumero("D17", valC75.Value)
        xcl.ScriviNumero("D18", valD75.Value)

        ' No sheet switch precedes this block, so the row-75 figures and their flags land lower on
        ' the same sheet 2, in D16–D18 and C16–C18.
        If valB75.Value <> 0 Then
            If se_7.BackColor = Color.DarkGreen Then
                xcl.ScriviNumero("C16", 1)
            Else
                xcl.ScriviNumero("C16", 0)
            End If
        End If

        If valC75.Value <> 0 Then
            If se_8.BackColor = Color.DarkGreen Then
                xcl.ScriviNumero("C17", 1)
            Else
                xcl.ScriviNumero("C17", 0)
            End If
        End If

        If valD75.Value <> 0 Then
            If se_9.BackColor = Color.DarkGreen Then
                xcl.ScriviNumero("C18", 1)
            Else
                xcl.ScriviNumero("C18", 0)
            End If
        End If

        xcl.VaiANumeroFoglio(0)

        'Salva il file Excel
        SalvaWorkbook(vFileName)
        xWorkBook = Nothing
    End Sub

    ''' <summary>
    ''' Asks for a destination and copies the REP_SDC.xlsx template from the application folder
    ''' there. It then fills the copy and opens the result; any exception in these steps ends in one
    ''' generic error message.
    ''' </summary>
    Public Sub EsportaDati()


        Dim vMyFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        SaveFileDialog1.InitialDirectory = xAppUserDocument
        SaveFileDialog1.FileName = "REPORT SEGNALI DI CRISI.xlsx"
        SaveFileDialog1.Filter = "File excel|*.xlsx"
        SaveFileDialog1.Title = "Esporta dati"

        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                Dim xNomeFileDestinazione = SaveFileDialog1.FileName
                Dim xNomeFileOrigine = Application.StartupPath & "\REP_SDC.xlsx"
                ' File.Copy without the overwrite argument throws when the destination exists, so
                ' a file already at the chosen path is deleted first.
                If System.IO.File.Exists(xNomeFileDestinazione) = True Then
                    System.IO.File.Delete(xNomeFileDestinazione)
                End If
                ' The template is copied first because the report generator opens and saves the
                ' workbook at the path it receives, which leaves REP_SDC.xlsx itself unchanged.
                System.IO.File.Copy(xNomeFileOrigine, xNomeFileDestinazione)

                GeneraReportSegnaliDiCrisiDemo(SaveFileDialog1.FileName)

                ApriFile(SaveFileDialog1.FileName)

            Catch ex As Exception
                MsgBox("Errore nella registrazione del file", MsgBoxStyle.Critical, xApplicationName)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Writes the editor figures and one flag per panel to the record located by cIdFascicolo, then
    ''' persists it with Registra. A flag is False only when the panel is exactly DarkRed, so a
    ''' panel that was never coloured is stored as True, whereas the report writes 0 for it.
    ''' </summary>
    Sub RegistraDati()

        Dim cTable As New clsD_CRISI

        cTable.LocateVersione(cIdFascicolo)

        cTable.B8 = valB8.Value
        cTable.C10 = valC10.Value
        If si_1.BackColor = Color.DarkRed Then
            cTable.SCI_1 = False
        Else
            cTable.SCI_1 = True
        End If

        cTable.B21 = valB21.Value
        cTable.C21 = valC21.Value
        If si_2.BackColor = Color.DarkRed Then
            cTable.SCI_2 = False
        Else
            cTable.SCI_2 = True
        End If

        cTable.B38 = valB38.Value
        cTable.C38 = valC38.Value
        cTable.E38 = valE38.Value
        cTable.F38 = valF38.Value
        If si_3.BackColor = Color.DarkRed Then
            cTable.SCI_3 = False
        Else
            cTable.SCI_3 = True
        End If

        cTable.B50 = valB50.Value
        cTable.C50 = valC50.Value
        If se_1.BackColor = Color.DarkRed Then
            cTable.SCE_1 = False
        Else
            cTable.SCE_1 = True
        End If

        cTable.B51 = valB51.Value
        If se_2.BackColor = Color.DarkRed Then
            cTable.SCE_2 = False
        Else
            cTable.SCE_2 = True
        End If

        cTable.B54 = valB54.Value
        If se_3.BackColor = Color.DarkRed Then
            cTable.SCE_3 = False
        Else
            cTable.SCE_3 = True
        End If

        ' D64 is stored as shown in its editor, which the B64 handler fills with 10 % of B64.
        cTable.B64 = valB64.Value
        cTable.C64 = valC64.Value
        cTable.D64 = valD64.Value
        cTable.E64 = valE64.Value
        If se_4.BackColor = Color.DarkRed Then
            cTable.SCE_4 = False
        Else
            cTable.SCE_4 = True
        End If

        If se_5.BackColor = Color.DarkRed Then
            cTable.SCE_5 = False
        Else
            cTable.SCE_5 = True
        End If

        If se_6.BackColor = Color.DarkRed Then
            cTable.SCE_6 = False
        Else
            cTable.SCE_6 = True
        End If

        cTable.B75 = valB75.Value
        cTable.C75 = valC75.Value
        cTable.D75 = valD75.Value
        If se_7.BackColor = Color.DarkRed Then
            cTable.SCE_7 = False
        Else
            cTable.SCE_7 = True
        End If

        If se_8.BackColor = Color.DarkRed Then
            cTable.SCE_8 = False
        Else
            cTable.SCE_8 = True
        End If

        If se_9.BackColor = Color.DarkRed Then
            cTable.SCE_9 = False
        Else
            cTable.SCE_9 = True
        End If

        cTable.Registra()

    End Sub

    ''' <summary>
    ''' Loads only the figures, not the stored SCI/SCE flags. The panel colours come from the
    ''' value-change handlers, which react to these assignments only while cEdit is False and only
    ''' for editors whose value changes.
    ''' </summary>
    Public Sub Recuperadati()
        Dim cTable As New clsD_CRISI

        cTable.LocateVersione(cIdFascicolo)

        valB8.Value = cTable.B8
        valC10.Value = cTable.C10
        valB21.Value = cTable.B21
        valC21.Value = cTable.C21
        valB38.Value = cTable.B38
        valC38.Value = cTable.C38
        valE38.Value = cTable.E38
        valF38.Value = cTable.F38
        valB50.Value = cTable.B50
        valC50.Value = cTable.C50
        valB51.Value = cTable.B51
        valB54.Value = cTable.B54
        ' valB64 is assigned before valD64, so the 10 % of B64 that its handler derives into D64
        ' is then overwritten by the stored D64.
        valB64.Value = cTable.B64
        valC64.Value = cTable.C64
        valD64.Value = cTable.D64
        valE64.Value = cTable.E64
        valB75.Value = cTable.B75
        valC75.Value = cTable.C75
        valD75.Value = cTable.D75

    End Sub

    ''' <summary>
    ''' Green when 51 % of B8 covers C10. B8 = 200 gives 102, so C10 = 100 is green and C10 = 110 is
    ''' red; with B8 = 0 only a C10 of zero or less stays green.
    ''' </summary>
    Public Sub Interni1()
        If (((valB8.Value / 100) * 51) >= valC10.Value) = True Then
            si_1.BackColor = Color.DarkGreen
        Else
            si_1.BackColor = Color.DarkRed
        End If
    End Sub

    Private Sub valB8_EditValueChanged(sender As Object, e As EventArgs) Handles valB8.EditValueChanged
        If cEdit = True Then Return
        Interni1()
    End Sub

    Private Sub valC10_EditValueChanged(sender As Object, e As EventArgs) Handles valC10.EditValueChanged
        If cEdit = True Then Return
        Interni1()
    End Sub

    Private Sub valB21_EditValueChanged(sender As Object, e As EventArgs) Handles valB21.EditValueChanged
        If cEdit = True Then Return
        Interni2()
    End Sub

    Private Sub valC21_EditValueChanged(sender As Object, e As EventArgs) Handles valC21.EditValueChanged
        If cEdit = True Then Return
        Interni2()
    End Sub

    ''' <summary>
    ''' Green when B21 is at least C21; equal values such as 50 and 50 count as green.
    ''' </summary>
    Public Sub Interni2()
        If (valB21.Value >= valC21.Value) = True Then
            si_2.BackColor = Color.DarkGreen
        Else
            si_2.BackColor = Color.DarkRed
        End If
    End Sub

    ''' <summary>
    ''' B38 takes no part in the Interni3 rule, so changing it only re-evaluates the same result.
    ''' </summary>
    Private Sub valB38_EditValueChanged(sender As Object, e As EventArgs) Handles valB38.EditValueChanged
        If cEdit = True Then Return
        Interni3()
    End Sub

    Private Sub valC38_EditValueChanged(sender As Object, e As EventArgs) Handles valC38.EditValueChanged
        If cEdit = True Then Return
        Interni3()
    End Sub

    Private Sub valE38_EditValueChanged(sender As Object, e As EventArgs) Handles valE38.EditValueChanged
        If cEdit = True Then Return
        Interni3()
    End Sub

    Private Sub valF38_EditValueChanged(sender As Object, e As EventArgs) Handles valF38.EditValueChanged
        If cEdit = True Then Return
        Interni3()
    End Sub

    ''' <summary>
    ''' Green when C38, E38 and F38 are all zero. Otherwise green only if F38 is zero and E38 is
    ''' strictly below 5 % of C38. With C38 = 1000 the limit is 50, so E38 = 40 with F38 = 0 is
    ''' green, while E38 = 50 or any non-zero F38 is red.
    ''' </summary>
    Public Sub Interni3()
        If valC38.Value = 0 And valE38.Value = 0 And valF38.Value = 0 Then
            si_3.BackColor = Color.DarkGreen
        Else
            Dim vCalcolo As Decimal = (valC38.Value / 100) * 5

            If valF38.Value = 0 And valE38.Value < vCalcolo Then
                si_3.BackColor = Color.DarkGreen
            Else
                si_3.BackColor = Color.DarkRed
            End If
        End If
    End Sub

    Private Sub valB50_EditValueChanged(sender As Object, e As EventArgs) Handles valB50.EditValueChanged
        If cEdit = True Then Return
        Esterni1()

    End Sub

    ''' <summary>
    ''' Green when both figures are zero or when B50 is strictly below 30 % of C50. With C50 = 1000
    ''' the limit is 300, so B50 = 299 is green and B50 = 300 is red; with C50 = 0 any positive B50
    ''' is red.
    ''' </summary>
    Public Sub Esterni1()
        Dim vCalcolo As Decimal = (valC50.Value / 100) * 30
        If valB50.Value = 0 And valC50.Value = 0 Then
            se_1.BackColor = Color.DarkGreen
        Else
            If valB50.Value < vCalcolo Then
                se_1.BackColor = Color.DarkGreen
            Else
                se_1.BackColor = Color.DarkRed
            End If
        End If
    End Sub

    Private Sub valC50_EditValueChanged(sender As Object, e As EventArgs) Handles valC50.EditValueChanged
        If cEdit = True Then Return
        Esterni1()
    End Sub

    Private Sub valB51_EditValueChanged(sender As Object, e As EventArgs) Handles valB51.EditValueChanged
        If cEdit = True Then Return
        Esterni2()
    End Sub

    ''' <summary>
    ''' Strict limit: B51 = 4999 is green and 5000 is red.
    ''' </summary>
    Public Sub Esterni2()
        If valB51.Value < 5000 Then
            se_2.BackColor = Color.DarkGreen
        Else
            se_2.BackColor = Color.DarkRed
        End If
    End Sub

    Private Sub valB54_EditValueChanged(sender As Object, e As EventArgs) Handles valB54.EditValueChanged
        If cEdit = True Then Return
        Esterni3()
    End Sub

    ''' <summary>
    ''' Same strict 5000 limit as Esterni2, applied to B54.
    ''' </summary>
    Public Sub Esterni3()
        If valB54.Value < 5000 Then
            se_3.BackColor = Color.DarkGreen
        Else
            se_3.BackColor = Color.DarkRed
        End If
    End Sub

    Private Sub valB64_EditValueChanged(sender As Object, e As EventArgs) Handles valB64.EditValueChanged
        If cEdit = True Then Return
        ' D64 is derived here as 10 % of B64 (B64 = 60000 gives 6000) before Esterni5 reads it.
        ' se_4 is not re-evaluated because it depends on C64 alone.
        valD64.Value = (valB64.Value / 100) * 10
        Esterni5()
    End Sub

    Public Sub Esterni4()
        If valC64.Value < 5000 Then
            se_4.BackColor = Color.DarkGreen
        Else
            se_4.BackColor = Color.DarkRed
        End If
    End Sub


    ''' <summary>
    ''' Green when B64 and C64 are both zero; otherwise C64 must be at most 5000 and strictly below
    ''' D64. With B64 = 60000 (D64 = 6000), C64 = 5000 is green and 5001 is red. With B64 = 30000
    ''' (D64 = 3000), C64 = 3500 is red even though it is under 5000.
    ''' </summary>
    Public Sub Esterni5()
        If valB64.Value = 0 And valC64.Value = 0 Then
            se_5.BackColor = Color.DarkGreen
        Else
            If valC64.Value <= 5000 And valC64.Value < valD64.Value Then
                se_5.BackColor = Color.DarkGreen
            Else
                se_5.BackColor = Color.DarkRed
            End If
        End If
    End Sub

    ''' <summary>
    ''' Inclusive limit, unlike the strict 5000 ones: E64 = 20000 is still green and 20001 is red.
    ''' </summary>
    Public Sub Esterni6()
        If valE64.Value <= 20000 Then
            se_6.BackColor = Color.DarkGreen
        Else
            se_6.BackColor = Color.DarkRed
        End If
    End Sub

    ''' <summary>
    ''' C64 feeds two panels, se_4 through its strict 5000 limit and se_5 through the comparison
    ''' with D64, so both are recomputed.
    ''' </summary>
    Private Sub valC64_EditValueChanged(sender As Object, e As EventArgs) Handles valC64.EditValueChanged
        If cEdit = True Then Return
        Esterni4()
        Esterni5()
    End Sub

    Private Sub valE64_EditValueChanged(sender As Object, e As EventArgs) Handles valE64.EditValueChanged
        If cEdit = True Then Return
        Esterni6()
    End Sub

    Private Sub valB75_EditValueChanged(sender As Object, e As EventArgs) Handles valB75.EditValueChanged
        If cEdit = True Then Return
        Esterni7()
    End Sub

    ''' <summary>
    ''' Inclusive limit: B75 = 100000 is green and 100001 is red.
    ''' </summary>
    Public Sub Esterni7()
        If valB75.Value <= 100000 Then
            se_7.BackColor = Color.DarkGreen
        Else
            se_7.BackColor = Color.DarkRed
        End If
    End Sub

    Private Sub valC75_EditValueChanged(sender As Object, e As EventArgs) Handles valC75.EditValueChanged
        If cEdit = True Then Return
        Esterni8()
    End Sub

    ''' <summary>
    ''' Inclusive limit: C75 = 200000 is green and 200001 is red.
    ''' </summary>
    Public Sub Esterni8()
        If valC75.Value <= 200000 Then
            se_8.BackColor = Color.DarkGreen
        Else
            se_8.BackColor = Color.DarkRed
        End If
    End Sub

    Private Sub valD75_EditValueChanged(sender As Object, e As EventArgs) Handles valD75.EditValueChanged
        If cEdit = True Then Return
        Esterni9()
    End Sub

    ''' <summary>
    ''' Inclusive limit: D75 = 500000 is green and 500001 is red.
    ''' </summary>
    Public Sub Esterni9()
        If valD75.Value <= 500000 Then
            se_9.BackColor = Color.DarkGreen
        Else
            se_9.BackColor = Color.DarkRed
        End If
    End Sub

End Class

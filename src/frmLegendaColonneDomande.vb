''' <summary>
''' The meaning of the columns of the questions grid and of the attachments grid of frmCliDomande.
''' </summary>
Public Class frmLegendaColonneDomande

    Public Sub New()
        InitializeComponent()
        ' The text is fixed here and nothing reads the grid captions. A column added to or renamed
        ' in those grids needs its line changed by hand.
        txtLegenda.Text = "ORDINE: Posizione della domanda nel gruppo" & vbCrLf &
            "DESCRIZIONE: Testo della domanda" & vbCrLf &
            "SI: Risposta SI" & vbCrLf &
            "NO: Risposta NO" & vbCrLf &
            "n/a: Risposta non applicabile" & vbCrLf &
            "V: Domanda validata (risposta non richiesta, risposta SI a una domanda richiesta, oppure intervento esterno completato)" & vbCrLf &
            "IF: Intervento esterno richiesto (risposta SI alla domanda di approfondimento)" & vbCrLf &
            "C: Intervento esterno completato dal professionista" & vbCrLf &
            vbCrLf &
            "Elenco allegati" & vbCrLf &
            "SC: Allegato scaduto" & vbCrLf &
            "SCADENZA: Data di scadenza dell'allegato" & vbCrLf &
            "PREAVVISO: Data da cui viene segnalata la scadenza"
    End Sub

    Private Sub cmdChiudi_Click(sender As Object, e As EventArgs) Handles cmdChiudi.Click
        ' The form is closed because the caller reads nothing back from it.
        Me.Close()
    End Sub

End Class

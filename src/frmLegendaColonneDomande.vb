''' <summary>
''' The meaning of the columns of the questions grid and of the attachments grid of frmCliDomande.
''' </summary>
Public Class frmLegendaColonneDomande

    Public Sub New()
        InitializeComponent()
        txtLegenda.Text = "ORDINE" & vbTab & "Posizione della domanda nel gruppo" & vbCrLf &
            "DESCRIZIONE" & vbTab & "Testo della domanda" & vbCrLf &
            "SI" & vbTab & "Risposta SI" & vbCrLf &
            "NO" & vbTab & "Risposta NO" & vbCrLf &
            "n/a" & vbTab & "Risposta non applicabile" & vbCrLf &
            "V" & vbTab & "Domanda validata: risposta non richiesta, risposta SI a una domanda richiesta, oppure intervento esterno completato" & vbCrLf &
            "IF" & vbTab & "Intervento esterno richiesto: risposta SI alla domanda di approfondimento" & vbCrLf &
            "C" & vbTab & "Intervento esterno completato dal professionista" & vbCrLf &
            vbCrLf &
            "Elenco allegati" & vbCrLf &
            "SC" & vbTab & "Allegato scaduto" & vbCrLf &
            "SCADENZA" & vbTab & "Data di scadenza dell'allegato" & vbCrLf &
            "PREAVVISO" & vbTab & "Data da cui viene segnalata la scadenza"
    End Sub

    Private Sub cmdChiudi_Click(sender As Object, e As EventArgs) Handles cmdChiudi.Click
        Me.Close()
    End Sub

End Class

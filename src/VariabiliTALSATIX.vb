''' <summary>
''' Holds state as module fields shared across the project, grouped by the headings beside them.
''' Fields without initializers take their type defaults, so xAziIdFascicolo starts at 0,
''' xAziFascicoloBloccato starts False and xVersione starts as Nothing.
''' </summary>
Module VariabiliTALSATIX

    ' Sezione
    Public fAggiornaGruppo As Boolean = False
    Public fIdGruppo As Long = 0
    Public fAggiornaSezione As Boolean = False
    Public fIdSezione As Long = 0
    Public fAggiornaSezioni As Boolean = False

    ' Sezioni Azienda
    Public fAziSelezionaSezione As Boolean
    Public xAziIdFascicolo As Long
    Public xAziAnnoFascicolo As Short
    Public xAziFascicoloBloccato As Boolean

    ' Sezioni Azienda
    Public xAziTipologiaAzienda As Short = 0

    ' Versione utente
    Public xVersione As clsD_VERSIONI
    Public xVersioneInizializzato As Boolean = False

    ' Allegati
    Public xAllegatiCloud As Boolean = False
    Public xPercorsoAllegatiLocali As String = ""

End Module

' Designer-managed part of a DevExpress form: it declares the form's controls, a component
' container that Dispose releases, and one private Long field.
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSegnali
    Inherits DevExpress.XtraEditors.XtraForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only release the container when called from Dispose rather than a finalizer, and skip it
        ' when the designer never created one.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call must run in both cases so the form's own window and child controls are
        ' released too.
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this partial class handle these controls' events through Handles
    ''' clauses, and reassigning a field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents valB75 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents valD75 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents valC75 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents se_9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents se_8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents se_7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PannelloComandi As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdAggiungi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAggiorna As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmElimina As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridFascicoli As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewFascicoli As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Starts at 0, the Long default, until code assigns it; being Private, only frmSegnali members
    ''' can read or change it.
    ''' </summary>
    Private cIdFascicolo As Long

End Class

Partial Class frmEditDebito
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents valA_H_STIMA_AP As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents valA_H_STIMA_AC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents valA_TOTALE_AP As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents valA_TOTALE_AC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents valB_C_IMPOSTE_AP As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents valB_C_IMPOSTE_AC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents valB_B_INVESTIMENTI_AP As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents valB_B_INVESTIMENTI_AC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblAnnoInCorso2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAnnoPrecedente2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents valB_A_MOL_AP As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents valB_A_MOL_AC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents valB_TOTALE_AP As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents valB_TOTALE_AC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sngRAPPORTO_AC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSalva As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents sngRAPPORTO_AP As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents TimerA As System.Windows.Forms.Timer
    Friend WithEvents TimerB As System.Windows.Forms.Timer
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPercorso As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblClassificazione As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PannelloComandi As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdAggiungi As DevExpress.XtraEditors.SimpleButton
End Class

Partial Class frmEditDebito
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents valA_A_1_AC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblAnnoInCorso As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAnnoPrecedente As DevExpress.XtraEditors.LabelControl
    Friend WithEvents valA_A_1_AP As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents valA_A_2_AP As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents valA_A_2_AC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents valA_A_3_SCADUTI_AP As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents valA_A_3_SCADUTI_AC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents valA_A_3_ISCRITTI_AP As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents valA_A_3_ISCRITTI_AC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents valA_A_4_ISCRITTI_AP As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents valA_A_4_ISCRITTI_AC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents valA_A_4_SCADUTI_AP As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents valA_A_4_SCADUTI_AC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents valA_B_DEBITO_AP As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents valA_B_DEBITO_AC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents valA_C_CREDITO_AP As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents valA_C_CREDITO_AC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents valA_D_RATE_AP As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents valA_D_RATE_AC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents valA_E_INVESTIMENTI_AP As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents valA_E_INVESTIMENTI_AC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents valA_F_RISORSE_AP As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents valA_F_RISORSE_AC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents valA_G_FINANZIARIE_AP As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents valA_G_FINANZIARIE_AC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
End Class

Partial Class frmEditDebito
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditDebito))
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.valA_A_1_AC = New DevExpress.XtraEditors.CalcEdit()
        Me.lblAnnoInCorso = New DevExpress.XtraEditors.LabelControl()
        Me.lblAnnoPrecedente = New DevExpress.XtraEditors.LabelControl()
        Me.valA_A_1_AP = New DevExpress.XtraEditors.CalcEdit()
        Me.valA_A_2_AP = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.valA_A_2_AC = New DevExpress.XtraEditors.CalcEdit()
        Me.valA_A_3_SCADUTI_AP = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.valA_A_3_SCADUTI_AC = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.valA_A_3_ISCRITTI_AP = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.valA_A_3_ISCRITTI_AC = New DevExpress.XtraEditors.CalcEdit()
        Me.valA_A_4_ISCRITTI_AP = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.valA_A_4_ISCRITTI_AC = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.valA_A_4_SCADUTI_AP = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.valA_A_4_SCADUTI_AC = New DevExpress.XtraEditors.CalcEdit()
        Me.valA_B_DEBITO_AP = New DevExpress.XtraEditors.CalcEdit()
        Me.valA_B_DEBITO_AC = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.valA_C_CREDITO_AP = New DevExpress.XtraEditors.CalcEdit()
        Me.valA_C_CREDITO_AC = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.valA_D_RATE_AP = New DevExpress.XtraEditors.CalcEdit()
        Me.valA_D_RATE_AC = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.valA_E_INVESTIMENTI_AP = New DevExpress.XtraEditors.CalcEdit()
        Me.valA_E_INVESTIMENTI_AC = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.valA_F_RISORSE_AP = New DevExpress.XtraEditors.CalcEdit()
        Me.valA_F_RISORSE_AC = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.valA_G_FINANZIARIE_AP = New DevExpress.XtraEditors.CalcEdit()
        Me.valA_G_FINANZIARIE_AC = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.valA_H_STIMA_AP = New DevExpress.XtraEditors.CalcEdit()
        Me.valA_H_STIMA_AC = New DevExpress.XtraEditors.CalcEdit()
        Me.valA_TOTALE_AP = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.valA_TOTALE_AC = New DevExpress.XtraEditors.CalcEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.valB_TOTALE_AP = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.valB_TOTALE_AC = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.valB_C_IMPOSTE_AP = New DevExpress.XtraEditors.CalcEdit()
        Me.valB_C_IMPOSTE_AC = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.valB_B_INVESTIMENTI_AP = New DevExpress.XtraEditors.CalcEdit()
        Me.valB_B_INVESTIMENTI_AC = New DevExpress.XtraEditors.CalcEdit()
        Me.lblAnnoInCorso2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblAnnoPrecedente2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.valB_A_MOL_AP = New DevExpress.XtraEditors.CalcEdit()
        Me.valB_A_MOL_AC = New DevExpress.XtraEditors.CalcEdit()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblPercorso = New DevExpress.XtraEditors.LabelControl()
        Me.lblClassificazione = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.PannelloComandi = New DevExpress.XtraEditors.PanelControl()
        Me.cmdAggiungi = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdAggiorna = New DevExpress.XtraEditors.SimpleButton()
        Me.cmElimina = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridFascicoli = New DevExpress.XtraGrid.GridControl()
        Me.GridViewFascicoli = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.sngRAPPORTO_AC = New DevExpress.XtraEditors.CalcEdit()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSalva = New DevExpress.XtraEditors.SimpleButton()
        Me.sngRAPPORTO_AP = New DevExpress.XtraEditors.CalcEdit()
        Me.TimerA = New System.Windows.Forms.Timer(Me.components)
        Me.TimerB = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        CType(Me.valA_A_1_AC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_A_1_AP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_A_2_AP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_A_2_AC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_A_3_SCADUTI_AP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_A_3_SCADUTI_AC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_A_3_ISCRITTI_AP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_A_3_ISCRITTI_AC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_A_4_ISCRITTI_AP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_A_4_ISCRITTI_AC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_A_4_SCADUTI_AP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_A_4_SCADUTI_AC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_B_DEBITO_AP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_B_DEBITO_AC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_C_CREDITO_AP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_C_CREDITO_AC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_D_RATE_AP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_D_RATE_AC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_E_INVESTIMENTI_AP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_E_INVESTIMENTI_AC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_F_RISORSE_AP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_F_RISORSE_AC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_G_FINANZIARIE_AP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_G_FINANZIARIE_AC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_H_STIMA_AP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_H_STIMA_AC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_TOTALE_AP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valA_TOTALE_AC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.valB_TOTALE_AP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valB_TOTALE_AC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valB_C_IMPOSTE_AP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valB_C_IMPOSTE_AC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valB_B_INVESTIMENTI_AP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valB_B_INVESTIMENTI_AC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valB_A_MOL_AP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valB_A_MOL_AC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.PannelloComandi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PannelloComandi.SuspendLayout()
        CType(Me.GridFascicoli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewFascicoli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sngRAPPORTO_AC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sngRAPPORTO_AP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(19, 15)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(313, 17)
        Me.LabelControl6.TabIndex = 120
        Me.LabelControl6.Text = "a) Debito scaduto (di cui relativo ad iscrizioni a ruolo)"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(148, 38)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(91, 17)
        Me.LabelControl4.TabIndex = 303
        Me.LabelControl4.Text = "1) Commerciale"
        '
        'valA_A_1_AC
        '
        Me.valA_A_1_AC.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_A_1_AC.EnterMoveNextControl = True
        Me.valA_A_1_AC.Location = New System.Drawing.Point(414, 39)
        Me.valA_A_1_AC.Name = "valA_A_1_AC"
        Me.valA_A_1_AC.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_A_1_AC.Properties.Appearance.Options.UseFont = True
        Me.valA_A_1_AC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_A_1_AC.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_A_1_AC.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_A_1_AC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_A_1_AC.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_A_1_AC.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_A_1_AC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_A_1_AC.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_A_1_AC.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_A_1_AC.Properties.NullText = "0"
        Me.valA_A_1_AC.Size = New System.Drawing.Size(121, 22)
        Me.valA_A_1_AC.TabIndex = 302
        '
        'lblAnnoInCorso
        '
        Me.lblAnnoInCorso.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblAnnoInCorso.Appearance.Options.UseFont = True
        Me.lblAnnoInCorso.Appearance.Options.UseTextOptions = True
        Me.lblAnnoInCorso.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblAnnoInCorso.Location = New System.Drawing.Point(443, 18)
        Me.lblAnnoInCorso.Name = "lblAnnoInCorso"
        Me.lblAnnoInCorso.Size = New System.Drawing.Size(92, 15)
        Me.lblAnnoInCorso.TabIndex = 304
        Me.lblAnnoInCorso.Text = "ANNO IN CORSO"
        '
        'lblAnnoPrecedente
        '
        Me.lblAnnoPrecedente.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblAnnoPrecedente.Appearance.Options.UseFont = True
        Me.lblAnnoPrecedente.Appearance.Options.UseTextOptions = True
        Me.lblAnnoPrecedente.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblAnnoPrecedente.Location = New System.Drawing.Point(555, 18)
        Me.lblAnnoPrecedente.Name = "lblAnnoPrecedente"
        Me.lblAnnoPrecedente.Size = New System.Drawing.Size(107, 15)
        Me.lblAnnoPrecedente.TabIndex = 306
        Me.lblAnnoPrecedente.Text = "ANNO PRECEDENTE"
        '
        'valA_A_1_AP
        '
        Me.valA_A_1_AP.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_A_1_AP.EnterMoveNextControl = True
        Me.valA_A_1_AP.Location = New System.Drawing.Point(541, 39)
        Me.valA_A_1_AP.Name = "valA_A_1_AP"
        Me.valA_A_1_AP.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.valA_A_1_AP.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_A_1_AP.Properties.Appearance.Options.UseBackColor = True
        Me.valA_A_1_AP.Properties.Appearance.Options.UseFont = True
        Me.valA_A_1_AP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_A_1_AP.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_A_1_AP.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_A_1_AP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_A_1_AP.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_A_1_AP.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_A_1_AP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_A_1_AP.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_A_1_AP.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_A_1_AP.Properties.NullText = "0"
        Me.valA_A_1_AP.Size = New System.Drawing.Size(121, 22)
        Me.valA_A_1_AP.TabIndex = 305
        '
        'valA_A_2_AP
        '
        Me.valA_A_2_AP.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_A_2_AP.EnterMoveNextControl = True
        Me.valA_A_2_AP.Location = New System.Drawing.Point(541, 67)
        Me.valA_A_2_AP.Name = "valA_A_2_AP"
        Me.valA_A_2_AP.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.valA_A_2_AP.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_A_2_AP.Properties.Appearance.Options.UseBackColor = True
        Me.valA_A_2_AP.Properties.Appearance.Options.UseFont = True
        Me.valA_A_2_AP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_A_2_AP.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_A_2_AP.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_A_2_AP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_A_2_AP.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_A_2_AP.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_A_2_AP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_A_2_AP.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_A_2_AP.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_A_2_AP.Properties.NullText = "0"
        Me.valA_A_2_AP.Size = New System.Drawing.Size(121, 22)
        Me.valA_A_2_AP.TabIndex = 309
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(148, 66)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(77, 17)
        Me.LabelControl1.TabIndex = 308
        Me.LabelControl1.Text = "2) Finanziario"
        '
        'valA_A_2_AC
        '
        Me.valA_A_2_AC.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_A_2_AC.EnterMoveNextControl = True
        Me.valA_A_2_AC.Location = New System.Drawing.Point(414, 67)
        Me.valA_A_2_AC.Name = "valA_A_2_AC"
        Me.valA_A_2_AC.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_A_2_AC.Properties.Appearance.Options.UseFont = True
        Me.valA_A_2_AC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_A_2_AC.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_A_2_AC.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_A_2_AC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_A_2_AC.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_A_2_AC.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_A_2_AC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_A_2_AC.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_A_2_AC.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_A_2_AC.Properties.NullText = "0"
        Me.valA_A_2_AC.Size = New System.Drawing.Size(121, 22)
        Me.valA_A_2_AC.TabIndex = 307
        '
        'valA_A_3_SCADUTI_AP
        '
        Me.valA_A_3_SCADUTI_AP.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_A_3_SCADUTI_AP.EnterMoveNextControl = True
        Me.valA_A_3_SCADUTI_AP.Location = New System.Drawing.Point(541, 122)
        Me.valA_A_3_SCADUTI_AP.Name = "valA_A_3_SCADUTI_AP"
        Me.valA_A_3_SCADUTI_AP.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.valA_A_3_SCADUTI_AP.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_A_3_SCADUTI_AP.Properties.Appearance.Options.UseBackColor = True
        Me.valA_A_3_SCADUTI_AP.Properties.Appearance.Options.UseFont = True
        Me.valA_A_3_SCADUTI_AP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_A_3_SCADUTI_AP.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_A_3_SCADUTI_AP.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_A_3_SCADUTI_AP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_A_3_SCADUTI_AP.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_A_3_SCADUTI_AP.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_A_3_SCADUTI_AP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_A_3_SCADUTI_AP.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_A_3_SCADUTI_AP.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_A_3_SCADUTI_AP.Properties.NullText = "0"
        Me.valA_A_3_SCADUTI_AP.Size = New System.Drawing.Size(121, 22)
        Me.valA_A_3_SCADUTI_AP.TabIndex = 312
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(188, 121)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(42, 17)
        Me.LabelControl2.TabIndex = 311
        Me.LabelControl2.Text = "Scaduti"
        '
        'valA_A_3_SCADUTI_AC
        '
        Me.valA_A_3_SCADUTI_AC.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_A_3_SCADUTI_AC.EnterMoveNextControl = True
        Me.valA_A_3_SCADUTI_AC.Location = New System.Drawing.Point(414, 122)
        Me.valA_A_3_SCADUTI_AC.Name = "valA_A_3_SCADUTI_AC"
        Me.valA_A_3_SCADUTI_AC.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_A_3_SCADUTI_AC.Properties.Appearance.Options.UseFont = True
        Me.valA_A_3_SCADUTI_AC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_A_3_SCADUTI_AC.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_A_3_SCADUTI_AC.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_A_3_SCADUTI_AC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_A_3_SCADUTI_AC.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_A_3_SCADUTI_AC.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_A_3_SCADUTI_AC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_A_3_SCADUTI_AC.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_A_3_SCADUTI_AC.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_A_3_SCADUTI_AC.Properties.NullText = "0"
        Me.valA_A_3_SCADUTI_AC.Size = New System.Drawing.Size(121, 22)
        Me.valA_A_3_SCADUTI_AC.TabIndex = 310
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(148, 98)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(99, 17)
        Me.LabelControl3.TabIndex = 313
        Me.LabelControl3.Text = "3) Debiti tributari"
        '
        'valA_A_3_ISCRITTI_AP
        '
        Me.valA_A_3_ISCRITTI_AP.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_A_3_ISCRITTI_AP.EnterMoveNextControl = True
        Me.valA_A_3_ISCRITTI_AP.Location = New System.Drawing.Point(541, 150)
        Me.valA_A_3_ISCRITTI_AP.Name = "valA_A_3_ISCRITTI_AP"
        Me.valA_A_3_ISCRITTI_AP.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.valA_A_3_ISCRITTI_AP.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_A_3_ISCRITTI_AP.Properties.Appearance.Options.UseBackColor = True
        Me.valA_A_3_ISCRITTI_AP.Properties.Appearance.Options.UseFont = True
        Me.valA_A_3_ISCRITTI_AP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_A_3_ISCRITTI_AP.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_A_3_ISCRITTI_AP.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_A_3_ISCRITTI_AP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_A_3_ISCRITTI_AP.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_A_3_ISCRITTI_AP.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_A_3_ISCRITTI_AP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_A_3_ISCRITTI_AP.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_A_3_ISCRITTI_AP.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_A_3_ISCRITTI_AP.Properties.NullText = "0"
        Me.valA_A_3_ISCRITTI_AP.Size = New System.Drawing.Size(121, 22)
        Me.valA_A_3_ISCRITTI_AP.TabIndex = 316
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(188, 149)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(80, 17)
        Me.LabelControl5.TabIndex = 315
        Me.LabelControl5.Text = "Iscritti a ruolo"
        '
        'valA_A_3_ISCRITTI_AC
        '
        Me.valA_A_3_ISCRITTI_AC.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_A_3_ISCRITTI_AC.EnterMoveNextControl = True
        Me.valA_A_3_ISCRITTI_AC.Location = New System.Drawing.Point(414, 150)
        Me.valA_A_3_ISCRITTI_AC.Name = "valA_A_3_ISCRITTI_AC"
        Me.valA_A_3_ISCRITTI_AC.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_A_3_ISCRITTI_AC.Properties.Appearance.Options.UseFont = True
        Me.valA_A_3_ISCRITTI_AC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_A_3_ISCRITTI_AC.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_A_3_ISCRITTI_AC.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_A_3_ISCRITTI_AC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_A_3_ISCRITTI_AC.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_A_3_ISCRITTI_AC.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_A_3_ISCRITTI_AC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_A_3_ISCRITTI_AC.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_A_3_ISCRITTI_AC.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_A_3_ISCRITTI_AC.Properties.NullText = "0"
        Me.valA_A_3_ISCRITTI_AC.Size = New System.Drawing.Size(121, 22)
        Me.valA_A_3_ISCRITTI_AC.TabIndex = 314
        '
        'valA_A_4_ISCRITTI_AP
        '
        Me.valA_A_4_ISCRITTI_AP.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_A_4_ISCRITTI_AP.EnterMoveNextControl = True
        Me.valA_A_4_ISCRITTI_AP.Location = New System.Drawing.Point(541, 226)
        Me.valA_A_4_ISCRITTI_AP.Name = "valA_A_4_ISCRITTI_AP"
        Me.valA_A_4_ISCRITTI_AP.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.valA_A_4_ISCRITTI_AP.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_A_4_ISCRITTI_AP.Properties.Appearance.Options.UseBackColor = True
        Me.valA_A_4_ISCRITTI_AP.Properties.Appearance.Options.UseFont = True
        Me.valA_A_4_ISCRITTI_AP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_A_4_ISCRITTI_AP.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_A_4_ISCRITTI_AP.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_A_4_ISCRITTI_AP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_A_4_ISCRITTI_AP.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_A_4_ISCRITTI_AP.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_A_4_ISCRITTI_AP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_A_4_ISCRITTI_AP.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_A_4_ISCRITTI_AP.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_A_4_ISCRITTI_AP.Properties.NullText = "0"
        Me.valA_A_4_ISCRITTI_AP.Size = New System.Drawing.Size(121, 22)
        Me.valA_A_4_ISCRITTI_AP.TabIndex = 323
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(188, 225)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(80, 17)
        Me.LabelControl7.TabIndex = 322
        Me.LabelControl7.Text = "Iscritti a ruolo"
        '
        'valA_A_4_ISCRITTI_AC
        '
        Me.valA_A_4_ISCRITTI_AC.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_A_4_ISCRITTI_AC.EnterMoveNextControl = True
        Me.valA_A_4_ISCRITTI_AC.Location = New System.Drawing.Point(414, 226)
        Me.valA_A_4_ISCRITTI_AC.Name = "valA_A_4_ISCRITTI_AC"
        Me.valA_A_4_ISCRITTI_AC.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_A_4_ISCRITTI_AC.Properties.Appearance.Options.UseFont = True
        Me.valA_A_4_ISCRITTI_AC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_A_4_ISCRITTI_AC.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_A_4_ISCRITTI_AC.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_A_4_ISCRITTI_AC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_A_4_ISCRITTI_AC.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_A_4_ISCRITTI_AC.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_A_4_ISCRITTI_AC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_A_4_ISCRITTI_AC.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_A_4_ISCRITTI_AC.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_A_4_ISCRITTI_AC.Properties.NullText = "0"
        Me.valA_A_4_ISCRITTI_AC.Size = New System.Drawing.Size(121, 22)
        Me.valA_A_4_ISCRITTI_AC.TabIndex = 321
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(148, 174)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(126, 17)
        Me.LabelControl8.TabIndex = 320
        Me.LabelControl8.Text = "4) Debiti previdenziali"
        '
        'valA_A_4_SCADUTI_AP
        '
        Me.valA_A_4_SCADUTI_AP.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_A_4_SCADUTI_AP.EnterMoveNextControl = True
        Me.valA_A_4_SCADUTI_AP.Location = New System.Drawing.Point(541, 198)
        Me.valA_A_4_SCADUTI_AP.Name = "valA_A_4_SCADUTI_AP"
        Me.valA_A_4_SCADUTI_AP.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.valA_A_4_SCADUTI_AP.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_A_4_SCADUTI_AP.Properties.Appearance.Options.UseBackColor = True
        Me.valA_A_4_SCADUTI_AP.Properties.Appearance.Options.UseFont = True
        Me.valA_A_4_SCADUTI_AP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_A_4_SCADUTI_AP.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_A_4_SCADUTI_AP.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_A_4_SCADUTI_AP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_A_4_SCADUTI_AP.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_A_4_SCADUTI_AP.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_A_4_SCADUTI_AP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_A_4_SCADUTI_AP.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_A_4_SCADUTI_AP.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_A_4_SCADUTI_AP.Properties.NullText = "0"
        Me.valA_A_4_SCADUTI_AP.Size = New System.Drawing.Size(121, 22)
        Me.valA_A_4_SCADUTI_AP.TabIndex = 319
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(188, 197)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(42, 17)
        Me.LabelControl9.TabIndex = 318
        Me.LabelControl9.Text = "Scaduti"
        '
        'valA_A_4_SCADUTI_AC
        '
        Me.valA_A_4_SCADUTI_AC.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_A_4_SCADUTI_AC.EnterMoveNextControl = True
        Me.valA_A_4_SCADUTI_AC.Location = New System.Drawing.Point(414, 198)
        Me.valA_A_4_SCADUTI_AC.Name = "valA_A_4_SCADUTI_AC"
        Me.valA_A_4_SCADUTI_AC.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_A_4_SCADUTI_AC.Properties.Appearance.Options.UseFont = True
        Me.valA_A_4_SCADUTI_AC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_A_4_SCADUTI_AC.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_A_4_SCADUTI_AC.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_A_4_SCADUTI_AC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_A_4_SCADUTI_AC.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_A_4_SCADUTI_AC.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_A_4_SCADUTI_AC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_A_4_SCADUTI_AC.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_A_4_SCADUTI_AC.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_A_4_SCADUTI_AC.Properties.NullText = "0"
        Me.valA_A_4_SCADUTI_AC.Size = New System.Drawing.Size(121, 22)
        Me.valA_A_4_SCADUTI_AC.TabIndex = 317
        '
        'valA_B_DEBITO_AP
        '
        Me.valA_B_DEBITO_AP.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_B_DEBITO_AP.EnterMoveNextControl = True
        Me.valA_B_DEBITO_AP.Location = New System.Drawing.Point(541, 259)
        Me.valA_B_DEBITO_AP.Name = "valA_B_DEBITO_AP"
        Me.valA_B_DEBITO_AP.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.valA_B_DEBITO_AP.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_B_DEBITO_AP.Properties.Appearance.Options.UseBackColor = True
        Me.valA_B_DEBITO_AP.Properties.Appearance.Options.UseFont = True
        Me.valA_B_DEBITO_AP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_B_DEBITO_AP.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_B_DEBITO_AP.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_B_DEBITO_AP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_B_DEBITO_AP.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_B_DEBITO_AP.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_B_DEBITO_AP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_B_DEBITO_AP.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_B_DEBITO_AP.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_B_DEBITO_AP.Properties.NullText = "0"
        Me.valA_B_DEBITO_AP.Size = New System.Drawing.Size(121, 22)
        Me.valA_B_DEBITO_AP.TabIndex = 326
        '
        'valA_B_DEBITO_AC
        '
        Me.valA_B_DEBITO_AC.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_B_DEBITO_AC.EnterMoveNextControl = True
        Me.valA_B_DEBITO_AC.Location = New System.Drawing.Point(414, 259)
        Me.valA_B_DEBITO_AC.Name = "valA_B_DEBITO_AC"
        Me.valA_B_DEBITO_AC.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_B_DEBITO_AC.Properties.Appearance.Options.UseFont = True
        Me.valA_B_DEBITO_AC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_B_DEBITO_AC.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_B_DEBITO_AC.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_B_DEBITO_AC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_B_DEBITO_AC.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_B_DEBITO_AC.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_B_DEBITO_AC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_B_DEBITO_AC.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_B_DEBITO_AC.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_B_DEBITO_AC.Properties.NullText = "0"
        Me.valA_B_DEBITO_AC.Size = New System.Drawing.Size(121, 22)
        Me.valA_B_DEBITO_AC.TabIndex = 324
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(19, 258)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(273, 17)
        Me.LabelControl10.TabIndex = 327
        Me.LabelControl10.Text = "b) Debito riscadenzato o oggetto di moratorie"
        '
        'LabelControl11
        '
        Me.LabelControl11.AllowHtmlString = True
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl11.Location = New System.Drawing.Point(19, 290)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(276, 34)
        Me.LabelControl11.TabIndex = 330
        Me.LabelControl11.Text = "c) Linee di credito bancarie utilizzate delle quali<br>non ci si attende il rinno" &
    "vo"
        '
        'valA_C_CREDITO_AP
        '
        Me.valA_C_CREDITO_AP.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_C_CREDITO_AP.EnterMoveNextControl = True
        Me.valA_C_CREDITO_AP.Location = New System.Drawing.Point(541, 287)
        Me.valA_C_CREDITO_AP.Name = "valA_C_CREDITO_AP"
        Me.valA_C_CREDITO_AP.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.valA_C_CREDITO_AP.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_C_CREDITO_AP.Properties.Appearance.Options.UseBackColor = True
        Me.valA_C_CREDITO_AP.Properties.Appearance.Options.UseFont = True
        Me.valA_C_CREDITO_AP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_C_CREDITO_AP.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_C_CREDITO_AP.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_C_CREDITO_AP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_C_CREDITO_AP.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_C_CREDITO_AP.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_C_CREDITO_AP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_C_CREDITO_AP.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_C_CREDITO_AP.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_C_CREDITO_AP.Properties.NullText = "0"
        Me.valA_C_CREDITO_AP.Size = New System.Drawing.Size(121, 22)
        Me.valA_C_CREDITO_AP.TabIndex = 329
        '
        'valA_C_CREDITO_AC
        '
        Me.valA_C_CREDITO_AC.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_C_CREDITO_AC.EnterMoveNextControl = True
        Me.valA_C_CREDITO_AC.Location = New System.Drawing.Point(414, 287)
        Me.valA_C_CREDITO_AC.Name = "valA_C_CREDITO_AC"
        Me.valA_C_CREDITO_AC.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_C_CREDITO_AC.Properties.Appearance.Options.UseFont = True
        Me.valA_C_CREDITO_AC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_C_CREDITO_AC.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_C_CREDITO_AC.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_C_CREDITO_AC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_C_CREDITO_AC.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_C_CREDITO_AC.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_C_CREDITO_AC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_C_CREDITO_AC.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_C_CREDITO_AC.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_C_CREDITO_AC.Properties.NullText = "0"
        Me.valA_C_CREDITO_AC.Size = New System.Drawing.Size(121, 22)
        Me.valA_C_CREDITO_AC.TabIndex = 328
        '
        'LabelControl12
        '
        Me.LabelControl12.AllowHtmlString = True
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl12.Location = New System.Drawing.Point(19, 324)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(297, 34)
        Me.LabelControl12.TabIndex = 333
        Me.LabelControl12.Text = "d) Rate di mutuo-finanziamento e canoni di leasing<br>finanziario in scadenza nei" &
    " successivi 2 anni" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl12.ToolTip = "Per le cooperative si tiene conto della probabile richiesta di rimborso del presti" &
    "to sociale secondo le evi-denze storiche non precedenti a tre anni"
        '
        'valA_D_RATE_AP
        '
        Me.valA_D_RATE_AP.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_D_RATE_AP.EnterMoveNextControl = True
        Me.valA_D_RATE_AP.Location = New System.Drawing.Point(541, 321)
        Me.valA_D_RATE_AP.Name = "valA_D_RATE_AP"
        Me.valA_D_RATE_AP.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.valA_D_RATE_AP.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_D_RATE_AP.Properties.Appearance.Options.UseBackColor = True
        Me.valA_D_RATE_AP.Properties.Appearance.Options.UseFont = True
        Me.valA_D_RATE_AP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_D_RATE_AP.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_D_RATE_AP.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_D_RATE_AP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_D_RATE_AP.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_D_RATE_AP.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_D_RATE_AP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_D_RATE_AP.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_D_RATE_AP.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_D_RATE_AP.Properties.NullText = "0"
        Me.valA_D_RATE_AP.Size = New System.Drawing.Size(121, 22)
        Me.valA_D_RATE_AP.TabIndex = 332
        '
        'valA_D_RATE_AC
        '
        Me.valA_D_RATE_AC.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_D_RATE_AC.EnterMoveNextControl = True
        Me.valA_D_RATE_AC.Location = New System.Drawing.Point(414, 321)
        Me.valA_D_RATE_AC.Name = "valA_D_RATE_AC"
        Me.valA_D_RATE_AC.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_D_RATE_AC.Properties.Appearance.Options.UseFont = True
        Me.valA_D_RATE_AC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_D_RATE_AC.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_D_RATE_AC.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_D_RATE_AC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_D_RATE_AC.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_D_RATE_AC.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_D_RATE_AC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_D_RATE_AC.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_D_RATE_AC.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_D_RATE_AC.Properties.NullText = "0"
        Me.valA_D_RATE_AC.Size = New System.Drawing.Size(121, 22)
        Me.valA_D_RATE_AC.TabIndex = 331
        '
        'LabelControl13
        '
        Me.LabelControl13.AllowHtmlString = True
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl13.Location = New System.Drawing.Point(19, 359)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(318, 68)
        Me.LabelControl13.TabIndex = 336
        Me.LabelControl13.Text = resources.GetString("LabelControl13.Text")
        Me.LabelControl13.ToolTip = resources.GetString("LabelControl13.ToolTip")
        '
        'valA_E_INVESTIMENTI_AP
        '
        Me.valA_E_INVESTIMENTI_AP.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_E_INVESTIMENTI_AP.EnterMoveNextControl = True
        Me.valA_E_INVESTIMENTI_AP.Location = New System.Drawing.Point(541, 356)
        Me.valA_E_INVESTIMENTI_AP.Name = "valA_E_INVESTIMENTI_AP"
        Me.valA_E_INVESTIMENTI_AP.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.valA_E_INVESTIMENTI_AP.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_E_INVESTIMENTI_AP.Properties.Appearance.Options.UseBackColor = True
        Me.valA_E_INVESTIMENTI_AP.Properties.Appearance.Options.UseFont = True
        Me.valA_E_INVESTIMENTI_AP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_E_INVESTIMENTI_AP.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_E_INVESTIMENTI_AP.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_E_INVESTIMENTI_AP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_E_INVESTIMENTI_AP.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_E_INVESTIMENTI_AP.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_E_INVESTIMENTI_AP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_E_INVESTIMENTI_AP.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_E_INVESTIMENTI_AP.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_E_INVESTIMENTI_AP.Properties.NullText = "0"
        Me.valA_E_INVESTIMENTI_AP.Size = New System.Drawing.Size(121, 22)
        Me.valA_E_INVESTIMENTI_AP.TabIndex = 335
        '
        'valA_E_INVESTIMENTI_AC
        '
        Me.valA_E_INVESTIMENTI_AC.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_E_INVESTIMENTI_AC.EnterMoveNextControl = True
        Me.valA_E_INVESTIMENTI_AC.Location = New System.Drawing.Point(414, 356)
        Me.valA_E_INVESTIMENTI_AC.Name = "valA_E_INVESTIMENTI_AC"
        Me.valA_E_INVESTIMENTI_AC.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_E_INVESTIMENTI_AC.Properties.Appearance.Options.UseFont = True
        Me.valA_E_INVESTIMENTI_AC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_E_INVESTIMENTI_AC.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_E_INVESTIMENTI_AC.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_E_INVESTIMENTI_AC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_E_INVESTIMENTI_AC.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_E_INVESTIMENTI_AC.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_E_INVESTIMENTI_AC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_E_INVESTIMENTI_AC.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_E_INVESTIMENTI_AC.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_E_INVESTIMENTI_AC.Properties.NullText = "0"
        Me.valA_E_INVESTIMENTI_AC.Size = New System.Drawing.Size(121, 22)
        Me.valA_E_INVESTIMENTI_AC.TabIndex = 334
        '
        'LabelControl14
        '
        Me.LabelControl14.AllowHtmlString = True
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl14.Location = New System.Drawing.Point(19, 433)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(330, 51)
        Me.LabelControl14.TabIndex = 339
        Me.LabelControl14.Text = "f) Ammontare delle risorse ritraibili dalla dismissione di<br>cespiti (immobili, p" &
    "artecipazioni, impianti e macchinari) o<br>rami di azienda compatibili con il fab" &
    "bisogno industriale"
        '
        'valA_F_RISORSE_AP
        '
        Me.valA_F_RISORSE_AP.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_F_RISORSE_AP.EnterMoveNextControl = True
        Me.valA_F_RISORSE_AP.Location = New System.Drawing.Point(541, 430)
        Me.valA_F_RISORSE_AP.Name = "valA_F_RISORSE_AP"
        Me.valA_F_RISORSE_AP.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.valA_F_RISORSE_AP.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_F_RISORSE_AP.Properties.Appearance.Options.UseBackColor = True
        Me.valA_F_RISORSE_AP.Properties.Appearance.Options.UseFont = True
        Me.valA_F_RISORSE_AP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_F_RISORSE_AP.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_F_RISORSE_AP.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_F_RISORSE_AP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_F_RISORSE_AP.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_F_RISORSE_AP.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_F_RISORSE_AP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_F_RISORSE_AP.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_F_RISORSE_AP.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_F_RISORSE_AP.Properties.NullText = "0"
        Me.valA_F_RISORSE_AP.Size = New System.Drawing.Size(121, 22)
        Me.valA_F_RISORSE_AP.TabIndex = 338
        '
        'valA_F_RISORSE_AC
        '
        Me.valA_F_RISORSE_AC.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_F_RISORSE_AC.EnterMoveNextControl = True
        Me.valA_F_RISORSE_AC.Location = New System.Drawing.Point(414, 430)
        Me.valA_F_RISORSE_AC.Name = "valA_F_RISORSE_AC"
        Me.valA_F_RISORSE_AC.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_F_RISORSE_AC.Properties.Appearance.Options.UseFont = True
        Me.valA_F_RISORSE_AC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_F_RISORSE_AC.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_F_RISORSE_AC.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_F_RISORSE_AC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_F_RISORSE_AC.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_F_RISORSE_AC.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_F_RISORSE_AC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_F_RISORSE_AC.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_F_RISORSE_AC.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_F_RISORSE_AC.Properties.NullText = "0"
        Me.valA_F_RISORSE_AC.Size = New System.Drawing.Size(121, 22)
        Me.valA_F_RISORSE_AC.TabIndex = 337
        '
        'LabelControl15
        '
        Me.LabelControl15.AllowHtmlString = True
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl15.Location = New System.Drawing.Point(19, 489)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(276, 34)
        Me.LabelControl15.TabIndex = 342
        Me.LabelControl15.Text = "g) Disponibilità finanziarie, nuovi conferimenti e<br>finanziamenti, anche posterga" &
    "ti, previsti"
        '
        'valA_G_FINANZIARIE_AP
        '
        Me.valA_G_FINANZIARIE_AP.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_G_FINANZIARIE_AP.EnterMoveNextControl = True
        Me.valA_G_FINANZIARIE_AP.Location = New System.Drawing.Point(541, 486)
        Me.valA_G_FINANZIARIE_AP.Name = "valA_G_FINANZIARIE_AP"
        Me.valA_G_FINANZIARIE_AP.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.valA_G_FINANZIARIE_AP.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_G_FINANZIARIE_AP.Properties.Appearance.Options.UseBackColor = True
        Me.valA_G_FINANZIARIE_AP.Properties.Appearance.Options.UseFont = True
        Me.valA_G_FINANZIARIE_AP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_G_FINANZIARIE_AP.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_G_FINANZIARIE_AP.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_G_FINANZIARIE_AP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_G_FINANZIARIE_AP.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_G_FINANZIARIE_AP.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_G_FINANZIARIE_AP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_G_FINANZIARIE_AP.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_G_FINANZIARIE_AP.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_G_FINANZIARIE_AP.Properties.NullText = "0"
        Me.valA_G_FINANZIARIE_AP.Size = New System.Drawing.Size(121, 22)
        Me.valA_G_FINANZIARIE_AP.TabIndex = 341
        '
        'valA_G_FINANZIARIE_AC
        '
        Me.valA_G_FINANZIARIE_AC.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_G_FINANZIARIE_AC.EnterMoveNextControl = True
        Me.valA_G_FINANZIARIE_AC.Location = New System.Drawing.Point(414, 486)
        Me.valA_G_FINANZIARIE_AC.Name = "valA_G_FINANZIARIE_AC"
        Me.valA_G_FINANZIARIE_AC.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_G_FINANZIARIE_AC.Properties.Appearance.Options.UseFont = True
        Me.valA_G_FINANZIARIE_AC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_G_FINANZIARIE_AC.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_G_FINANZIARIE_AC.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_G_FINANZIARIE_AC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_G_FINANZIARIE_AC.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_G_FINANZIARIE_AC.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_G_FINANZIARIE_AC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_G_FINANZIARIE_AC.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_G_FINANZIARIE_AC.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_G_FINANZIARIE_AC.Properties.NullText = "0"
        Me.valA_G_FINANZIARIE_AC.Size = New System.Drawing.Size(121, 22)
        Me.valA_G_FINANZIARIE_AC.TabIndex = 340
        '
        'LabelControl16
        '
        Me.LabelControl16.AllowHtmlString = True
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl16.Location = New System.Drawing.Point(19, 529)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(330, 51)
        Me.LabelControl16.TabIndex = 345
        Me.LabelControl16.Text = "h) Stima dell’eventuale margine operativo netto negativo<br>nel primo anno, compr" &
    "ensivo dei componenti<br>non ricorrenti"
        '
        'valA_H_STIMA_AP
        '
        Me.valA_H_STIMA_AP.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_H_STIMA_AP.EnterMoveNextControl = True
        Me.valA_H_STIMA_AP.Location = New System.Drawing.Point(541, 526)
        Me.valA_H_STIMA_AP.Name = "valA_H_STIMA_AP"
        Me.valA_H_STIMA_AP.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.valA_H_STIMA_AP.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_H_STIMA_AP.Properties.Appearance.Options.UseBackColor = True
        Me.valA_H_STIMA_AP.Properties.Appearance.Options.UseFont = True
        Me.valA_H_STIMA_AP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_H_STIMA_AP.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_H_STIMA_AP.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_H_STIMA_AP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_H_STIMA_AP.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_H_STIMA_AP.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_H_STIMA_AP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_H_STIMA_AP.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_H_STIMA_AP.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_H_STIMA_AP.Properties.NullText = "0"
        Me.valA_H_STIMA_AP.Size = New System.Drawing.Size(121, 22)
        Me.valA_H_STIMA_AP.TabIndex = 344
        '
        'valA_H_STIMA_AC
        '
        Me.valA_H_STIMA_AC.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_H_STIMA_AC.EnterMoveNextControl = True
        Me.valA_H_STIMA_AC.Location = New System.Drawing.Point(414, 526)
        Me.valA_H_STIMA_AC.Name = "valA_H_STIMA_AC"
        Me.valA_H_STIMA_AC.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_H_STIMA_AC.Properties.Appearance.Options.UseFont = True
        Me.valA_H_STIMA_AC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_H_STIMA_AC.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_H_STIMA_AC.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_H_STIMA_AC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_H_STIMA_AC.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_H_STIMA_AC.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_H_STIMA_AC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_H_STIMA_AC.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_H_STIMA_AC.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_H_STIMA_AC.Properties.NullText = "0"
        Me.valA_H_STIMA_AC.Size = New System.Drawing.Size(121, 22)
        Me.valA_H_STIMA_AC.TabIndex = 343
        '
        'valA_TOTALE_AP
        '
        Me.valA_TOTALE_AP.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_TOTALE_AP.EnterMoveNextControl = True
        Me.valA_TOTALE_AP.Location = New System.Drawing.Point(541, 580)
        Me.valA_TOTALE_AP.Name = "valA_TOTALE_AP"
        Me.valA_TOTALE_AP.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.valA_TOTALE_AP.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_TOTALE_AP.Properties.Appearance.Options.UseBackColor = True
        Me.valA_TOTALE_AP.Properties.Appearance.Options.UseFont = True
        Me.valA_TOTALE_AP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_TOTALE_AP.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_TOTALE_AP.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_TOTALE_AP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_TOTALE_AP.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_TOTALE_AP.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_TOTALE_AP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_TOTALE_AP.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_TOTALE_AP.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_TOTALE_AP.Properties.NullText = "0"
        Me.valA_TOTALE_AP.Size = New System.Drawing.Size(121, 22)
        Me.valA_TOTALE_AP.TabIndex = 348
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(322, 579)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(56, 20)
        Me.LabelControl17.TabIndex = 347
        Me.LabelControl17.Text = "TOTALE"
        '
        'valA_TOTALE_AC
        '
        Me.valA_TOTALE_AC.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valA_TOTALE_AC.EnterMoveNextControl = True
        Me.valA_TOTALE_AC.Location = New System.Drawing.Point(414, 580)
        Me.valA_TOTALE_AC.Name = "valA_TOTALE_AC"
        Me.valA_TOTALE_AC.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valA_TOTALE_AC.Properties.Appearance.Options.UseFont = True
        Me.valA_TOTALE_AC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valA_TOTALE_AC.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valA_TOTALE_AC.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valA_TOTALE_AC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valA_TOTALE_AC.Properties.AppearanceFocused.Options.UseFont = True
        Me.valA_TOTALE_AC.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valA_TOTALE_AC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valA_TOTALE_AC.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valA_TOTALE_AC.Properties.MaskSettings.Set("mask", "c2")
        Me.valA_TOTALE_AC.Properties.NullText = "0"
        Me.valA_TOTALE_AC.Size = New System.Drawing.Size(121, 22)
        Me.valA_TOTALE_AC.TabIndex = 346
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 12)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(772, 634)
        Me.XtraTabControl1.TabIndex = 349
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage1.Controls.Add(Me.valA_TOTALE_AP)
        Me.XtraTabPage1.Controls.Add(Me.valA_A_1_AC)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl17)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage1.Controls.Add(Me.valA_TOTALE_AC)
        Me.XtraTabPage1.Controls.Add(Me.lblAnnoInCorso)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl16)
        Me.XtraTabPage1.Controls.Add(Me.valA_A_1_AP)
        Me.XtraTabPage1.Controls.Add(Me.valA_H_STIMA_AP)
        Me.XtraTabPage1.Controls.Add(Me.lblAnnoPrecedente)
        Me.XtraTabPage1.Controls.Add(Me.valA_H_STIMA_AC)
        Me.XtraTabPage1.Controls.Add(Me.valA_A_2_AC)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl15)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage1.Controls.Add(Me.valA_G_FINANZIARIE_AP)
        Me.XtraTabPage1.Controls.Add(Me.valA_A_2_AP)
        Me.XtraTabPage1.Controls.Add(Me.valA_G_FINANZIARIE_AC)
        Me.XtraTabPage1.Controls.Add(Me.valA_A_3_SCADUTI_AC)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl14)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage1.Controls.Add(Me.valA_F_RISORSE_AP)
        Me.XtraTabPage1.Controls.Add(Me.valA_A_3_SCADUTI_AP)
        Me.XtraTabPage1.Controls.Add(Me.valA_F_RISORSE_AC)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl13)
        Me.XtraTabPage1.Controls.Add(Me.valA_A_3_ISCRITTI_AC)
        Me.XtraTabPage1.Controls.Add(Me.valA_E_INVESTIMENTI_AP)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage1.Controls.Add(Me.valA_E_INVESTIMENTI_AC)
        Me.XtraTabPage1.Controls.Add(Me.valA_A_3_ISCRITTI_AP)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl12)
        Me.XtraTabPage1.Controls.Add(Me.valA_A_4_SCADUTI_AC)
        Me.XtraTabPage1.Controls.Add(Me.valA_D_RATE_AP)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl9)
        Me.XtraTabPage1.Controls.Add(Me.valA_D_RATE_AC)
        Me.XtraTabPage1.Controls.Add(Me.valA_A_4_SCADUTI_AP)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl11)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage1.Controls.Add(Me.valA_C_CREDITO_AP)
        Me.XtraTabPage1.Controls.Add(Me.valA_A_4_ISCRITTI_AC)
        Me.XtraTabPage1.Controls.Add(Me.valA_C_CREDITO_AC)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl7)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage1.Controls.Add(Me.valA_A_4_ISCRITTI_AP)
        Me.XtraTabPage1.Controls.Add(Me.valA_B_DEBITO_AP)
        Me.XtraTabPage1.Controls.Add(Me.valA_B_DEBITO_AC)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(770, 609)
        Me.XtraTabPage1.Text = "L’entità del debito che deve essere gestito/da ristrutturare (A) "
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.valB_TOTALE_AP)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl19)
        Me.XtraTabPage2.Controls.Add(Me.valB_TOTALE_AC)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl22)
        Me.XtraTabPage2.Controls.Add(Me.valB_C_IMPOSTE_AP)
        Me.XtraTabPage2.Controls.Add(Me.valB_C_IMPOSTE_AC)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl21)
        Me.XtraTabPage2.Controls.Add(Me.valB_B_INVESTIMENTI_AP)
        Me.XtraTabPage2.Controls.Add(Me.valB_B_INVESTIMENTI_AC)
        Me.XtraTabPage2.Controls.Add(Me.lblAnnoInCorso2)
        Me.XtraTabPage2.Controls.Add(Me.lblAnnoPrecedente2)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl18)
        Me.XtraTabPage2.Controls.Add(Me.valB_A_MOL_AP)
        Me.XtraTabPage2.Controls.Add(Me.valB_A_MOL_AC)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(770, 635)
        Me.XtraTabPage2.Text = "Flussi annui al servizio del debito (B)"
        '
        'valB_TOTALE_AP
        '
        Me.valB_TOTALE_AP.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valB_TOTALE_AP.EnterMoveNextControl = True
        Me.valB_TOTALE_AP.Location = New System.Drawing.Point(542, 203)
        Me.valB_TOTALE_AP.Name = "valB_TOTALE_AP"
        Me.valB_TOTALE_AP.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.valB_TOTALE_AP.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valB_TOTALE_AP.Properties.Appearance.Options.UseBackColor = True
        Me.valB_TOTALE_AP.Properties.Appearance.Options.UseFont = True
        Me.valB_TOTALE_AP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valB_TOTALE_AP.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valB_TOTALE_AP.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valB_TOTALE_AP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valB_TOTALE_AP.Properties.AppearanceFocused.Options.UseFont = True
        Me.valB_TOTALE_AP.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valB_TOTALE_AP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valB_TOTALE_AP.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valB_TOTALE_AP.Properties.MaskSettings.Set("mask", "c2")
        Me.valB_TOTALE_AP.Properties.NullText = "0"
        Me.valB_TOTALE_AP.Size = New System.Drawing.Size(121, 22)
        Me.valB_TOTALE_AP.TabIndex = 353
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Location = New System.Drawing.Point(240, 206)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(52, 20)
        Me.LabelControl19.TabIndex = 352
        Me.LabelControl19.Text = "TOTALE"
        '
        'valB_TOTALE_AC
        '
        Me.valB_TOTALE_AC.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valB_TOTALE_AC.EnterMoveNextControl = True
        Me.valB_TOTALE_AC.Location = New System.Drawing.Point(415, 203)
        Me.valB_TOTALE_AC.Name = "valB_TOTALE_AC"
        Me.valB_TOTALE_AC.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valB_TOTALE_AC.Properties.Appearance.Options.UseFont = True
        Me.valB_TOTALE_AC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valB_TOTALE_AC.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valB_TOTALE_AC.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valB_TOTALE_AC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valB_TOTALE_AC.Properties.AppearanceFocused.Options.UseFont = True
        Me.valB_TOTALE_AC.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valB_TOTALE_AC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valB_TOTALE_AC.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valB_TOTALE_AC.Properties.MaskSettings.Set("mask", "c2")
        Me.valB_TOTALE_AC.Properties.NullText = "0"
        Me.valB_TOTALE_AC.Size = New System.Drawing.Size(121, 22)
        Me.valB_TOTALE_AC.TabIndex = 351
        '
        'LabelControl22
        '
        Me.LabelControl22.AllowHtmlString = True
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl22.Location = New System.Drawing.Point(20, 134)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(338, 17)
        Me.LabelControl22.TabIndex = 350
        Me.LabelControl22.Text = "c) imposte sul reddito annue che dovranno essere assolte"
        '
        'valB_C_IMPOSTE_AP
        '
        Me.valB_C_IMPOSTE_AP.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valB_C_IMPOSTE_AP.EnterMoveNextControl = True
        Me.valB_C_IMPOSTE_AP.Location = New System.Drawing.Point(542, 131)
        Me.valB_C_IMPOSTE_AP.Name = "valB_C_IMPOSTE_AP"
        Me.valB_C_IMPOSTE_AP.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.valB_C_IMPOSTE_AP.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valB_C_IMPOSTE_AP.Properties.Appearance.Options.UseBackColor = True
        Me.valB_C_IMPOSTE_AP.Properties.Appearance.Options.UseFont = True
        Me.valB_C_IMPOSTE_AP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valB_C_IMPOSTE_AP.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valB_C_IMPOSTE_AP.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valB_C_IMPOSTE_AP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valB_C_IMPOSTE_AP.Properties.AppearanceFocused.Options.UseFont = True
        Me.valB_C_IMPOSTE_AP.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valB_C_IMPOSTE_AP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valB_C_IMPOSTE_AP.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valB_C_IMPOSTE_AP.Properties.MaskSettings.Set("mask", "c2")
        Me.valB_C_IMPOSTE_AP.Properties.NullText = "0"
        Me.valB_C_IMPOSTE_AP.Size = New System.Drawing.Size(121, 22)
        Me.valB_C_IMPOSTE_AP.TabIndex = 349
        '
        'valB_C_IMPOSTE_AC
        '
        Me.valB_C_IMPOSTE_AC.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valB_C_IMPOSTE_AC.EnterMoveNextControl = True
        Me.valB_C_IMPOSTE_AC.Location = New System.Drawing.Point(415, 131)
        Me.valB_C_IMPOSTE_AC.Name = "valB_C_IMPOSTE_AC"
        Me.valB_C_IMPOSTE_AC.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valB_C_IMPOSTE_AC.Properties.Appearance.Options.UseFont = True
        Me.valB_C_IMPOSTE_AC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valB_C_IMPOSTE_AC.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valB_C_IMPOSTE_AC.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valB_C_IMPOSTE_AC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valB_C_IMPOSTE_AC.Properties.AppearanceFocused.Options.UseFont = True
        Me.valB_C_IMPOSTE_AC.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valB_C_IMPOSTE_AC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valB_C_IMPOSTE_AC.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valB_C_IMPOSTE_AC.Properties.MaskSettings.Set("mask", "c2")
        Me.valB_C_IMPOSTE_AC.Properties.NullText = "0"
        Me.valB_C_IMPOSTE_AC.Size = New System.Drawing.Size(121, 22)
        Me.valB_C_IMPOSTE_AC.TabIndex = 348
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Location = New System.Drawing.Point(20, 102)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(277, 17)
        Me.LabelControl21.TabIndex = 347
        Me.LabelControl21.Text = "b) investimenti di mantenimento annui a regime"
        '
        'valB_B_INVESTIMENTI_AP
        '
        Me.valB_B_INVESTIMENTI_AP.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valB_B_INVESTIMENTI_AP.EnterMoveNextControl = True
        Me.valB_B_INVESTIMENTI_AP.Location = New System.Drawing.Point(542, 103)
        Me.valB_B_INVESTIMENTI_AP.Name = "valB_B_INVESTIMENTI_AP"
        Me.valB_B_INVESTIMENTI_AP.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.valB_B_INVESTIMENTI_AP.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valB_B_INVESTIMENTI_AP.Properties.Appearance.Options.UseBackColor = True
        Me.valB_B_INVESTIMENTI_AP.Properties.Appearance.Options.UseFont = True
        Me.valB_B_INVESTIMENTI_AP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valB_B_INVESTIMENTI_AP.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valB_B_INVESTIMENTI_AP.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valB_B_INVESTIMENTI_AP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valB_B_INVESTIMENTI_AP.Properties.AppearanceFocused.Options.UseFont = True
        Me.valB_B_INVESTIMENTI_AP.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valB_B_INVESTIMENTI_AP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valB_B_INVESTIMENTI_AP.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valB_B_INVESTIMENTI_AP.Properties.MaskSettings.Set("mask", "c2")
        Me.valB_B_INVESTIMENTI_AP.Properties.NullText = "0"
        Me.valB_B_INVESTIMENTI_AP.Size = New System.Drawing.Size(121, 22)
        Me.valB_B_INVESTIMENTI_AP.TabIndex = 346
        '
        'valB_B_INVESTIMENTI_AC
        '
        Me.valB_B_INVESTIMENTI_AC.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valB_B_INVESTIMENTI_AC.EnterMoveNextControl = True
        Me.valB_B_INVESTIMENTI_AC.Location = New System.Drawing.Point(415, 103)
        Me.valB_B_INVESTIMENTI_AC.Name = "valB_B_INVESTIMENTI_AC"
        Me.valB_B_INVESTIMENTI_AC.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valB_B_INVESTIMENTI_AC.Properties.Appearance.Options.UseFont = True
        Me.valB_B_INVESTIMENTI_AC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valB_B_INVESTIMENTI_AC.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valB_B_INVESTIMENTI_AC.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valB_B_INVESTIMENTI_AC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valB_B_INVESTIMENTI_AC.Properties.AppearanceFocused.Options.UseFont = True
        Me.valB_B_INVESTIMENTI_AC.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valB_B_INVESTIMENTI_AC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valB_B_INVESTIMENTI_AC.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valB_B_INVESTIMENTI_AC.Properties.MaskSettings.Set("mask", "c2")
        Me.valB_B_INVESTIMENTI_AC.Properties.NullText = "0"
        Me.valB_B_INVESTIMENTI_AC.Size = New System.Drawing.Size(121, 22)
        Me.valB_B_INVESTIMENTI_AC.TabIndex = 345
        '
        'lblAnnoInCorso2
        '
        Me.lblAnnoInCorso2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblAnnoInCorso2.Appearance.Options.UseFont = True
        Me.lblAnnoInCorso2.Appearance.Options.UseTextOptions = True
        Me.lblAnnoInCorso2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblAnnoInCorso2.Location = New System.Drawing.Point(444, 20)
        Me.lblAnnoInCorso2.Name = "lblAnnoInCorso2"
        Me.lblAnnoInCorso2.Size = New System.Drawing.Size(92, 15)
        Me.lblAnnoInCorso2.TabIndex = 343
        Me.lblAnnoInCorso2.Text = "ANNO IN CORSO"
        '
        'lblAnnoPrecedente2
        '
        Me.lblAnnoPrecedente2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblAnnoPrecedente2.Appearance.Options.UseFont = True
        Me.lblAnnoPrecedente2.Appearance.Options.UseTextOptions = True
        Me.lblAnnoPrecedente2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblAnnoPrecedente2.Location = New System.Drawing.Point(556, 20)
        Me.lblAnnoPrecedente2.Name = "lblAnnoPrecedente2"
        Me.lblAnnoPrecedente2.Size = New System.Drawing.Size(107, 15)
        Me.lblAnnoPrecedente2.TabIndex = 344
        Me.lblAnnoPrecedente2.Text = "ANNO PRECEDENTE"
        '
        'LabelControl18
        '
        Me.LabelControl18.AllowHtmlString = True
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl18.Location = New System.Drawing.Point(20, 44)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(347, 51)
        Me.LabelControl18.TabIndex = 342
        Me.LabelControl18.Text = "a) stima del Margine Operativo Lordo prospettico<BR>normalizzato annuo, prima del" &
    "le componenti non ricorrenti,<BR>a regime"
        '
        'valB_A_MOL_AP
        '
        Me.valB_A_MOL_AP.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valB_A_MOL_AP.EnterMoveNextControl = True
        Me.valB_A_MOL_AP.Location = New System.Drawing.Point(542, 41)
        Me.valB_A_MOL_AP.Name = "valB_A_MOL_AP"
        Me.valB_A_MOL_AP.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.valB_A_MOL_AP.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valB_A_MOL_AP.Properties.Appearance.Options.UseBackColor = True
        Me.valB_A_MOL_AP.Properties.Appearance.Options.UseFont = True
        Me.valB_A_MOL_AP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valB_A_MOL_AP.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valB_A_MOL_AP.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valB_A_MOL_AP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valB_A_MOL_AP.Properties.AppearanceFocused.Options.UseFont = True
        Me.valB_A_MOL_AP.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valB_A_MOL_AP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valB_A_MOL_AP.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valB_A_MOL_AP.Properties.MaskSettings.Set("mask", "c2")
        Me.valB_A_MOL_AP.Properties.NullText = "0"
        Me.valB_A_MOL_AP.Size = New System.Drawing.Size(121, 22)
        Me.valB_A_MOL_AP.TabIndex = 341
        '
        'valB_A_MOL_AC
        '
        Me.valB_A_MOL_AC.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valB_A_MOL_AC.EnterMoveNextControl = True
        Me.valB_A_MOL_AC.Location = New System.Drawing.Point(415, 41)
        Me.valB_A_MOL_AC.Name = "valB_A_MOL_AC"
        Me.valB_A_MOL_AC.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valB_A_MOL_AC.Properties.Appearance.Options.UseFont = True
        Me.valB_A_MOL_AC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valB_A_MOL_AC.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valB_A_MOL_AC.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valB_A_MOL_AC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valB_A_MOL_AC.Properties.AppearanceFocused.Options.UseFont = True
        Me.valB_A_MOL_AC.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valB_A_MOL_AC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valB_A_MOL_AC.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valB_A_MOL_AC.Properties.MaskSettings.Set("mask", "c2")
        Me.valB_A_MOL_AC.Properties.NullText = "0"
        Me.valB_A_MOL_AC.Size = New System.Drawing.Size(121, 22)
        Me.valB_A_MOL_AC.TabIndex = 340
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.SimpleButton5)
        Me.XtraTabPage3.Controls.Add(Me.SimpleButton4)
        Me.XtraTabPage3.Controls.Add(Me.SimpleButton3)
        Me.XtraTabPage3.Controls.Add(Me.SimpleButton2)
        Me.XtraTabPage3.Controls.Add(Me.SimpleButton1)
        Me.XtraTabPage3.Controls.Add(Me.lblPercorso)
        Me.XtraTabPage3.Controls.Add(Me.lblClassificazione)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl24)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl23)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(770, 635)
        Me.XtraTabPage3.Text = "Analisi Rapporto A/B"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.Location = New System.Drawing.Point(12, 501)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(127, 32)
        Me.SimpleButton5.TabIndex = 361
        Me.SimpleButton5.Text = "A / B > 5"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Location = New System.Drawing.Point(12, 463)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(127, 32)
        Me.SimpleButton4.TabIndex = 360
        Me.SimpleButton4.Text = "4 < A / B <= 5"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Location = New System.Drawing.Point(12, 425)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(127, 32)
        Me.SimpleButton3.TabIndex = 359
        Me.SimpleButton3.Text = "3 < A / B <= 4"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Location = New System.Drawing.Point(12, 387)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(127, 32)
        Me.SimpleButton2.TabIndex = 358
        Me.SimpleButton2.Text = "1 < A / B <= 3"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(12, 349)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(127, 32)
        Me.SimpleButton1.TabIndex = 357
        Me.SimpleButton1.Text = "A / B <= 1"
        '
        'lblPercorso
        '
        Me.lblPercorso.AllowHtmlString = True
        Me.lblPercorso.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lblPercorso.Appearance.Options.UseFont = True
        Me.lblPercorso.Appearance.Options.UseTextOptions = True
        Me.lblPercorso.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblPercorso.Location = New System.Drawing.Point(12, 182)
        Me.lblPercorso.Name = "lblPercorso"
        Me.lblPercorso.Size = New System.Drawing.Size(0, 0)
        Me.lblPercorso.TabIndex = 356
        '
        'lblClassificazione
        '
        Me.lblClassificazione.AllowHtmlString = True
        Me.lblClassificazione.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lblClassificazione.Appearance.Options.UseFont = True
        Me.lblClassificazione.Appearance.Options.UseTextOptions = True
        Me.lblClassificazione.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblClassificazione.Location = New System.Drawing.Point(12, 42)
        Me.lblClassificazione.Name = "lblClassificazione"
        Me.lblClassificazione.Size = New System.Drawing.Size(0, 0)
        Me.lblClassificazione.TabIndex = 355
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Location = New System.Drawing.Point(12, 156)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(293, 20)
        Me.LabelControl24.TabIndex = 354
        Me.LabelControl24.Text = "PERCORSO PROPOSTO DAL LEGISLATORE"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Location = New System.Drawing.Point(12, 16)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(127, 20)
        Me.LabelControl23.TabIndex = 353
        Me.LabelControl23.Text = "CLASSIFICAZIONE"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.PannelloComandi)
        Me.XtraTabPage4.Controls.Add(Me.GridFascicoli)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(770, 635)
        Me.XtraTabPage4.Text = "Allegati"
        '
        'PannelloComandi
        '
        Me.PannelloComandi.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PannelloComandi.Controls.Add(Me.cmdAggiungi)
        Me.PannelloComandi.Controls.Add(Me.cmdAggiorna)
        Me.PannelloComandi.Controls.Add(Me.cmElimina)
        Me.PannelloComandi.Controls.Add(Me.SimpleButton6)
        Me.PannelloComandi.Location = New System.Drawing.Point(10, 205)
        Me.PannelloComandi.Name = "PannelloComandi"
        Me.PannelloComandi.Size = New System.Drawing.Size(289, 48)
        Me.PannelloComandi.TabIndex = 339
        '
        'cmdAggiungi
        '
        Me.cmdAggiungi.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAggiungi.Appearance.Options.UseFont = True
        Me.cmdAggiungi.ImageOptions.SvgImage = CType(resources.GetObject("cmdAggiungi.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAggiungi.Location = New System.Drawing.Point(3, 3)
        Me.cmdAggiungi.Name = "cmdAggiungi"
        Me.cmdAggiungi.Size = New System.Drawing.Size(39, 40)
        Me.cmdAggiungi.TabIndex = 259
        Me.cmdAggiungi.ToolTip = "Aggiungi"
        '
        'cmdAggiorna
        '
        Me.cmdAggiorna.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAggiorna.Appearance.Options.UseFont = True
        Me.cmdAggiorna.ImageOptions.SvgImage = CType(resources.GetObject("cmdAggiorna.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAggiorna.Location = New System.Drawing.Point(48, 3)
        Me.cmdAggiorna.Name = "cmdAggiorna"
        Me.cmdAggiorna.Size = New System.Drawing.Size(39, 40)
        Me.cmdAggiorna.TabIndex = 260
        Me.cmdAggiorna.ToolTip = "Carica una nuova versione del file"
        '
        'cmElimina
        '
        Me.cmElimina.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmElimina.Appearance.Options.UseFont = True
        Me.cmElimina.ImageOptions.SvgImage = CType(resources.GetObject("cmElimina.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmElimina.Location = New System.Drawing.Point(93, 3)
        Me.cmElimina.Name = "cmElimina"
        Me.cmElimina.Size = New System.Drawing.Size(39, 40)
        Me.cmElimina.TabIndex = 261
        Me.cmElimina.ToolTip = "Cancella"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(138, 3)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton6.TabIndex = 262
        Me.SimpleButton6.ToolTip = "Visualizza il file selezionato"
        '
        'GridFascicoli
        '
        Me.GridFascicoli.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridFascicoli.Location = New System.Drawing.Point(12, 13)
        Me.GridFascicoli.MainView = Me.GridViewFascicoli
        Me.GridFascicoli.Name = "GridFascicoli"
        Me.GridFascicoli.Size = New System.Drawing.Size(745, 189)
        Me.GridFascicoli.TabIndex = 338
        Me.GridFascicoli.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewFascicoli})
        '
        'GridViewFascicoli
        '
        Me.GridViewFascicoli.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.GridViewFascicoli.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewFascicoli.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.GridViewFascicoli.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewFascicoli.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewFascicoli.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewFascicoli.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewFascicoli.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewFascicoli.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridViewFascicoli.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewFascicoli.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewFascicoli.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewFascicoli.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewFascicoli.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewFascicoli.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridViewFascicoli.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewFascicoli.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridViewFascicoli.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewFascicoli.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewFascicoli.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewFascicoli.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewFascicoli.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewFascicoli.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewFascicoli.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridViewFascicoli.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewFascicoli.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewFascicoli.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewFascicoli.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewFascicoli.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewFascicoli.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewFascicoli.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridViewFascicoli.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewFascicoli.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewFascicoli.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewFascicoli.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewFascicoli.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewFascicoli.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridViewFascicoli.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewFascicoli.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridViewFascicoli.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridViewFascicoli.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewFascicoli.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewFascicoli.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridViewFascicoli.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridViewFascicoli.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewFascicoli.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewFascicoli.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewFascicoli.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.GridViewFascicoli.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridViewFascicoli.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewFascicoli.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewFascicoli.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewFascicoli.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewFascicoli.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridViewFascicoli.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridViewFascicoli.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewFascicoli.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewFascicoli.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewFascicoli.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewFascicoli.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridViewFascicoli.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridViewFascicoli.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewFascicoli.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewFascicoli.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridViewFascicoli.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridViewFascicoli.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridViewFascicoli.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridViewFascicoli.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewFascicoli.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewFascicoli.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridViewFascicoli.Appearance.GroupPanel.Options.UseFont = True
        Me.GridViewFascicoli.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridViewFascicoli.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewFascicoli.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridViewFascicoli.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridViewFascicoli.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridViewFascicoli.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.GridViewFascicoli.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridViewFascicoli.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewFascicoli.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewFascicoli.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewFascicoli.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewFascicoli.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewFascicoli.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewFascicoli.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewFascicoli.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewFascicoli.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewFascicoli.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewFascicoli.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.GridViewFascicoli.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridViewFascicoli.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridViewFascicoli.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridViewFascicoli.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewFascicoli.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridViewFascicoli.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewFascicoli.Appearance.OddRow.Options.UseForeColor = True
        Me.GridViewFascicoli.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridViewFascicoli.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.GridViewFascicoli.Appearance.Preview.Options.UseBackColor = True
        Me.GridViewFascicoli.Appearance.Preview.Options.UseForeColor = True
        Me.GridViewFascicoli.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridViewFascicoli.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.GridViewFascicoli.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewFascicoli.Appearance.Row.Options.UseBackColor = True
        Me.GridViewFascicoli.Appearance.Row.Options.UseFont = True
        Me.GridViewFascicoli.Appearance.Row.Options.UseForeColor = True
        Me.GridViewFascicoli.Appearance.Row.Options.UseTextOptions = True
        Me.GridViewFascicoli.Appearance.Row.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridViewFascicoli.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewFascicoli.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridViewFascicoli.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewFascicoli.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridViewFascicoli.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewFascicoli.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewFascicoli.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewFascicoli.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridViewFascicoli.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewFascicoli.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridViewFascicoli.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn9, Me.GridColumn2})
        Me.GridViewFascicoli.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridViewFascicoli.GridControl = Me.GridFascicoli
        Me.GridViewFascicoli.Name = "GridViewFascicoli"
        Me.GridViewFascicoli.OptionsBehavior.Editable = False
        Me.GridViewFascicoli.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewFascicoli.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewFascicoli.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewFascicoli.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GridViewFascicoli.OptionsView.ShowAutoFilterRow = True
        Me.GridViewFascicoli.OptionsView.ShowGroupPanel = False
        Me.GridViewFascicoli.OptionsView.ShowViewCaption = True
        Me.GridViewFascicoli.PaintStyleName = "Skin"
        Me.GridViewFascicoli.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.LiveVertScroll
        Me.GridViewFascicoli.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.GridViewFascicoli.ViewCaption = "ELENCO ALLEGATI"
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "DESCRIZIONE"
        Me.GridColumn9.FieldName = "DESCRIZIONE"
        Me.GridColumn9.MaxWidth = 485
        Me.GridColumn9.MinWidth = 485
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 0
        Me.GridColumn9.Width = 485
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "IDENTIFICATIVO"
        Me.GridColumn2.FieldName = "IDENTIFICATIVO"
        Me.GridColumn2.MaxWidth = 220
        Me.GridColumn2.MinWidth = 220
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 220
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Location = New System.Drawing.Point(335, 656)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(112, 20)
        Me.LabelControl20.TabIndex = 350
        Me.LabelControl20.Text = "RAPPORTO A/B"
        '
        'sngRAPPORTO_AC
        '
        Me.sngRAPPORTO_AC.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.sngRAPPORTO_AC.EnterMoveNextControl = True
        Me.sngRAPPORTO_AC.Location = New System.Drawing.Point(473, 653)
        Me.sngRAPPORTO_AC.Name = "sngRAPPORTO_AC"
        Me.sngRAPPORTO_AC.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sngRAPPORTO_AC.Properties.Appearance.Options.UseFont = True
        Me.sngRAPPORTO_AC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sngRAPPORTO_AC.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.sngRAPPORTO_AC.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.sngRAPPORTO_AC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.sngRAPPORTO_AC.Properties.AppearanceFocused.Options.UseFont = True
        Me.sngRAPPORTO_AC.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.sngRAPPORTO_AC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.sngRAPPORTO_AC.Properties.DisplayFormat.FormatString = "n2"
        Me.sngRAPPORTO_AC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.sngRAPPORTO_AC.Properties.EditFormat.FormatString = "n2"
        Me.sngRAPPORTO_AC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.sngRAPPORTO_AC.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.sngRAPPORTO_AC.Properties.MaskSettings.Set("mask", "n2")
        Me.sngRAPPORTO_AC.Properties.NullText = "0"
        Me.sngRAPPORTO_AC.Properties.Precision = 2
        Me.sngRAPPORTO_AC.Size = New System.Drawing.Size(75, 26)
        Me.sngRAPPORTO_AC.TabIndex = 351
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton7.Location = New System.Drawing.Point(744, 652)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton7.TabIndex = 353
        Me.SimpleButton7.ToolTip = "Annulla"
        '
        'cmdSalva
        '
        Me.cmdSalva.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSalva.Appearance.Options.UseFont = True
        Me.cmdSalva.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalva.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalva.Location = New System.Drawing.Point(699, 652)
        Me.cmdSalva.Name = "cmdSalva"
        Me.cmdSalva.Size = New System.Drawing.Size(39, 40)
        Me.cmdSalva.TabIndex = 352
        Me.cmdSalva.ToolTip = "Registra"
        '
        'sngRAPPORTO_AP
        '
        Me.sngRAPPORTO_AP.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.sngRAPPORTO_AP.EnterMoveNextControl = True
        Me.sngRAPPORTO_AP.Location = New System.Drawing.Point(600, 653)
        Me.sngRAPPORTO_AP.Name = "sngRAPPORTO_AP"
        Me.sngRAPPORTO_AP.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sngRAPPORTO_AP.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sngRAPPORTO_AP.Properties.Appearance.Options.UseBackColor = True
        Me.sngRAPPORTO_AP.Properties.Appearance.Options.UseFont = True
        Me.sngRAPPORTO_AP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sngRAPPORTO_AP.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.sngRAPPORTO_AP.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.sngRAPPORTO_AP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.sngRAPPORTO_AP.Properties.AppearanceFocused.Options.UseFont = True
        Me.sngRAPPORTO_AP.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.sngRAPPORTO_AP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.sngRAPPORTO_AP.Properties.DisplayFormat.FormatString = "n2"
        Me.sngRAPPORTO_AP.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.sngRAPPORTO_AP.Properties.EditFormat.FormatString = "n2"
        Me.sngRAPPORTO_AP.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.sngRAPPORTO_AP.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.sngRAPPORTO_AP.Properties.MaskSettings.Set("mask", "n2")
        Me.sngRAPPORTO_AP.Properties.NullText = "0"
        Me.sngRAPPORTO_AP.Properties.Precision = 2
        Me.sngRAPPORTO_AP.Size = New System.Drawing.Size(75, 26)
        Me.sngRAPPORTO_AP.TabIndex = 354
        '
        'TimerA
        '
        Me.TimerA.Interval = 1000
        '
        'TimerB
        '
        Me.TimerB.Interval = 1000
        '
        'frmEditDebito
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(797, 695)
        Me.ControlBox = False
        Me.Controls.Add(Me.sngRAPPORTO_AP)
        Me.Controls.Add(Me.SimpleButton7)
        Me.Controls.Add(Me.cmdSalva)
        Me.Controls.Add(Me.sngRAPPORTO_AC)
        Me.Controls.Add(Me.LabelControl20)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmEditDebito"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gestione del Debito"
        CType(Me.valA_A_1_AC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_A_1_AP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_A_2_AP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_A_2_AC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_A_3_SCADUTI_AP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_A_3_SCADUTI_AC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_A_3_ISCRITTI_AP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_A_3_ISCRITTI_AC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_A_4_ISCRITTI_AP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_A_4_ISCRITTI_AC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_A_4_SCADUTI_AP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_A_4_SCADUTI_AC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_B_DEBITO_AP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_B_DEBITO_AC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_C_CREDITO_AP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_C_CREDITO_AC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_D_RATE_AP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_D_RATE_AC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_E_INVESTIMENTI_AP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_E_INVESTIMENTI_AC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_F_RISORSE_AP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_F_RISORSE_AC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_G_FINANZIARIE_AP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_G_FINANZIARIE_AC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_H_STIMA_AP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_H_STIMA_AC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_TOTALE_AP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valA_TOTALE_AC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.valB_TOTALE_AP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valB_TOTALE_AC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valB_C_IMPOSTE_AP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valB_C_IMPOSTE_AC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valB_B_INVESTIMENTI_AP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valB_B_INVESTIMENTI_AC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valB_A_MOL_AP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valB_A_MOL_AC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.PannelloComandi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PannelloComandi.ResumeLayout(False)
        CType(Me.GridFascicoli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewFascicoli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sngRAPPORTO_AC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sngRAPPORTO_AP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class

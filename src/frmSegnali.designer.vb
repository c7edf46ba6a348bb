Partial Class frmSegnali
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSegnali))
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.si_3 = New DevExpress.XtraEditors.PanelControl()
        Me.si_2 = New DevExpress.XtraEditors.PanelControl()
        Me.si_1 = New DevExpress.XtraEditors.PanelControl()
        Me.valF38 = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.valE38 = New DevExpress.XtraEditors.CalcEdit()
        Me.valC38 = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.valB38 = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.valC21 = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.valB21 = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.valC10 = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.valB8 = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.valB54 = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.se_3 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.valB51 = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.se_2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.se_1 = New DevExpress.XtraEditors.PanelControl()
        Me.valC50 = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.valB50 = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.se_9 = New DevExpress.XtraEditors.PanelControl()
        Me.se_8 = New DevExpress.XtraEditors.PanelControl()
        Me.se_7 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.valD75 = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.valC75 = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.valB75 = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.se_6 = New DevExpress.XtraEditors.PanelControl()
        Me.se_5 = New DevExpress.XtraEditors.PanelControl()
        Me.se_4 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.valE64 = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.valD64 = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.valC64 = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.valB64 = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.PannelloComandi = New DevExpress.XtraEditors.PanelControl()
        Me.cmdAggiungi = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdAggiorna = New DevExpress.XtraEditors.SimpleButton()
        Me.cmElimina = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridFascicoli = New DevExpress.XtraGrid.GridControl()
        Me.GridViewFascicoli = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSalva = New DevExpress.XtraEditors.SimpleButton()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.si_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.si_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.si_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valF38.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valE38.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valC38.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valB38.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valC21.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valB21.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valC10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valB8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.valB54.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.se_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valB51.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.se_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.se_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valC50.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valB50.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.se_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.se_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.se_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valD75.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valC75.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valB75.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.se_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.se_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.se_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valE64.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valD64.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valC64.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valB64.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.PannelloComandi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PannelloComandi.SuspendLayout()
        CType(Me.GridFascicoli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewFascicoli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 12)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(832, 590)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.si_3)
        Me.XtraTabPage1.Controls.Add(Me.si_2)
        Me.XtraTabPage1.Controls.Add(Me.si_1)
        Me.XtraTabPage1.Controls.Add(Me.valF38)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl9)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage1.Controls.Add(Me.valE38)
        Me.XtraTabPage1.Controls.Add(Me.valC38)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl7)
        Me.XtraTabPage1.Controls.Add(Me.valB38)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage1.Controls.Add(Me.valC21)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage1.Controls.Add(Me.valB21)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage1.Controls.Add(Me.valC10)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage1.Controls.Add(Me.valB8)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl13)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(830, 565)
        Me.XtraTabPage1.Text = "Segnali Interni"
        '
        'si_3
        '
        Me.si_3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.si_3.Location = New System.Drawing.Point(768, 267)
        Me.si_3.Name = "si_3"
        Me.si_3.Size = New System.Drawing.Size(50, 25)
        Me.si_3.TabIndex = 359
        '
        'si_2
        '
        Me.si_2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.si_2.Location = New System.Drawing.Point(768, 153)
        Me.si_2.Name = "si_2"
        Me.si_2.Size = New System.Drawing.Size(50, 25)
        Me.si_2.TabIndex = 358
        '
        'si_1
        '
        Me.si_1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.si_1.Location = New System.Drawing.Point(768, 13)
        Me.si_1.Name = "si_1"
        Me.si_1.Size = New System.Drawing.Size(50, 25)
        Me.si_1.TabIndex = 357
        '
        'valF38
        '
        Me.valF38.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valF38.EnterMoveNextControl = True
        Me.valF38.Location = New System.Drawing.Point(474, 445)
        Me.valF38.Name = "valF38"
        Me.valF38.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valF38.Properties.Appearance.Options.UseFont = True
        Me.valF38.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valF38.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valF38.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valF38.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valF38.Properties.AppearanceFocused.Options.UseFont = True
        Me.valF38.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valF38.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valF38.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valF38.Properties.MaskSettings.Set("mask", "c2")
        Me.valF38.Properties.NullText = "0"
        Me.valF38.Size = New System.Drawing.Size(121, 22)
        Me.valF38.TabIndex = 355
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(26, 444)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(317, 20)
        Me.LabelControl9.TabIndex = 356
        Me.LabelControl9.Text = "Totale delle esposizioni scadute da più di 60 gg"
        '
        'LabelControl10
        '
        Me.LabelControl10.AllowHtmlString = True
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl10.Location = New System.Drawing.Point(26, 372)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(424, 60)
        Me.LabelControl10.TabIndex = 354
        Me.LabelControl10.Text = "Totale delle esposizioni che abbiano superato da almeno 60 gg<br>il limite degli a" &
    "ffidamenti ottenuti purché rappresentino almeno<br>il 5% del totale delle esposizi" &
    "oni" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'valE38
        '
        Me.valE38.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valE38.EnterMoveNextControl = True
        Me.valE38.Location = New System.Drawing.Point(474, 417)
        Me.valE38.Name = "valE38"
        Me.valE38.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valE38.Properties.Appearance.Options.UseFont = True
        Me.valE38.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valE38.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valE38.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valE38.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valE38.Properties.AppearanceFocused.Options.UseFont = True
        Me.valE38.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valE38.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valE38.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valE38.Properties.MaskSettings.Set("mask", "c2")
        Me.valE38.Properties.NullText = "0"
        Me.valE38.Size = New System.Drawing.Size(121, 22)
        Me.valE38.TabIndex = 352
        '
        'valC38
        '
        Me.valC38.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valC38.EnterMoveNextControl = True
        Me.valC38.Location = New System.Drawing.Point(474, 341)
        Me.valC38.Name = "valC38"
        Me.valC38.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valC38.Properties.Appearance.Options.UseFont = True
        Me.valC38.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valC38.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valC38.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valC38.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valC38.Properties.AppearanceFocused.Options.UseFont = True
        Me.valC38.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valC38.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valC38.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valC38.Properties.MaskSettings.Set("mask", "c2")
        Me.valC38.Properties.NullText = "0"
        Me.valC38.Size = New System.Drawing.Size(121, 22)
        Me.valC38.TabIndex = 350
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(26, 340)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(329, 20)
        Me.LabelControl7.TabIndex = 351
        Me.LabelControl7.Text = "Totale delle esposizioni risultanti in centrale rischi"
        '
        'valB38
        '
        Me.valB38.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valB38.EnterMoveNextControl = True
        Me.valB38.Location = New System.Drawing.Point(474, 313)
        Me.valB38.Name = "valB38"
        Me.valB38.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valB38.Properties.Appearance.Options.UseFont = True
        Me.valB38.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valB38.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valB38.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valB38.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valB38.Properties.AppearanceFocused.Options.UseFont = True
        Me.valB38.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valB38.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valB38.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valB38.Properties.MaskSettings.Set("mask", "c2")
        Me.valB38.Properties.NullText = "0"
        Me.valB38.Size = New System.Drawing.Size(121, 22)
        Me.valB38.TabIndex = 348
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(26, 312)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(161, 20)
        Me.LabelControl8.TabIndex = 349
        Me.LabelControl8.Text = "Totale degli affidamenti"
        '
        'LabelControl6
        '
        Me.LabelControl6.AllowHtmlString = True
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl6.Location = New System.Drawing.Point(12, 267)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(339, 20)
        Me.LabelControl6.TabIndex = 347
        Me.LabelControl6.Text = "Debiti verso banche e/o altri intermediari finanziari"
        '
        'valC21
        '
        Me.valC21.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valC21.EnterMoveNextControl = True
        Me.valC21.Location = New System.Drawing.Point(474, 223)
        Me.valC21.Name = "valC21"
        Me.valC21.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valC21.Properties.Appearance.Options.UseFont = True
        Me.valC21.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valC21.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valC21.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valC21.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valC21.Properties.AppearanceFocused.Options.UseFont = True
        Me.valC21.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valC21.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valC21.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valC21.Properties.MaskSettings.Set("mask", "c2")
        Me.valC21.Properties.NullText = "0"
        Me.valC21.Size = New System.Drawing.Size(121, 22)
        Me.valC21.TabIndex = 345
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(26, 222)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(187, 20)
        Me.LabelControl3.TabIndex = 346
        Me.LabelControl3.Text = "Scaduti da almeno 90 giorni"
        '
        'valB21
        '
        Me.valB21.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valB21.EnterMoveNextControl = True
        Me.valB21.Location = New System.Drawing.Point(474, 195)
        Me.valB21.Name = "valB21"
        Me.valB21.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valB21.Properties.Appearance.Options.UseFont = True
        Me.valB21.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valB21.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valB21.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valB21.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valB21.Properties.AppearanceFocused.Options.UseFont = True
        Me.valB21.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valB21.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valB21.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valB21.Properties.MaskSettings.Set("mask", "c2")
        Me.valB21.Properties.NullText = "0"
        Me.valB21.Size = New System.Drawing.Size(121, 22)
        Me.valB21.TabIndex = 343
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(26, 194)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(79, 20)
        Me.LabelControl5.TabIndex = 344
        Me.LabelControl5.Text = "Non scaduti"
        '
        'LabelControl2
        '
        Me.LabelControl2.AllowHtmlString = True
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl2.Location = New System.Drawing.Point(12, 153)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(697, 20)
        Me.LabelControl2.TabIndex = 342
        Me.LabelControl2.Text = "Debiti verso fornitori scaduti da almeno 90 giorni di ammontare superiore a quell" &
    "o dei debiti non scaduti"
        '
        'valC10
        '
        Me.valC10.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valC10.EnterMoveNextControl = True
        Me.valC10.Location = New System.Drawing.Point(474, 103)
        Me.valC10.Name = "valC10"
        Me.valC10.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valC10.Properties.Appearance.Options.UseFont = True
        Me.valC10.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valC10.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valC10.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valC10.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valC10.Properties.AppearanceFocused.Options.UseFont = True
        Me.valC10.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valC10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valC10.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valC10.Properties.MaskSettings.Set("mask", "c2")
        Me.valC10.Properties.NullText = "0"
        Me.valC10.Size = New System.Drawing.Size(121, 22)
        Me.valC10.TabIndex = 340
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(26, 102)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(273, 20)
        Me.LabelControl1.TabIndex = 341
        Me.LabelControl1.Text = "Retribuzioni scadute ad almeno 30 giorni"
        '
        'valB8
        '
        Me.valB8.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valB8.EnterMoveNextControl = True
        Me.valB8.Location = New System.Drawing.Point(474, 75)
        Me.valB8.Name = "valB8"
        Me.valB8.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valB8.Properties.Appearance.Options.UseFont = True
        Me.valB8.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valB8.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valB8.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valB8.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valB8.Properties.AppearanceFocused.Options.UseFont = True
        Me.valB8.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valB8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valB8.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valB8.Properties.MaskSettings.Set("mask", "c2")
        Me.valB8.Properties.NullText = "0"
        Me.valB8.Size = New System.Drawing.Size(121, 22)
        Me.valB8.TabIndex = 338
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(26, 74)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(131, 20)
        Me.LabelControl4.TabIndex = 339
        Me.LabelControl4.Text = "Retribuzioni mensili"
        '
        'LabelControl13
        '
        Me.LabelControl13.AllowHtmlString = True
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl13.Location = New System.Drawing.Point(12, 14)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(730, 40)
        Me.LabelControl13.TabIndex = 337
        Me.LabelControl13.Text = "Debiti per retribuzioni scadute da almeno 30 giorni pari ad oltre la metà dell'am" &
    "montare complessivo mensile<br>delle retribuzioni"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.valB54)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl19)
        Me.XtraTabPage2.Controls.Add(Me.se_3)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl20)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl21)
        Me.XtraTabPage2.Controls.Add(Me.valB51)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl18)
        Me.XtraTabPage2.Controls.Add(Me.se_2)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl17)
        Me.XtraTabPage2.Controls.Add(Me.se_1)
        Me.XtraTabPage2.Controls.Add(Me.valC50)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl16)
        Me.XtraTabPage2.Controls.Add(Me.valB50)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl15)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl14)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl12)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl11)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(830, 565)
        Me.XtraTabPage2.Text = "Segnali Esterni | INPS | INAIL"
        '
        'valB54
        '
        Me.valB54.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valB54.EnterMoveNextControl = True
        Me.valB54.Location = New System.Drawing.Point(474, 357)
        Me.valB54.Name = "valB54"
        Me.valB54.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valB54.Properties.Appearance.Options.UseFont = True
        Me.valB54.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valB54.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valB54.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valB54.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valB54.Properties.AppearanceFocused.Options.UseFont = True
        Me.valB54.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valB54.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valB54.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valB54.Properties.MaskSettings.Set("mask", "c2")
        Me.valB54.Properties.NullText = "0"
        Me.valB54.Size = New System.Drawing.Size(121, 22)
        Me.valB54.TabIndex = 367
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Location = New System.Drawing.Point(58, 356)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(275, 20)
        Me.LabelControl19.TabIndex = 368
        Me.LabelControl19.Text = "Ammontare dei debiti scaduti oltre 90 gg"
        '
        'se_3
        '
        Me.se_3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.se_3.Location = New System.Drawing.Point(768, 294)
        Me.se_3.Name = "se_3"
        Me.se_3.Size = New System.Drawing.Size(50, 25)
        Me.se_3.TabIndex = 366
        '
        'LabelControl20
        '
        Me.LabelControl20.AllowHtmlString = True
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseTextOptions = True
        Me.LabelControl20.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl20.Location = New System.Drawing.Point(12, 294)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(708, 40)
        Me.LabelControl20.TabIndex = 364
        Me.LabelControl20.Text = "l’esistenza di un debito per premi assicurativi scaduto da oltre 90 giorni e non v" &
    "ersato superiore all’importo<br>di euro 5.000;"
        '
        'LabelControl21
        '
        Me.LabelControl21.AllowHtmlString = True
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseTextOptions = True
        Me.LabelControl21.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl21.Location = New System.Drawing.Point(12, 268)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(41, 20)
        Me.LabelControl21.TabIndex = 363
        Me.LabelControl21.Text = "INAIL"
        '
        'valB51
        '
        Me.valB51.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valB51.EnterMoveNextControl = True
        Me.valB51.Location = New System.Drawing.Point(474, 231)
        Me.valB51.Name = "valB51"
        Me.valB51.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valB51.Properties.Appearance.Options.UseFont = True
        Me.valB51.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valB51.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valB51.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valB51.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valB51.Properties.AppearanceFocused.Options.UseFont = True
        Me.valB51.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valB51.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valB51.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valB51.Properties.MaskSettings.Set("mask", "c2")
        Me.valB51.Properties.NullText = "0"
        Me.valB51.Size = New System.Drawing.Size(121, 22)
        Me.valB51.TabIndex = 361
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(58, 230)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(275, 20)
        Me.LabelControl18.TabIndex = 362
        Me.LabelControl18.Text = "Ammontare dei debiti scaduti oltre 90 gg"
        '
        'se_2
        '
        Me.se_2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.se_2.Location = New System.Drawing.Point(768, 189)
        Me.se_2.Name = "se_2"
        Me.se_2.Size = New System.Drawing.Size(50, 25)
        Me.se_2.TabIndex = 360
        '
        'LabelControl17
        '
        Me.LabelControl17.AllowHtmlString = True
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl17.Location = New System.Drawing.Point(30, 189)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(600, 20)
        Me.LabelControl17.TabIndex = 359
        Me.LabelControl17.Text = "2." & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160) & " per le imprese senza lavoratori subordinati e parasubordinati, all’importo di " &
    "euro 5.000;"
        '
        'se_1
        '
        Me.se_1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.se_1.Location = New System.Drawing.Point(768, 66)
        Me.se_1.Name = "se_1"
        Me.se_1.Size = New System.Drawing.Size(50, 25)
        Me.se_1.TabIndex = 358
        '
        'valC50
        '
        Me.valC50.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valC50.EnterMoveNextControl = True
        Me.valC50.Location = New System.Drawing.Point(474, 152)
        Me.valC50.Name = "valC50"
        Me.valC50.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valC50.Properties.Appearance.Options.UseFont = True
        Me.valC50.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valC50.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valC50.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valC50.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valC50.Properties.AppearanceFocused.Options.UseFont = True
        Me.valC50.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valC50.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valC50.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valC50.Properties.MaskSettings.Set("mask", "c2")
        Me.valC50.Properties.NullText = "0"
        Me.valC50.Size = New System.Drawing.Size(121, 22)
        Me.valC50.TabIndex = 343
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(58, 151)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(288, 20)
        Me.LabelControl16.TabIndex = 344
        Me.LabelControl16.Text = "Ammontare dei contributi anno precedente"
        '
        'valB50
        '
        Me.valB50.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valB50.EnterMoveNextControl = True
        Me.valB50.Location = New System.Drawing.Point(474, 126)
        Me.valB50.Name = "valB50"
        Me.valB50.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valB50.Properties.Appearance.Options.UseFont = True
        Me.valB50.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valB50.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valB50.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valB50.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valB50.Properties.AppearanceFocused.Options.UseFont = True
        Me.valB50.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valB50.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valB50.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valB50.Properties.MaskSettings.Set("mask", "c2")
        Me.valB50.Properties.NullText = "0"
        Me.valB50.Size = New System.Drawing.Size(121, 22)
        Me.valB50.TabIndex = 341
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(58, 125)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(275, 20)
        Me.LabelControl15.TabIndex = 342
        Me.LabelControl15.Text = "Ammontare dei debiti scaduti oltre 90 gg"
        '
        'LabelControl14
        '
        Me.LabelControl14.AllowHtmlString = True
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl14.Location = New System.Drawing.Point(30, 66)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(724, 40)
        Me.LabelControl14.TabIndex = 340
        Me.LabelControl14.Text = "1." & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160) & " per le imprese con lavoratori subordinati e parasubordinati, al 30% di quell" &
    "i dovuti nell’anno precedente e<br>all’importo di euro 15.000;"
        '
        'LabelControl12
        '
        Me.LabelControl12.AllowHtmlString = True
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl12.Location = New System.Drawing.Point(12, 40)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(618, 20)
        Me.LabelControl12.TabIndex = 339
        Me.LabelControl12.Text = "il ritardo di oltre 90 giorni nel versamento di contributi previdenziali di ammon" &
    "tare superiore:"
        '
        'LabelControl11
        '
        Me.LabelControl11.AllowHtmlString = True
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl11.Location = New System.Drawing.Point(12, 14)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(34, 20)
        Me.LabelControl11.TabIndex = 338
        Me.LabelControl11.Text = "INPS"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.se_9)
        Me.XtraTabPage3.Controls.Add(Me.se_8)
        Me.XtraTabPage3.Controls.Add(Me.se_7)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl32)
        Me.XtraTabPage3.Controls.Add(Me.valD75)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl31)
        Me.XtraTabPage3.Controls.Add(Me.valC75)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl30)
        Me.XtraTabPage3.Controls.Add(Me.valB75)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl28)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl29)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl27)
        Me.XtraTabPage3.Controls.Add(Me.se_6)
        Me.XtraTabPage3.Controls.Add(Me.se_5)
        Me.XtraTabPage3.Controls.Add(Me.se_4)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl26)
        Me.XtraTabPage3.Controls.Add(Me.valE64)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl25)
        Me.XtraTabPage3.Controls.Add(Me.valD64)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl24)
        Me.XtraTabPage3.Controls.Add(Me.valC64)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl22)
        Me.XtraTabPage3.Controls.Add(Me.valB64)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl23)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(830, 565)
        Me.XtraTabPage3.Text = "Segnali Esterni | Agenzia Entrate | Agenzia Entrate-Riscossione"
        '
        'se_9
        '
        Me.se_9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.se_9.Location = New System.Drawing.Point(777, 441)
        Me.se_9.Name = "se_9"
        Me.se_9.Size = New System.Drawing.Size(50, 25)
        Me.se_9.TabIndex = 381
        '
        'se_8
        '
        Me.se_8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.se_8.Location = New System.Drawing.Point(777, 401)
        Me.se_8.Name = "se_8"
        Me.se_8.Size = New System.Drawing.Size(50, 25)
        Me.se_8.TabIndex = 380
        '
        'se_7
        '
        Me.se_7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.se_7.Location = New System.Drawing.Point(777, 362)
        Me.se_7.Name = "se_7"
        Me.se_7.Size = New System.Drawing.Size(50, 25)
        Me.se_7.TabIndex = 379
        '
        'LabelControl32
        '
        Me.LabelControl32.AllowHtmlString = True
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Appearance.Options.UseTextOptions = True
        Me.LabelControl32.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl32.Location = New System.Drawing.Point(58, 446)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(287, 20)
        Me.LabelControl32.TabIndex = 378
        Me.LabelControl32.Text = "per le altre società importo di euro 500.000"
        '
        'valD75
        '
        Me.valD75.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valD75.EnterMoveNextControl = True
        Me.valD75.Location = New System.Drawing.Point(474, 443)
        Me.valD75.Name = "valD75"
        Me.valD75.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valD75.Properties.Appearance.Options.UseFont = True
        Me.valD75.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valD75.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valD75.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valD75.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valD75.Properties.AppearanceFocused.Options.UseFont = True
        Me.valD75.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valD75.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valD75.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valD75.Properties.MaskSettings.Set("mask", "c2")
        Me.valD75.Properties.NullText = "0"
        Me.valD75.Size = New System.Drawing.Size(121, 22)
        Me.valD75.TabIndex = 377
        '
        'LabelControl31
        '
        Me.LabelControl31.AllowHtmlString = True
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Appearance.Options.UseTextOptions = True
        Me.LabelControl31.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl31.Location = New System.Drawing.Point(58, 407)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(327, 20)
        Me.LabelControl31.TabIndex = 376
        Me.LabelControl31.Text = "per le società di persone importo di euro 200.000"
        '
        'valC75
        '
        Me.valC75.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valC75.EnterMoveNextControl = True
        Me.valC75.Location = New System.Drawing.Point(474, 404)
        Me.valC75.Name = "valC75"
        Me.valC75.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valC75.Properties.Appearance.Options.UseFont = True
        Me.valC75.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valC75.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valC75.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valC75.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valC75.Properties.AppearanceFocused.Options.UseFont = True
        Me.valC75.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valC75.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valC75.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valC75.Properties.MaskSettings.Set("mask", "c2")
        Me.valC75.Properties.NullText = "0"
        Me.valC75.Size = New System.Drawing.Size(121, 22)
        Me.valC75.TabIndex = 375
        '
        'LabelControl30
        '
        Me.LabelControl30.AllowHtmlString = True
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Appearance.Options.UseTextOptions = True
        Me.LabelControl30.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl30.Location = New System.Drawing.Point(58, 368)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(332, 20)
        Me.LabelControl30.TabIndex = 374
        Me.LabelControl30.Text = "per le imprese individuali importo di euro 100.000"
        '
        'valB75
        '
        Me.valB75.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valB75.EnterMoveNextControl = True
        Me.valB75.Location = New System.Drawing.Point(474, 365)
        Me.valB75.Name = "valB75"
        Me.valB75.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valB75.Properties.Appearance.Options.UseFont = True
        Me.valB75.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valB75.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valB75.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valB75.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valB75.Properties.AppearanceFocused.Options.UseFont = True
        Me.valB75.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valB75.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valB75.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valB75.Properties.MaskSettings.Set("mask", "c2")
        Me.valB75.Properties.NullText = "0"
        Me.valB75.Size = New System.Drawing.Size(121, 22)
        Me.valB75.TabIndex = 373
        '
        'LabelControl28
        '
        Me.LabelControl28.AllowHtmlString = True
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Appearance.Options.UseTextOptions = True
        Me.LabelControl28.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl28.Location = New System.Drawing.Point(12, 312)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(744, 40)
        Me.LabelControl28.TabIndex = 372
        Me.LabelControl28.Text = "Esistenza di crediti affidati per la riscossione, auto-dichiarati o definitivamen" &
    "te accertati e scaduti da oltre 90 gg,<br>superiori"
        '
        'LabelControl29
        '
        Me.LabelControl29.AllowHtmlString = True
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Appearance.Options.UseTextOptions = True
        Me.LabelControl29.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl29.Location = New System.Drawing.Point(12, 286)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(247, 20)
        Me.LabelControl29.TabIndex = 371
        Me.LabelControl29.Text = "AGENZIA ENTRATE - RISCOSSIONE"
        '
        'LabelControl27
        '
        Me.LabelControl27.AllowHtmlString = True
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Italic)
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Appearance.Options.UseTextOptions = True
        Me.LabelControl27.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl27.Location = New System.Drawing.Point(354, 234)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(429, 20)
        Me.LabelControl27.TabIndex = 370
        Me.LabelControl27.Text = "Obbligo di segnalazione anche nel caso di un solo segnale negativo"
        '
        'se_6
        '
        Me.se_6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.se_6.Location = New System.Drawing.Point(777, 189)
        Me.se_6.Name = "se_6"
        Me.se_6.Size = New System.Drawing.Size(50, 25)
        Me.se_6.TabIndex = 369
        '
        'se_5
        '
        Me.se_5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.se_5.Location = New System.Drawing.Point(777, 143)
        Me.se_5.Name = "se_5"
        Me.se_5.Size = New System.Drawing.Size(50, 25)
        Me.se_5.TabIndex = 368
        '
        'se_4
        '
        Me.se_4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.se_4.Location = New System.Drawing.Point(777, 97)
        Me.se_4.Name = "se_4"
        Me.se_4.Size = New System.Drawing.Size(50, 25)
        Me.se_4.TabIndex = 367
        '
        'LabelControl26
        '
        Me.LabelControl26.AllowHtmlString = True
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Appearance.Options.UseTextOptions = True
        Me.LabelControl26.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl26.Location = New System.Drawing.Point(58, 195)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(287, 20)
        Me.LabelControl26.TabIndex = 361
        Me.LabelControl26.Text = "Debito scaduto verso Agenzia delle Entrate"
        '
        'valE64
        '
        Me.valE64.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valE64.EnterMoveNextControl = True
        Me.valE64.Location = New System.Drawing.Point(474, 192)
        Me.valE64.Name = "valE64"
        Me.valE64.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valE64.Properties.Appearance.Options.UseFont = True
        Me.valE64.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valE64.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valE64.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valE64.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valE64.Properties.AppearanceFocused.Options.UseFont = True
        Me.valE64.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valE64.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valE64.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valE64.Properties.MaskSettings.Set("mask", "c2")
        Me.valE64.Properties.NullText = "0"
        Me.valE64.Size = New System.Drawing.Size(121, 22)
        Me.valE64.TabIndex = 360
        '
        'LabelControl25
        '
        Me.LabelControl25.AllowHtmlString = True
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseTextOptions = True
        Me.LabelControl25.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl25.Location = New System.Drawing.Point(58, 149)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(374, 40)
        Me.LabelControl25.TabIndex = 359
        Me.LabelControl25.Text = "Non inferiore al 10% dell'ammontare del volume d'affari<br>risultante dalla dichia" &
    "razione dell'anno precedente"
        '
        'valD64
        '
        Me.valD64.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valD64.Enabled = False
        Me.valD64.EnterMoveNextControl = True
        Me.valD64.Location = New System.Drawing.Point(474, 146)
        Me.valD64.Name = "valD64"
        Me.valD64.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valD64.Properties.Appearance.Options.UseFont = True
        Me.valD64.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valD64.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valD64.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valD64.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valD64.Properties.AppearanceFocused.Options.UseFont = True
        Me.valD64.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valD64.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valD64.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valD64.Properties.MaskSettings.Set("mask", "c2")
        Me.valD64.Properties.NullText = "0"
        Me.valD64.Size = New System.Drawing.Size(121, 22)
        Me.valD64.TabIndex = 358
        '
        'LabelControl24
        '
        Me.LabelControl24.AllowHtmlString = True
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseTextOptions = True
        Me.LabelControl24.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl24.Location = New System.Drawing.Point(58, 103)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(392, 40)
        Me.LabelControl24.TabIndex = 357
        Me.LabelControl24.Text = "Debito scaduto e non versato relativo all'IVA come da Lipe,<br>superiore a 5000,00" &
    " euro"
        '
        'valC64
        '
        Me.valC64.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valC64.EnterMoveNextControl = True
        Me.valC64.Location = New System.Drawing.Point(474, 100)
        Me.valC64.Name = "valC64"
        Me.valC64.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valC64.Properties.Appearance.Options.UseFont = True
        Me.valC64.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valC64.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valC64.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valC64.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valC64.Properties.AppearanceFocused.Options.UseFont = True
        Me.valC64.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valC64.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valC64.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valC64.Properties.MaskSettings.Set("mask", "c2")
        Me.valC64.Properties.NullText = "0"
        Me.valC64.Size = New System.Drawing.Size(121, 22)
        Me.valC64.TabIndex = 356
        '
        'LabelControl22
        '
        Me.LabelControl22.AllowHtmlString = True
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl22.Location = New System.Drawing.Point(58, 57)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(362, 40)
        Me.LabelControl22.TabIndex = 355
        Me.LabelControl22.Text = "Volume d'affari risultante dalla dichiarazione dell'anno<br>precedente"
        '
        'valB64
        '
        Me.valB64.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valB64.EnterMoveNextControl = True
        Me.valB64.Location = New System.Drawing.Point(474, 54)
        Me.valB64.Name = "valB64"
        Me.valB64.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valB64.Properties.Appearance.Options.UseFont = True
        Me.valB64.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valB64.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valB64.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valB64.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valB64.Properties.AppearanceFocused.Options.UseFont = True
        Me.valB64.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valB64.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.valB64.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valB64.Properties.MaskSettings.Set("mask", "c2")
        Me.valB64.Properties.NullText = "0"
        Me.valB64.Size = New System.Drawing.Size(121, 22)
        Me.valB64.TabIndex = 343
        '
        'LabelControl23
        '
        Me.LabelControl23.AllowHtmlString = True
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseTextOptions = True
        Me.LabelControl23.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl23.Location = New System.Drawing.Point(12, 14)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(185, 20)
        Me.LabelControl23.TabIndex = 340
        Me.LabelControl23.Text = "AGENZIA DELLE ENTRATE"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.PannelloComandi)
        Me.XtraTabPage4.Controls.Add(Me.GridFascicoli)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(830, 565)
        Me.XtraTabPage4.Text = "Allegati"
        '
        'PannelloComandi
        '
        Me.PannelloComandi.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PannelloComandi.Controls.Add(Me.cmdAggiungi)
        Me.PannelloComandi.Controls.Add(Me.cmdAggiorna)
        Me.PannelloComandi.Controls.Add(Me.cmElimina)
        Me.PannelloComandi.Controls.Add(Me.SimpleButton3)
        Me.PannelloComandi.Location = New System.Drawing.Point(10, 204)
        Me.PannelloComandi.Name = "PannelloComandi"
        Me.PannelloComandi.Size = New System.Drawing.Size(289, 48)
        Me.PannelloComandi.TabIndex = 337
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
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton3.Location = New System.Drawing.Point(138, 3)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton3.TabIndex = 262
        Me.SimpleButton3.ToolTip = "Visualizza il file selezionato"
        '
        'GridFascicoli
        '
        Me.GridFascicoli.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridFascicoli.Location = New System.Drawing.Point(12, 12)
        Me.GridFascicoli.MainView = Me.GridViewFascicoli
        Me.GridFascicoli.Name = "GridFascicoli"
        Me.GridFascicoli.Size = New System.Drawing.Size(745, 289)
        Me.GridFascicoli.TabIndex = 336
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
        Me.GridViewFascicoli.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.LiveHorzScroll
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
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton7.Location = New System.Drawing.Point(805, 609)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton7.TabIndex = 355
        Me.SimpleButton7.ToolTip = "Annulla"
        '
        'cmdSalva
        '
        Me.cmdSalva.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSalva.Appearance.Options.UseFont = True
        Me.cmdSalva.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalva.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalva.Location = New System.Drawing.Point(760, 609)
        Me.cmdSalva.Name = "cmdSalva"
        Me.cmdSalva.Size = New System.Drawing.Size(39, 40)
        Me.cmdSalva.TabIndex = 354
        Me.cmdSalva.ToolTip = "Registra"
        '
        'frmSegnali
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(856, 661)
        Me.ControlBox = False
        Me.Controls.Add(Me.SimpleButton7)
        Me.Controls.Add(Me.cmdSalva)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmSegnali"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Segnali di Crisi"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.si_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.si_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.si_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valF38.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valE38.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valC38.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valB38.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valC21.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valB21.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valC10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valB8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.valB54.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.se_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valB51.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.se_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.se_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valC50.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valB50.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        CType(Me.se_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.se_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.se_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valD75.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valC75.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valB75.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.se_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.se_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.se_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valE64.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valD64.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valC64.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valB64.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.PannelloComandi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PannelloComandi.ResumeLayout(False)
        CType(Me.GridFascicoli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewFascicoli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

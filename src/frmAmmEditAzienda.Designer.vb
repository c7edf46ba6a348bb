<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAmmEditAzienda
    Inherits DevExpress.XtraEditors.XtraForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAmmEditAzienda))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.txtNATURA_GIURIDICA = New DevExpress.XtraEditors.TextEdit()
        Me.txtDENOMINAZIONE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtIDCODE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.optLicenza = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.chkAbilitaCloud = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.dtDataScadenza = New DevExpress.XtraEditors.DateEdit()
        Me.chkPianoRisanamento = New DevExpress.XtraEditors.CheckEdit()
        Me.chkStrategieIntervento = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNote = New DevExpress.XtraEditors.MemoEdit()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControlLicenze = New DevExpress.XtraGrid.GridControl()
        Me.GridViewLicenze = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.chkNascondiCompletate = New DevExpress.XtraEditors.CheckEdit()
        Me.GridAttivita = New DevExpress.XtraGrid.GridControl()
        Me.GridViewAttivita = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridDiario = New DevExpress.XtraGrid.GridControl()
        Me.GridViewDiario = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.txtNATURA_GIURIDICA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDENOMINAZIONE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIDCODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optLicenza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.chkAbilitaCloud.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDataScadenza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDataScadenza.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPianoRisanamento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkStrategieIntervento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNote.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.GridControlLicenze, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewLicenze, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.chkNascondiCompletate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridAttivita, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewAttivita, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GridDiario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewDiario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtNATURA_GIURIDICA
        '
        Me.txtNATURA_GIURIDICA.EditValue = ""
        Me.txtNATURA_GIURIDICA.Location = New System.Drawing.Point(132, 46)
        Me.txtNATURA_GIURIDICA.Name = "txtNATURA_GIURIDICA"
        Me.txtNATURA_GIURIDICA.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtNATURA_GIURIDICA.Properties.Appearance.Options.UseFont = True
        Me.txtNATURA_GIURIDICA.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNATURA_GIURIDICA.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtNATURA_GIURIDICA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtNATURA_GIURIDICA.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtNATURA_GIURIDICA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNATURA_GIURIDICA.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtNATURA_GIURIDICA.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtNATURA_GIURIDICA.Properties.MaxLength = 100
        Me.txtNATURA_GIURIDICA.Size = New System.Drawing.Size(598, 20)
        Me.txtNATURA_GIURIDICA.TabIndex = 184
        '
        'txtDENOMINAZIONE
        '
        Me.txtDENOMINAZIONE.EditValue = ""
        Me.txtDENOMINAZIONE.Location = New System.Drawing.Point(132, 20)
        Me.txtDENOMINAZIONE.Name = "txtDENOMINAZIONE"
        Me.txtDENOMINAZIONE.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDENOMINAZIONE.Properties.Appearance.Options.UseFont = True
        Me.txtDENOMINAZIONE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDENOMINAZIONE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtDENOMINAZIONE.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDENOMINAZIONE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDENOMINAZIONE.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDENOMINAZIONE.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtDENOMINAZIONE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtDENOMINAZIONE.Properties.MaxLength = 200
        Me.txtDENOMINAZIONE.Size = New System.Drawing.Size(598, 20)
        Me.txtDENOMINAZIONE.TabIndex = 183
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(21, 48)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(86, 15)
        Me.LabelControl1.TabIndex = 186
        Me.LabelControl1.Text = "Natura Giuridica"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(21, 22)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(83, 15)
        Me.LabelControl6.TabIndex = 185
        Me.LabelControl6.Text = "Denominazione"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton7.Location = New System.Drawing.Point(1033, 583)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton7.TabIndex = 259
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton8.Location = New System.Drawing.Point(988, 583)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton8.TabIndex = 258
        Me.SimpleButton8.ToolTip = "Sposta giù"
        '
        'txtIDCODE
        '
        Me.txtIDCODE.EditValue = ""
        Me.txtIDCODE.Location = New System.Drawing.Point(132, 84)
        Me.txtIDCODE.Name = "txtIDCODE"
        Me.txtIDCODE.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtIDCODE.Properties.Appearance.Options.UseFont = True
        Me.txtIDCODE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIDCODE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtIDCODE.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtIDCODE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtIDCODE.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtIDCODE.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtIDCODE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtIDCODE.Properties.MaxLength = 16
        Me.txtIDCODE.Properties.ReadOnly = True
        Me.txtIDCODE.Size = New System.Drawing.Size(299, 22)
        Me.txtIDCODE.TabIndex = 260
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(21, 86)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(45, 15)
        Me.LabelControl2.TabIndex = 261
        Me.LabelControl2.Text = "ID CODE"
        '
        'optLicenza
        '
        Me.optLicenza.EditValue = "Basic"
        Me.optLicenza.Location = New System.Drawing.Point(132, 178)
        Me.optLicenza.Name = "optLicenza"
        Me.optLicenza.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("Basic", "BASIC"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "FULL"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "PLUS")})
        Me.optLicenza.Properties.ItemsLayout = DevExpress.XtraEditors.RadioGroupItemsLayout.Flow
        Me.optLicenza.Size = New System.Drawing.Size(299, 33)
        Me.optLicenza.TabIndex = 262
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(21, 187)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(62, 15)
        Me.LabelControl3.TabIndex = 263
        Me.LabelControl3.Text = "Tipo licenza"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 12)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1061, 566)
        Me.XtraTabControl1.TabIndex = 264
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage4, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.chkAbilitaCloud)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage1.Controls.Add(Me.dtDataScadenza)
        Me.XtraTabPage1.Controls.Add(Me.chkPianoRisanamento)
        Me.XtraTabPage1.Controls.Add(Me.chkStrategieIntervento)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage1.Controls.Add(Me.txtNote)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage1.Controls.Add(Me.optLicenza)
        Me.XtraTabPage1.Controls.Add(Me.txtDENOMINAZIONE)
        Me.XtraTabPage1.Controls.Add(Me.txtIDCODE)
        Me.XtraTabPage1.Controls.Add(Me.txtNATURA_GIURIDICA)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1059, 541)
        Me.XtraTabPage1.Text = "Dati principali"
        '
        'chkAbilitaCloud
        '
        Me.chkAbilitaCloud.Location = New System.Drawing.Point(448, 86)
        Me.chkAbilitaCloud.Name = "chkAbilitaCloud"
        Me.chkAbilitaCloud.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAbilitaCloud.Properties.Appearance.Options.UseFont = True
        Me.chkAbilitaCloud.Properties.Caption = "Abilita salvataggio Cloud"
        Me.chkAbilitaCloud.Size = New System.Drawing.Size(216, 20)
        Me.chkAbilitaCloud.TabIndex = 270
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(21, 135)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(91, 15)
        Me.LabelControl4.TabIndex = 269
        Me.LabelControl4.Text = "Scadenza Licenza"
        '
        'dtDataScadenza
        '
        Me.dtDataScadenza.EditValue = New Date(2013, 2, 18, 0, 0, 0, 0)
        Me.dtDataScadenza.EnterMoveNextControl = True
        Me.dtDataScadenza.Location = New System.Drawing.Point(132, 132)
        Me.dtDataScadenza.Name = "dtDataScadenza"
        Me.dtDataScadenza.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDataScadenza.Properties.Appearance.Options.UseFont = True
        Me.dtDataScadenza.Properties.Appearance.Options.UseTextOptions = True
        Me.dtDataScadenza.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.dtDataScadenza.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dtDataScadenza.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.dtDataScadenza.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.dtDataScadenza.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dtDataScadenza.Properties.AppearanceFocused.Options.UseFont = True
        Me.dtDataScadenza.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.dtDataScadenza.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDataScadenza.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDataScadenza.Size = New System.Drawing.Size(112, 22)
        Me.dtDataScadenza.TabIndex = 268
        '
        'chkPianoRisanamento
        '
        Me.chkPianoRisanamento.Location = New System.Drawing.Point(722, 185)
        Me.chkPianoRisanamento.Name = "chkPianoRisanamento"
        Me.chkPianoRisanamento.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPianoRisanamento.Properties.Appearance.Options.UseFont = True
        Me.chkPianoRisanamento.Properties.Caption = "Piano di Risanamento"
        Me.chkPianoRisanamento.Size = New System.Drawing.Size(216, 20)
        Me.chkPianoRisanamento.TabIndex = 267
        '
        'chkStrategieIntervento
        '
        Me.chkStrategieIntervento.EditValue = True
        Me.chkStrategieIntervento.Location = New System.Drawing.Point(448, 185)
        Me.chkStrategieIntervento.Name = "chkStrategieIntervento"
        Me.chkStrategieIntervento.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStrategieIntervento.Properties.Appearance.Options.UseFont = True
        Me.chkStrategieIntervento.Properties.Caption = "Check list strategie di intervento"
        Me.chkStrategieIntervento.Size = New System.Drawing.Size(216, 20)
        Me.chkStrategieIntervento.TabIndex = 266
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(21, 232)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(26, 15)
        Me.LabelControl10.TabIndex = 265
        Me.LabelControl10.Text = "Note"
        '
        'txtNote
        '
        Me.txtNote.Location = New System.Drawing.Point(132, 230)
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtNote.Properties.Appearance.Options.UseFont = True
        Me.txtNote.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtNote.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtNote.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNote.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtNote.Size = New System.Drawing.Size(915, 300)
        Me.txtNote.TabIndex = 264
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.SimpleButton4)
        Me.XtraTabPage4.Controls.Add(Me.SimpleButton5)
        Me.XtraTabPage4.Controls.Add(Me.SimpleButton6)
        Me.XtraTabPage4.Controls.Add(Me.GridControlLicenze)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(1059, 541)
        Me.XtraTabPage4.Text = "Richieste Licenze"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton4.Location = New System.Drawing.Point(102, 495)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton4.TabIndex = 276
        Me.SimpleButton4.ToolTip = "Cancella"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(57, 495)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton5.TabIndex = 275
        Me.SimpleButton5.ToolTip = "Modifica"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(12, 495)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton6.TabIndex = 274
        Me.SimpleButton6.ToolTip = "Aggiungi"
        '
        'GridControlLicenze
        '
        Me.GridControlLicenze.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControlLicenze.Location = New System.Drawing.Point(12, 15)
        Me.GridControlLicenze.MainView = Me.GridViewLicenze
        Me.GridControlLicenze.Name = "GridControlLicenze"
        Me.GridControlLicenze.Size = New System.Drawing.Size(1035, 474)
        Me.GridControlLicenze.TabIndex = 273
        Me.GridControlLicenze.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewLicenze})
        '
        'GridViewLicenze
        '
        Me.GridViewLicenze.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.GridViewLicenze.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewLicenze.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.GridViewLicenze.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewLicenze.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewLicenze.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewLicenze.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewLicenze.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewLicenze.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridViewLicenze.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewLicenze.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewLicenze.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewLicenze.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewLicenze.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewLicenze.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridViewLicenze.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewLicenze.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridViewLicenze.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewLicenze.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewLicenze.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewLicenze.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewLicenze.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewLicenze.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewLicenze.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridViewLicenze.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewLicenze.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewLicenze.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewLicenze.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewLicenze.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewLicenze.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewLicenze.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridViewLicenze.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewLicenze.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewLicenze.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewLicenze.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewLicenze.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewLicenze.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridViewLicenze.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewLicenze.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridViewLicenze.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridViewLicenze.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewLicenze.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewLicenze.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridViewLicenze.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridViewLicenze.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewLicenze.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewLicenze.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewLicenze.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.GridViewLicenze.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridViewLicenze.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewLicenze.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewLicenze.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewLicenze.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewLicenze.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridViewLicenze.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridViewLicenze.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewLicenze.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewLicenze.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewLicenze.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewLicenze.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridViewLicenze.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridViewLicenze.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewLicenze.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewLicenze.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridViewLicenze.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridViewLicenze.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridViewLicenze.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridViewLicenze.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewLicenze.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewLicenze.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridViewLicenze.Appearance.GroupPanel.Options.UseFont = True
        Me.GridViewLicenze.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridViewLicenze.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewLicenze.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridViewLicenze.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridViewLicenze.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridViewLicenze.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.GridViewLicenze.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridViewLicenze.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewLicenze.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewLicenze.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewLicenze.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewLicenze.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewLicenze.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewLicenze.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewLicenze.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewLicenze.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewLicenze.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewLicenze.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.GridViewLicenze.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridViewLicenze.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridViewLicenze.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridViewLicenze.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewLicenze.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridViewLicenze.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewLicenze.Appearance.OddRow.Options.UseForeColor = True
        Me.GridViewLicenze.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridViewLicenze.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.GridViewLicenze.Appearance.Preview.Options.UseBackColor = True
        Me.GridViewLicenze.Appearance.Preview.Options.UseForeColor = True
        Me.GridViewLicenze.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridViewLicenze.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.GridViewLicenze.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewLicenze.Appearance.Row.Options.UseBackColor = True
        Me.GridViewLicenze.Appearance.Row.Options.UseFont = True
        Me.GridViewLicenze.Appearance.Row.Options.UseForeColor = True
        Me.GridViewLicenze.Appearance.Row.Options.UseTextOptions = True
        Me.GridViewLicenze.Appearance.Row.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridViewLicenze.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewLicenze.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridViewLicenze.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewLicenze.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridViewLicenze.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewLicenze.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewLicenze.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewLicenze.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridViewLicenze.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewLicenze.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridViewLicenze.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4})
        Me.GridViewLicenze.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridViewLicenze.GridControl = Me.GridControlLicenze
        Me.GridViewLicenze.Name = "GridViewLicenze"
        Me.GridViewLicenze.OptionsBehavior.Editable = False
        Me.GridViewLicenze.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewLicenze.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewLicenze.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewLicenze.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GridViewLicenze.OptionsView.ShowAutoFilterRow = True
        Me.GridViewLicenze.OptionsView.ShowGroupPanel = False
        Me.GridViewLicenze.PaintStyleName = "Skin"
        Me.GridViewLicenze.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.LiveVertScroll
        Me.GridViewLicenze.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "DATA"
        Me.GridColumn1.DisplayFormat.FormatString = "d"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn1.FieldName = "DATA"
        Me.GridColumn1.MaxWidth = 80
        Me.GridColumn1.MinWidth = 80
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 80
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "E"
        Me.GridColumn2.FieldName = "ELABORATA"
        Me.GridColumn2.MaxWidth = 30
        Me.GridColumn2.MinWidth = 30
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 30
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "CODICE POSTAZIONE"
        Me.GridColumn3.FieldName = "HWID"
        Me.GridColumn3.MaxWidth = 400
        Me.GridColumn3.MinWidth = 400
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 400
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "NOTE"
        Me.GridColumn4.FieldName = "NOTE"
        Me.GridColumn4.MaxWidth = 485
        Me.GridColumn4.MinWidth = 485
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 485
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.SimpleButton9)
        Me.XtraTabPage2.Controls.Add(Me.SimpleButton10)
        Me.XtraTabPage2.Controls.Add(Me.SimpleButton11)
        Me.XtraTabPage2.Controls.Add(Me.chkNascondiCompletate)
        Me.XtraTabPage2.Controls.Add(Me.GridAttivita)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1059, 541)
        Me.XtraTabPage2.Text = "Attività programmate"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton9.Appearance.Options.UseFont = True
        Me.SimpleButton9.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton9.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton9.Location = New System.Drawing.Point(102, 495)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton9.TabIndex = 272
        Me.SimpleButton9.ToolTip = "Cancella"
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton10.Appearance.Options.UseFont = True
        Me.SimpleButton10.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton10.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton10.Location = New System.Drawing.Point(57, 495)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton10.TabIndex = 271
        Me.SimpleButton10.ToolTip = "Modifica"
        '
        'SimpleButton11
        '
        Me.SimpleButton11.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton11.Appearance.Options.UseFont = True
        Me.SimpleButton11.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton11.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton11.Location = New System.Drawing.Point(12, 495)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton11.TabIndex = 270
        Me.SimpleButton11.ToolTip = "Aggiungi"
        '
        'chkNascondiCompletate
        '
        Me.chkNascondiCompletate.EditValue = True
        Me.chkNascondiCompletate.Location = New System.Drawing.Point(166, 506)
        Me.chkNascondiCompletate.Name = "chkNascondiCompletate"
        Me.chkNascondiCompletate.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNascondiCompletate.Properties.Appearance.Options.UseFont = True
        Me.chkNascondiCompletate.Properties.Caption = "Nascondi attività completate"
        Me.chkNascondiCompletate.Size = New System.Drawing.Size(252, 20)
        Me.chkNascondiCompletate.TabIndex = 269
        '
        'GridAttivita
        '
        Me.GridAttivita.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridAttivita.Location = New System.Drawing.Point(12, 15)
        Me.GridAttivita.MainView = Me.GridViewAttivita
        Me.GridAttivita.Name = "GridAttivita"
        Me.GridAttivita.Size = New System.Drawing.Size(1035, 474)
        Me.GridAttivita.TabIndex = 265
        Me.GridAttivita.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewAttivita})
        '
        'GridViewAttivita
        '
        Me.GridViewAttivita.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.GridViewAttivita.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewAttivita.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.GridViewAttivita.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewAttivita.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewAttivita.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewAttivita.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewAttivita.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewAttivita.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridViewAttivita.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewAttivita.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewAttivita.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewAttivita.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewAttivita.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewAttivita.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridViewAttivita.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewAttivita.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridViewAttivita.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewAttivita.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewAttivita.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewAttivita.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewAttivita.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewAttivita.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAttivita.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridViewAttivita.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAttivita.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewAttivita.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewAttivita.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewAttivita.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewAttivita.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewAttivita.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridViewAttivita.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAttivita.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewAttivita.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewAttivita.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewAttivita.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewAttivita.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridViewAttivita.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewAttivita.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridViewAttivita.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridViewAttivita.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewAttivita.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewAttivita.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridViewAttivita.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridViewAttivita.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewAttivita.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewAttivita.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewAttivita.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.GridViewAttivita.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridViewAttivita.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewAttivita.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewAttivita.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewAttivita.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewAttivita.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridViewAttivita.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridViewAttivita.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewAttivita.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewAttivita.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewAttivita.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewAttivita.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridViewAttivita.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridViewAttivita.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewAttivita.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewAttivita.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridViewAttivita.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridViewAttivita.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridViewAttivita.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridViewAttivita.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewAttivita.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewAttivita.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridViewAttivita.Appearance.GroupPanel.Options.UseFont = True
        Me.GridViewAttivita.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridViewAttivita.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewAttivita.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridViewAttivita.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridViewAttivita.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridViewAttivita.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.GridViewAttivita.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridViewAttivita.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewAttivita.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewAttivita.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewAttivita.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewAttivita.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewAttivita.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewAttivita.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewAttivita.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAttivita.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewAttivita.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewAttivita.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.GridViewAttivita.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridViewAttivita.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridViewAttivita.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridViewAttivita.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewAttivita.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridViewAttivita.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewAttivita.Appearance.OddRow.Options.UseForeColor = True
        Me.GridViewAttivita.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridViewAttivita.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.GridViewAttivita.Appearance.Preview.Options.UseBackColor = True
        Me.GridViewAttivita.Appearance.Preview.Options.UseForeColor = True
        Me.GridViewAttivita.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridViewAttivita.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.GridViewAttivita.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewAttivita.Appearance.Row.Options.UseBackColor = True
        Me.GridViewAttivita.Appearance.Row.Options.UseFont = True
        Me.GridViewAttivita.Appearance.Row.Options.UseForeColor = True
        Me.GridViewAttivita.Appearance.Row.Options.UseTextOptions = True
        Me.GridViewAttivita.Appearance.Row.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridViewAttivita.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewAttivita.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridViewAttivita.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewAttivita.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridViewAttivita.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewAttivita.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewAttivita.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewAttivita.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridViewAttivita.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewAttivita.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridViewAttivita.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn14, Me.GridColumn17, Me.GridColumn13, Me.GridColumn23})
        Me.GridViewAttivita.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Name = "SCADUTO"
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.Red
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue1.Expression = "[DATA] <= LocalDateTimeToday()"
        GridFormatRule1.Rule = FormatConditionRuleValue1
        Me.GridViewAttivita.FormatRules.Add(GridFormatRule1)
        Me.GridViewAttivita.GridControl = Me.GridAttivita
        Me.GridViewAttivita.Name = "GridViewAttivita"
        Me.GridViewAttivita.OptionsBehavior.Editable = False
        Me.GridViewAttivita.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewAttivita.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewAttivita.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewAttivita.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GridViewAttivita.OptionsView.ShowAutoFilterRow = True
        Me.GridViewAttivita.OptionsView.ShowGroupPanel = False
        Me.GridViewAttivita.PaintStyleName = "Skin"
        Me.GridViewAttivita.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.LiveVertScroll
        Me.GridViewAttivita.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "DATA"
        Me.GridColumn14.DisplayFormat.FormatString = "d"
        Me.GridColumn14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn14.FieldName = "DATA"
        Me.GridColumn14.MaxWidth = 80
        Me.GridColumn14.MinWidth = 80
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 0
        Me.GridColumn14.Width = 80
        '
        'GridColumn17
        '
        Me.GridColumn17.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.Caption = "C"
        Me.GridColumn17.FieldName = "COMPLETATA"
        Me.GridColumn17.MaxWidth = 30
        Me.GridColumn17.MinWidth = 30
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 1
        Me.GridColumn17.Width = 30
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "ATTIVITA'"
        Me.GridColumn13.FieldName = "TITOLO"
        Me.GridColumn13.MaxWidth = 580
        Me.GridColumn13.MinWidth = 580
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 2
        Me.GridColumn13.Width = 580
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "INCARICATO"
        Me.GridColumn23.FieldName = "INCARICATO"
        Me.GridColumn23.MaxWidth = 305
        Me.GridColumn23.MinWidth = 305
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 3
        Me.GridColumn23.Width = 305
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.SimpleButton1)
        Me.XtraTabPage3.Controls.Add(Me.SimpleButton2)
        Me.XtraTabPage3.Controls.Add(Me.SimpleButton3)
        Me.XtraTabPage3.Controls.Add(Me.GridDiario)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1059, 541)
        Me.XtraTabPage3.Text = "Diario comunicazioni"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(102, 495)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton1.TabIndex = 275
        Me.SimpleButton1.ToolTip = "Cancella"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(57, 495)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton2.TabIndex = 274
        Me.SimpleButton2.ToolTip = "Modifica"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton3.Location = New System.Drawing.Point(12, 495)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton3.TabIndex = 273
        Me.SimpleButton3.ToolTip = "Aggiungi"
        '
        'GridDiario
        '
        Me.GridDiario.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridDiario.Location = New System.Drawing.Point(12, 15)
        Me.GridDiario.MainView = Me.GridViewDiario
        Me.GridDiario.Name = "GridDiario"
        Me.GridDiario.Size = New System.Drawing.Size(1035, 474)
        Me.GridDiario.TabIndex = 264
        Me.GridDiario.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewDiario})
        '
        'GridViewDiario
        '
        Me.GridViewDiario.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.GridViewDiario.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewDiario.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.GridViewDiario.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewDiario.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewDiario.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewDiario.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewDiario.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewDiario.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridViewDiario.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewDiario.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewDiario.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewDiario.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewDiario.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewDiario.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridViewDiario.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewDiario.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridViewDiario.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewDiario.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewDiario.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewDiario.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewDiario.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewDiario.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewDiario.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridViewDiario.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewDiario.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewDiario.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewDiario.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewDiario.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewDiario.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewDiario.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridViewDiario.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewDiario.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewDiario.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewDiario.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewDiario.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewDiario.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridViewDiario.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewDiario.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridViewDiario.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridViewDiario.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewDiario.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewDiario.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridViewDiario.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridViewDiario.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewDiario.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewDiario.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewDiario.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.GridViewDiario.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridViewDiario.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewDiario.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewDiario.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewDiario.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewDiario.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridViewDiario.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridViewDiario.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewDiario.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewDiario.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewDiario.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewDiario.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridViewDiario.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridViewDiario.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewDiario.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewDiario.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridViewDiario.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridViewDiario.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridViewDiario.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridViewDiario.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewDiario.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewDiario.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridViewDiario.Appearance.GroupPanel.Options.UseFont = True
        Me.GridViewDiario.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridViewDiario.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewDiario.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridViewDiario.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridViewDiario.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridViewDiario.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.GridViewDiario.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridViewDiario.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewDiario.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewDiario.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewDiario.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewDiario.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewDiario.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewDiario.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewDiario.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewDiario.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewDiario.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewDiario.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.GridViewDiario.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridViewDiario.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridViewDiario.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridViewDiario.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewDiario.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridViewDiario.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewDiario.Appearance.OddRow.Options.UseForeColor = True
        Me.GridViewDiario.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridViewDiario.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.GridViewDiario.Appearance.Preview.Options.UseBackColor = True
        Me.GridViewDiario.Appearance.Preview.Options.UseForeColor = True
        Me.GridViewDiario.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridViewDiario.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.GridViewDiario.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewDiario.Appearance.Row.Options.UseBackColor = True
        Me.GridViewDiario.Appearance.Row.Options.UseFont = True
        Me.GridViewDiario.Appearance.Row.Options.UseForeColor = True
        Me.GridViewDiario.Appearance.Row.Options.UseTextOptions = True
        Me.GridViewDiario.Appearance.Row.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridViewDiario.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewDiario.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridViewDiario.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewDiario.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridViewDiario.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewDiario.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewDiario.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewDiario.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridViewDiario.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewDiario.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridViewDiario.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn18, Me.GridColumn19, Me.GridColumn20})
        Me.GridViewDiario.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridViewDiario.GridControl = Me.GridDiario
        Me.GridViewDiario.Name = "GridViewDiario"
        Me.GridViewDiario.OptionsBehavior.Editable = False
        Me.GridViewDiario.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewDiario.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewDiario.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewDiario.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GridViewDiario.OptionsView.ShowAutoFilterRow = True
        Me.GridViewDiario.OptionsView.ShowGroupPanel = False
        Me.GridViewDiario.PaintStyleName = "Skin"
        Me.GridViewDiario.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.LiveVertScroll
        Me.GridViewDiario.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "DATA"
        Me.GridColumn18.DisplayFormat.FormatString = "d"
        Me.GridColumn18.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn18.FieldName = "DATA"
        Me.GridColumn18.MaxWidth = 100
        Me.GridColumn18.MinWidth = 100
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 0
        Me.GridColumn18.Width = 100
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "TIPOLOGIA"
        Me.GridColumn19.FieldName = "TIPOLOGIA"
        Me.GridColumn19.MaxWidth = 250
        Me.GridColumn19.MinWidth = 250
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 1
        Me.GridColumn19.Width = 250
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "DESCRIZIONE"
        Me.GridColumn20.FieldName = "DESCRIZIONE"
        Me.GridColumn20.MaxWidth = 644
        Me.GridColumn20.MinWidth = 644
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 2
        Me.GridColumn20.Width = 644
        '
        'frmAmmEditAzienda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1085, 636)
        Me.ControlBox = False
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.SimpleButton7)
        Me.Controls.Add(Me.SimpleButton8)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmAmmEditAzienda"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Dashboard Cliente"
        CType(Me.txtNATURA_GIURIDICA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDENOMINAZIONE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIDCODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optLicenza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.chkAbilitaCloud.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDataScadenza.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDataScadenza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPianoRisanamento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkStrategieIntervento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNote.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.GridControlLicenze, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewLicenze, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.chkNascondiCompletate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridAttivita, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewAttivita, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GridDiario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewDiario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtNATURA_GIURIDICA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDENOMINAZIONE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtIDCODE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents optLicenza As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents chkNascondiCompletate As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridAttivita As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewAttivita As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridDiario As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewDiario As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNote As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents chkStrategieIntervento As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPianoRisanamento As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDataScadenza As DevExpress.XtraEditors.DateEdit
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton11 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkAbilitaCloud As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControlLicenze As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewLicenze As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
End Class

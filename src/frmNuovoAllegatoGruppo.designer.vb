<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNuovoAllegatoGruppo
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNuovoAllegatoGruppo))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ButtonProprietario = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDescrizione = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.PannelloFrequenza = New DevExpress.XtraEditors.PanelControl()
        Me.FrequenzaAggiornamento = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.PannelloPreavviso = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.intPreavviso = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.dtDataPreavviso = New DevExpress.XtraEditors.DateEdit()
        Me.PannelloScadenza = New DevExpress.XtraEditors.PanelControl()
        Me.chkPreavviso = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.dtDataScadenza = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.dtDataAllegato = New DevExpress.XtraEditors.DateEdit()
        Me.chkScadenza = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFrequenza = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.ButtonProprietario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescrizione.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PannelloFrequenza, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PannelloFrequenza.SuspendLayout()
        CType(Me.FrequenzaAggiornamento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PannelloPreavviso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PannelloPreavviso.SuspendLayout()
        CType(Me.intPreavviso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDataPreavviso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDataPreavviso.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PannelloScadenza, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PannelloScadenza.SuspendLayout()
        CType(Me.chkPreavviso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDataScadenza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDataScadenza.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDataAllegato.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDataAllegato.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkScadenza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFrequenza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ButtonProprietario
        '
        Me.ButtonProprietario.Location = New System.Drawing.Point(124, 24)
        Me.ButtonProprietario.Name = "ButtonProprietario"
        Me.ButtonProprietario.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonProprietario.Properties.Appearance.Options.UseFont = True
        Me.ButtonProprietario.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ButtonProprietario.Properties.AppearanceFocused.Options.UseFont = True
        Me.ButtonProprietario.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ButtonProprietario.Properties.ReadOnly = True
        Me.ButtonProprietario.Size = New System.Drawing.Size(682, 22)
        Me.ButtonProprietario.TabIndex = 175
        Me.ButtonProprietario.Visible = False
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(22, 27)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(44, 15)
        Me.LabelControl6.TabIndex = 176
        Me.LabelControl6.Text = "Allegato"
        Me.LabelControl6.Visible = False
        '
        'txtDescrizione
        '
        Me.txtDescrizione.Location = New System.Drawing.Point(124, 52)
        Me.txtDescrizione.Name = "txtDescrizione"
        Me.txtDescrizione.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDescrizione.Properties.Appearance.Options.UseFont = True
        Me.txtDescrizione.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDescrizione.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDescrizione.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDescrizione.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtDescrizione.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtDescrizione.Size = New System.Drawing.Size(682, 123)
        Me.txtDescrizione.TabIndex = 177
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(22, 53)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(60, 15)
        Me.LabelControl1.TabIndex = 178
        Me.LabelControl1.Text = "Descrizione"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton7.Location = New System.Drawing.Point(767, 315)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton7.TabIndex = 259
        Me.SimpleButton7.ToolTip = "Annulla"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton8.Location = New System.Drawing.Point(722, 315)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton8.TabIndex = 258
        Me.SimpleButton8.ToolTip = "Registra"
        '
        'PannelloFrequenza
        '
        Me.PannelloFrequenza.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PannelloFrequenza.Controls.Add(Me.FrequenzaAggiornamento)
        Me.PannelloFrequenza.Controls.Add(Me.LabelControl4)
        Me.PannelloFrequenza.Location = New System.Drawing.Point(298, 219)
        Me.PannelloFrequenza.Name = "PannelloFrequenza"
        Me.PannelloFrequenza.Size = New System.Drawing.Size(524, 39)
        Me.PannelloFrequenza.TabIndex = 275
        Me.PannelloFrequenza.Visible = False
        '
        'FrequenzaAggiornamento
        '
        Me.FrequenzaAggiornamento.Location = New System.Drawing.Point(188, 3)
        Me.FrequenzaAggiornamento.Name = "FrequenzaAggiornamento"
        Me.FrequenzaAggiornamento.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.FrequenzaAggiornamento.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "TRIMESTRALE"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "SEMESTRALE"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "ANNUALE")})
        Me.FrequenzaAggiornamento.Properties.ItemsLayout = DevExpress.XtraEditors.RadioGroupItemsLayout.Flow
        Me.FrequenzaAggiornamento.Size = New System.Drawing.Size(320, 30)
        Me.FrequenzaAggiornamento.TabIndex = 308
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(3, 11)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(152, 15)
        Me.LabelControl4.TabIndex = 307
        Me.LabelControl4.Text = "Frequenza di aggiornamento"
        '
        'PannelloPreavviso
        '
        Me.PannelloPreavviso.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PannelloPreavviso.Controls.Add(Me.LabelControl2)
        Me.PannelloPreavviso.Controls.Add(Me.intPreavviso)
        Me.PannelloPreavviso.Controls.Add(Me.LabelControl3)
        Me.PannelloPreavviso.Controls.Add(Me.dtDataPreavviso)
        Me.PannelloPreavviso.Location = New System.Drawing.Point(298, 264)
        Me.PannelloPreavviso.Name = "PannelloPreavviso"
        Me.PannelloPreavviso.Size = New System.Drawing.Size(524, 32)
        Me.PannelloPreavviso.TabIndex = 274
        Me.PannelloPreavviso.Visible = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(184, 8)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(77, 15)
        Me.LabelControl2.TabIndex = 310
        Me.LabelControl2.Text = "Data preavviso"
        '
        'intPreavviso
        '
        Me.intPreavviso.EditValue = New Decimal(New Integer() {30, 0, 0, 0})
        Me.intPreavviso.EnterMoveNextControl = True
        Me.intPreavviso.Location = New System.Drawing.Point(108, 5)
        Me.intPreavviso.Name = "intPreavviso"
        Me.intPreavviso.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.intPreavviso.Properties.Appearance.Options.UseFont = True
        Me.intPreavviso.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.intPreavviso.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.intPreavviso.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.intPreavviso.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.intPreavviso.Properties.AppearanceFocused.Options.UseFont = True
        Me.intPreavviso.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.intPreavviso.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.intPreavviso.Properties.DisplayFormat.FormatString = "n0"
        Me.intPreavviso.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intPreavviso.Properties.EditFormat.FormatString = "n0"
        Me.intPreavviso.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intPreavviso.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.intPreavviso.Properties.MaskSettings.Set("mask", "n0")
        Me.intPreavviso.Properties.NullText = "0"
        Me.intPreavviso.Properties.Precision = 0
        Me.intPreavviso.Size = New System.Drawing.Size(59, 22)
        Me.intPreavviso.TabIndex = 308
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(3, 8)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(98, 15)
        Me.LabelControl3.TabIndex = 307
        Me.LabelControl3.Text = "Giorni di preavviso"
        '
        'dtDataPreavviso
        '
        Me.dtDataPreavviso.EditValue = New Date(2013, 2, 18, 0, 0, 0, 0)
        Me.dtDataPreavviso.Enabled = False
        Me.dtDataPreavviso.EnterMoveNextControl = True
        Me.dtDataPreavviso.Location = New System.Drawing.Point(278, 5)
        Me.dtDataPreavviso.Name = "dtDataPreavviso"
        Me.dtDataPreavviso.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDataPreavviso.Properties.Appearance.Options.UseFont = True
        Me.dtDataPreavviso.Properties.Appearance.Options.UseTextOptions = True
        Me.dtDataPreavviso.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.dtDataPreavviso.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dtDataPreavviso.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.dtDataPreavviso.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.dtDataPreavviso.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dtDataPreavviso.Properties.AppearanceFocused.Options.UseFont = True
        Me.dtDataPreavviso.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.dtDataPreavviso.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDataPreavviso.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDataPreavviso.Size = New System.Drawing.Size(110, 22)
        Me.dtDataPreavviso.TabIndex = 309
        '
        'PannelloScadenza
        '
        Me.PannelloScadenza.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PannelloScadenza.Controls.Add(Me.chkPreavviso)
        Me.PannelloScadenza.Controls.Add(Me.LabelControl9)
        Me.PannelloScadenza.Controls.Add(Me.dtDataScadenza)
        Me.PannelloScadenza.Location = New System.Drawing.Point(22, 219)
        Me.PannelloScadenza.Name = "PannelloScadenza"
        Me.PannelloScadenza.Size = New System.Drawing.Size(270, 77)
        Me.PannelloScadenza.TabIndex = 273
        Me.PannelloScadenza.Visible = False
        '
        'chkPreavviso
        '
        Me.chkPreavviso.Location = New System.Drawing.Point(3, 51)
        Me.chkPreavviso.Name = "chkPreavviso"
        Me.chkPreavviso.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPreavviso.Properties.Appearance.Options.UseFont = True
        Me.chkPreavviso.Properties.Caption = "Preavviso scadenza"
        Me.chkPreavviso.Size = New System.Drawing.Size(143, 20)
        Me.chkPreavviso.TabIndex = 311
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(3, 11)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(120, 15)
        Me.LabelControl9.TabIndex = 306
        Me.LabelControl9.Text = "Data scadenza allegato"
        '
        'dtDataScadenza
        '
        Me.dtDataScadenza.EditValue = New Date(2013, 2, 18, 0, 0, 0, 0)
        Me.dtDataScadenza.EnterMoveNextControl = True
        Me.dtDataScadenza.Location = New System.Drawing.Point(138, 8)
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
        Me.dtDataScadenza.Size = New System.Drawing.Size(110, 22)
        Me.dtDataScadenza.TabIndex = 305
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(22, 184)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(24, 15)
        Me.LabelControl5.TabIndex = 308
        Me.LabelControl5.Text = "Data"
        '
        'dtDataAllegato
        '
        Me.dtDataAllegato.EditValue = New Date(2013, 2, 18, 0, 0, 0, 0)
        Me.dtDataAllegato.EnterMoveNextControl = True
        Me.dtDataAllegato.Location = New System.Drawing.Point(124, 181)
        Me.dtDataAllegato.Name = "dtDataAllegato"
        Me.dtDataAllegato.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDataAllegato.Properties.Appearance.Options.UseFont = True
        Me.dtDataAllegato.Properties.Appearance.Options.UseTextOptions = True
        Me.dtDataAllegato.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.dtDataAllegato.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dtDataAllegato.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.dtDataAllegato.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.dtDataAllegato.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dtDataAllegato.Properties.AppearanceFocused.Options.UseFont = True
        Me.dtDataAllegato.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.dtDataAllegato.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDataAllegato.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDataAllegato.Size = New System.Drawing.Size(110, 22)
        Me.dtDataAllegato.TabIndex = 307
        '
        'chkScadenza
        '
        Me.chkScadenza.Location = New System.Drawing.Point(298, 182)
        Me.chkScadenza.Name = "chkScadenza"
        Me.chkScadenza.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkScadenza.Properties.Appearance.Options.UseFont = True
        Me.chkScadenza.Properties.Caption = "Scadenza allegato"
        Me.chkScadenza.Size = New System.Drawing.Size(167, 20)
        Me.chkScadenza.TabIndex = 312
        '
        'chkFrequenza
        '
        Me.chkFrequenza.Location = New System.Drawing.Point(482, 182)
        Me.chkFrequenza.Name = "chkFrequenza"
        Me.chkFrequenza.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFrequenza.Properties.Appearance.Options.UseFont = True
        Me.chkFrequenza.Properties.Caption = "Frequenza di aggiornamento"
        Me.chkFrequenza.Size = New System.Drawing.Size(256, 20)
        Me.chkFrequenza.TabIndex = 313
        '
        'frmNuovoAllegatoGruppo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(825, 363)
        Me.ControlBox = False
        Me.Controls.Add(Me.chkFrequenza)
        Me.Controls.Add(Me.chkScadenza)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.dtDataAllegato)
        Me.Controls.Add(Me.PannelloFrequenza)
        Me.Controls.Add(Me.PannelloPreavviso)
        Me.Controls.Add(Me.PannelloScadenza)
        Me.Controls.Add(Me.SimpleButton7)
        Me.Controls.Add(Me.SimpleButton8)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtDescrizione)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.ButtonProprietario)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmNuovoAllegatoGruppo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Allegato Gruppo"
        CType(Me.ButtonProprietario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescrizione.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PannelloFrequenza, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PannelloFrequenza.ResumeLayout(False)
        Me.PannelloFrequenza.PerformLayout()
        CType(Me.FrequenzaAggiornamento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PannelloPreavviso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PannelloPreavviso.ResumeLayout(False)
        Me.PannelloPreavviso.PerformLayout()
        CType(Me.intPreavviso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDataPreavviso.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDataPreavviso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PannelloScadenza, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PannelloScadenza.ResumeLayout(False)
        Me.PannelloScadenza.PerformLayout()
        CType(Me.chkPreavviso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDataScadenza.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDataScadenza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDataAllegato.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDataAllegato.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkScadenza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFrequenza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents ButtonProprietario As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDescrizione As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PannelloFrequenza As DevExpress.XtraEditors.PanelControl
    Friend WithEvents FrequenzaAggiornamento As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PannelloPreavviso As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents intPreavviso As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDataPreavviso As DevExpress.XtraEditors.DateEdit
    Friend WithEvents PannelloScadenza As DevExpress.XtraEditors.PanelControl
    Friend WithEvents chkPreavviso As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDataScadenza As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDataAllegato As DevExpress.XtraEditors.DateEdit
    Friend WithEvents chkScadenza As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFrequenza As DevExpress.XtraEditors.CheckEdit

End Class

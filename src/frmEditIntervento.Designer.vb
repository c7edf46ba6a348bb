<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditIntervento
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditIntervento))
        Me.txtAzienda = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.ButtonProfessionista = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.dtDataIntervento = New DevExpress.XtraEditors.DateEdit()
        Me.chkCompletato = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dtDataCompletamento = New DevExpress.XtraEditors.DateEdit()
        Me.PannelloDataCompletamento = New DevExpress.XtraEditors.PanelControl()
        Me.chkFATTURA_PROFESSIONISTA = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFATTURA_CLIENTE = New DevExpress.XtraEditors.CheckEdit()
        Me.chkINVIATO_AL_CLIENTE = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.valDurata = New DevExpress.XtraEditors.CalcEdit()
        Me.chkChiuso = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNote = New DevExpress.XtraEditors.MemoEdit()
        CType(Me.txtAzienda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonProfessionista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDataIntervento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDataIntervento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCompletato.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDataCompletamento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDataCompletamento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PannelloDataCompletamento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PannelloDataCompletamento.SuspendLayout()
        CType(Me.chkFATTURA_PROFESSIONISTA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFATTURA_CLIENTE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkINVIATO_AL_CLIENTE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.valDurata.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkChiuso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNote.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtAzienda
        '
        Me.txtAzienda.EditValue = ""
        Me.txtAzienda.Location = New System.Drawing.Point(119, 20)
        Me.txtAzienda.Name = "txtAzienda"
        Me.txtAzienda.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtAzienda.Properties.Appearance.Options.UseFont = True
        Me.txtAzienda.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAzienda.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtAzienda.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtAzienda.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtAzienda.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAzienda.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtAzienda.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtAzienda.Properties.ReadOnly = True
        Me.txtAzienda.Size = New System.Drawing.Size(464, 22)
        Me.txtAzienda.TabIndex = 300
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(21, 22)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(42, 15)
        Me.LabelControl6.TabIndex = 299
        Me.LabelControl6.Text = "Azienda"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(21, 55)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(73, 15)
        Me.LabelControl8.TabIndex = 305
        Me.LabelControl8.Text = "Professionista"
        '
        'ButtonProfessionista
        '
        Me.ButtonProfessionista.Location = New System.Drawing.Point(119, 52)
        Me.ButtonProfessionista.Name = "ButtonProfessionista"
        Me.ButtonProfessionista.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonProfessionista.Properties.Appearance.Options.UseFont = True
        Me.ButtonProfessionista.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ButtonProfessionista.Properties.AppearanceFocused.Options.UseFont = True
        Me.ButtonProfessionista.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ButtonProfessionista.Properties.ReadOnly = True
        Me.ButtonProfessionista.Size = New System.Drawing.Size(464, 22)
        Me.ButtonProfessionista.TabIndex = 304
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(21, 98)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(24, 15)
        Me.LabelControl9.TabIndex = 307
        Me.LabelControl9.Text = "Data"
        '
        'dtDataIntervento
        '
        Me.dtDataIntervento.EditValue = New Date(2024, 1, 1, 0, 0, 0, 0)
        Me.dtDataIntervento.EnterMoveNextControl = True
        Me.dtDataIntervento.Location = New System.Drawing.Point(119, 95)
        Me.dtDataIntervento.Name = "dtDataIntervento"
        Me.dtDataIntervento.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDataIntervento.Properties.Appearance.Options.UseFont = True
        Me.dtDataIntervento.Properties.Appearance.Options.UseTextOptions = True
        Me.dtDataIntervento.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.dtDataIntervento.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dtDataIntervento.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.dtDataIntervento.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.dtDataIntervento.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dtDataIntervento.Properties.AppearanceFocused.Options.UseFont = True
        Me.dtDataIntervento.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.dtDataIntervento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDataIntervento.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDataIntervento.Size = New System.Drawing.Size(101, 22)
        Me.dtDataIntervento.TabIndex = 306
        '
        'chkCompletato
        '
        Me.chkCompletato.Location = New System.Drawing.Point(21, 140)
        Me.chkCompletato.Name = "chkCompletato"
        Me.chkCompletato.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCompletato.Properties.Appearance.Options.UseFont = True
        Me.chkCompletato.Properties.Caption = "Completato"
        Me.chkCompletato.Size = New System.Drawing.Size(140, 21)
        Me.chkCompletato.TabIndex = 308
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(3, 6)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(112, 15)
        Me.LabelControl1.TabIndex = 310
        Me.LabelControl1.Text = "Data completamento"
        '
        'dtDataCompletamento
        '
        Me.dtDataCompletamento.EditValue = New Date(2024, 1, 1, 0, 0, 0, 0)
        Me.dtDataCompletamento.EnterMoveNextControl = True
        Me.dtDataCompletamento.Location = New System.Drawing.Point(141, 3)
        Me.dtDataCompletamento.Name = "dtDataCompletamento"
        Me.dtDataCompletamento.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDataCompletamento.Properties.Appearance.Options.UseFont = True
        Me.dtDataCompletamento.Properties.Appearance.Options.UseTextOptions = True
        Me.dtDataCompletamento.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.dtDataCompletamento.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dtDataCompletamento.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.dtDataCompletamento.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.dtDataCompletamento.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dtDataCompletamento.Properties.AppearanceFocused.Options.UseFont = True
        Me.dtDataCompletamento.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.dtDataCompletamento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDataCompletamento.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDataCompletamento.Size = New System.Drawing.Size(101, 22)
        Me.dtDataCompletamento.TabIndex = 309
        '
        'PannelloDataCompletamento
        '
        Me.PannelloDataCompletamento.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PannelloDataCompletamento.Controls.Add(Me.chkFATTURA_PROFESSIONISTA)
        Me.PannelloDataCompletamento.Controls.Add(Me.chkFATTURA_CLIENTE)
        Me.PannelloDataCompletamento.Controls.Add(Me.chkINVIATO_AL_CLIENTE)
        Me.PannelloDataCompletamento.Controls.Add(Me.LabelControl2)
        Me.PannelloDataCompletamento.Controls.Add(Me.valDurata)
        Me.PannelloDataCompletamento.Controls.Add(Me.LabelControl1)
        Me.PannelloDataCompletamento.Controls.Add(Me.dtDataCompletamento)
        Me.PannelloDataCompletamento.Location = New System.Drawing.Point(172, 136)
        Me.PannelloDataCompletamento.Name = "PannelloDataCompletamento"
        Me.PannelloDataCompletamento.Size = New System.Drawing.Size(411, 150)
        Me.PannelloDataCompletamento.TabIndex = 311
        Me.PannelloDataCompletamento.Visible = False
        '
        'chkFATTURA_PROFESSIONISTA
        '
        Me.chkFATTURA_PROFESSIONISTA.Location = New System.Drawing.Point(3, 123)
        Me.chkFATTURA_PROFESSIONISTA.Name = "chkFATTURA_PROFESSIONISTA"
        Me.chkFATTURA_PROFESSIONISTA.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFATTURA_PROFESSIONISTA.Properties.Appearance.Options.UseFont = True
        Me.chkFATTURA_PROFESSIONISTA.Properties.Caption = "Ricevuta fattura dal professionista"
        Me.chkFATTURA_PROFESSIONISTA.Size = New System.Drawing.Size(284, 21)
        Me.chkFATTURA_PROFESSIONISTA.TabIndex = 315
        '
        'chkFATTURA_CLIENTE
        '
        Me.chkFATTURA_CLIENTE.Location = New System.Drawing.Point(3, 96)
        Me.chkFATTURA_CLIENTE.Name = "chkFATTURA_CLIENTE"
        Me.chkFATTURA_CLIENTE.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFATTURA_CLIENTE.Properties.Appearance.Options.UseFont = True
        Me.chkFATTURA_CLIENTE.Properties.Caption = "Fatturato al cliente"
        Me.chkFATTURA_CLIENTE.Size = New System.Drawing.Size(284, 21)
        Me.chkFATTURA_CLIENTE.TabIndex = 314
        '
        'chkINVIATO_AL_CLIENTE
        '
        Me.chkINVIATO_AL_CLIENTE.Location = New System.Drawing.Point(3, 69)
        Me.chkINVIATO_AL_CLIENTE.Name = "chkINVIATO_AL_CLIENTE"
        Me.chkINVIATO_AL_CLIENTE.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkINVIATO_AL_CLIENTE.Properties.Appearance.Options.UseFont = True
        Me.chkINVIATO_AL_CLIENTE.Properties.Caption = "Allegato inviato al cliente"
        Me.chkINVIATO_AL_CLIENTE.Size = New System.Drawing.Size(284, 21)
        Me.chkINVIATO_AL_CLIENTE.TabIndex = 313
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(3, 37)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(83, 15)
        Me.LabelControl2.TabIndex = 312
        Me.LabelControl2.Text = "Ore da fatturare"
        '
        'valDurata
        '
        Me.valDurata.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.valDurata.EnterMoveNextControl = True
        Me.valDurata.Location = New System.Drawing.Point(141, 31)
        Me.valDurata.Name = "valDurata"
        Me.valDurata.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valDurata.Properties.Appearance.Options.UseFont = True
        Me.valDurata.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.valDurata.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.valDurata.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.valDurata.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.valDurata.Properties.AppearanceFocused.Options.UseFont = True
        Me.valDurata.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.valDurata.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.valDurata.Properties.DisplayFormat.FormatString = "n2"
        Me.valDurata.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.valDurata.Properties.EditFormat.FormatString = "n2"
        Me.valDurata.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.valDurata.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.valDurata.Properties.MaskSettings.Set("mask", "n2")
        Me.valDurata.Properties.NullText = "0"
        Me.valDurata.Properties.Precision = 2
        Me.valDurata.Size = New System.Drawing.Size(75, 22)
        Me.valDurata.TabIndex = 311
        '
        'chkChiuso
        '
        Me.chkChiuso.Location = New System.Drawing.Point(21, 498)
        Me.chkChiuso.Name = "chkChiuso"
        Me.chkChiuso.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkChiuso.Properties.Appearance.Options.UseFont = True
        Me.chkChiuso.Properties.Caption = "Chiuso"
        Me.chkChiuso.Size = New System.Drawing.Size(140, 21)
        Me.chkChiuso.TabIndex = 312
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton7.Location = New System.Drawing.Point(544, 510)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton7.TabIndex = 314
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton8.Location = New System.Drawing.Point(499, 510)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton8.TabIndex = 313
        Me.SimpleButton8.ToolTip = "Sposta giù"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(21, 305)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(26, 15)
        Me.LabelControl3.TabIndex = 316
        Me.LabelControl3.Text = "Note"
        '
        'txtNote
        '
        Me.txtNote.Location = New System.Drawing.Point(119, 304)
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtNote.Properties.Appearance.Options.UseFont = True
        Me.txtNote.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtNote.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtNote.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNote.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtNote.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtNote.Size = New System.Drawing.Size(464, 176)
        Me.txtNote.TabIndex = 315
        '
        'frmEditIntervento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(594, 562)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.SimpleButton7)
        Me.Controls.Add(Me.SimpleButton8)
        Me.Controls.Add(Me.chkChiuso)
        Me.Controls.Add(Me.PannelloDataCompletamento)
        Me.Controls.Add(Me.chkCompletato)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.dtDataIntervento)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.ButtonProfessionista)
        Me.Controls.Add(Me.txtAzienda)
        Me.Controls.Add(Me.LabelControl6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmEditIntervento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Intervento Professionista"
        CType(Me.txtAzienda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonProfessionista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDataIntervento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDataIntervento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCompletato.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDataCompletamento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDataCompletamento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PannelloDataCompletamento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PannelloDataCompletamento.ResumeLayout(False)
        Me.PannelloDataCompletamento.PerformLayout()
        CType(Me.chkFATTURA_PROFESSIONISTA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFATTURA_CLIENTE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkINVIATO_AL_CLIENTE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.valDurata.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkChiuso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNote.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtAzienda As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ButtonProfessionista As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDataIntervento As DevExpress.XtraEditors.DateEdit
    Friend WithEvents chkCompletato As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDataCompletamento As DevExpress.XtraEditors.DateEdit
    Friend WithEvents PannelloDataCompletamento As DevExpress.XtraEditors.PanelControl
    Friend WithEvents chkFATTURA_PROFESSIONISTA As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFATTURA_CLIENTE As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkINVIATO_AL_CLIENTE As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents valDurata As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents chkChiuso As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNote As DevExpress.XtraEditors.MemoEdit
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAziEditDomanda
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAziEditDomanda))
        Me.txtDomanda = New DevExpress.XtraEditors.MemoEdit()
        Me.chkRNO = New DevExpress.XtraEditors.CheckEdit()
        Me.chkRSI = New DevExpress.XtraEditors.CheckEdit()
        Me.chkRNA = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.PannelloTasti = New DevExpress.XtraEditors.PanelControl()
        Me.PannelloDomandaAggiuntiva = New DevExpress.XtraEditors.PanelControl()
        Me.PannelloProfessionista = New DevExpress.XtraEditors.PanelControl()
        Me.chkCompletato = New DevExpress.XtraEditors.CheckEdit()
        Me.ButtonProfessionista = New DevExpress.XtraEditors.ButtonEdit()
        Me.chkAssegnato = New DevExpress.XtraEditors.CheckEdit()
        Me.chkANO = New DevExpress.XtraEditors.CheckEdit()
        Me.chkASI = New DevExpress.XtraEditors.CheckEdit()
        Me.txtDomandaAggiuntiva = New DevExpress.XtraEditors.MemoEdit()
        Me.ButtonModello = New DevExpress.XtraEditors.SimpleButton()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PannelloNote = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAnnotazioni = New DevExpress.XtraEditors.MemoEdit()
        Me.GridModelli = New DevExpress.XtraGrid.GridControl()
        Me.GridViewModelli = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelModelli = New DevExpress.XtraEditors.PanelControl()
        CType(Me.txtDomanda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRNO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRSI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRNA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PannelloTasti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PannelloTasti.SuspendLayout()
        CType(Me.PannelloDomandaAggiuntiva, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PannelloDomandaAggiuntiva.SuspendLayout()
        CType(Me.PannelloProfessionista, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PannelloProfessionista.SuspendLayout()
        CType(Me.chkCompletato.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonProfessionista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAssegnato.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkANO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkASI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDomandaAggiuntiva.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PannelloNote, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PannelloNote.SuspendLayout()
        CType(Me.txtAnnotazioni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridModelli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewModelli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelModelli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelModelli.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtDomanda
        '
        Me.txtDomanda.Location = New System.Drawing.Point(12, 12)
        Me.txtDomanda.Name = "txtDomanda"
        Me.txtDomanda.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDomanda.Properties.Appearance.Options.UseFont = True
        Me.txtDomanda.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDomanda.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDomanda.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDomanda.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtDomanda.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtDomanda.Size = New System.Drawing.Size(807, 89)
        Me.txtDomanda.TabIndex = 156
        '
        'chkRNO
        '
        Me.chkRNO.Location = New System.Drawing.Point(697, 108)
        Me.chkRNO.Name = "chkRNO"
        Me.chkRNO.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRNO.Properties.Appearance.Options.UseFont = True
        Me.chkRNO.Properties.Caption = "NO"
        Me.chkRNO.Size = New System.Drawing.Size(58, 25)
        Me.chkRNO.TabIndex = 163
        '
        'chkRSI
        '
        Me.chkRSI.Location = New System.Drawing.Point(637, 108)
        Me.chkRSI.Name = "chkRSI"
        Me.chkRSI.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRSI.Properties.Appearance.Options.UseFont = True
        Me.chkRSI.Properties.Caption = "SI"
        Me.chkRSI.Size = New System.Drawing.Size(54, 25)
        Me.chkRSI.TabIndex = 162
        '
        'chkRNA
        '
        Me.chkRNA.Location = New System.Drawing.Point(761, 108)
        Me.chkRNA.Name = "chkRNA"
        Me.chkRNA.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRNA.Properties.Appearance.Options.UseFont = True
        Me.chkRNA.Properties.Caption = "N/A"
        Me.chkRNA.Size = New System.Drawing.Size(58, 25)
        Me.chkRNA.TabIndex = 164
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton7.Location = New System.Drawing.Point(48, 3)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton7.TabIndex = 355
        Me.SimpleButton7.ToolTip = "Annulla"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton8.Location = New System.Drawing.Point(3, 3)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton8.TabIndex = 354
        Me.SimpleButton8.ToolTip = "Registra"
        '
        'PannelloTasti
        '
        Me.PannelloTasti.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PannelloTasti.Controls.Add(Me.SimpleButton8)
        Me.PannelloTasti.Controls.Add(Me.SimpleButton7)
        Me.PannelloTasti.Location = New System.Drawing.Point(727, 501)
        Me.PannelloTasti.Name = "PannelloTasti"
        Me.PannelloTasti.Size = New System.Drawing.Size(92, 47)
        Me.PannelloTasti.TabIndex = 356
        '
        'PannelloDomandaAggiuntiva
        '
        Me.PannelloDomandaAggiuntiva.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PannelloDomandaAggiuntiva.Controls.Add(Me.PannelloProfessionista)
        Me.PannelloDomandaAggiuntiva.Controls.Add(Me.chkANO)
        Me.PannelloDomandaAggiuntiva.Controls.Add(Me.chkASI)
        Me.PannelloDomandaAggiuntiva.Controls.Add(Me.txtDomandaAggiuntiva)
        Me.PannelloDomandaAggiuntiva.Location = New System.Drawing.Point(9, 234)
        Me.PannelloDomandaAggiuntiva.Name = "PannelloDomandaAggiuntiva"
        Me.PannelloDomandaAggiuntiva.Size = New System.Drawing.Size(819, 149)
        Me.PannelloDomandaAggiuntiva.TabIndex = 357
        Me.PannelloDomandaAggiuntiva.Visible = False
        '
        'PannelloProfessionista
        '
        Me.PannelloProfessionista.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PannelloProfessionista.Controls.Add(Me.chkCompletato)
        Me.PannelloProfessionista.Controls.Add(Me.ButtonProfessionista)
        Me.PannelloProfessionista.Controls.Add(Me.chkAssegnato)
        Me.PannelloProfessionista.Location = New System.Drawing.Point(4, 87)
        Me.PannelloProfessionista.Name = "PannelloProfessionista"
        Me.PannelloProfessionista.Size = New System.Drawing.Size(812, 59)
        Me.PannelloProfessionista.TabIndex = 166
        Me.PannelloProfessionista.Visible = False
        '
        'chkCompletato
        '
        Me.chkCompletato.Enabled = False
        Me.chkCompletato.Location = New System.Drawing.Point(221, 32)
        Me.chkCompletato.Name = "chkCompletato"
        Me.chkCompletato.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCompletato.Properties.Appearance.Options.UseFont = True
        Me.chkCompletato.Properties.Caption = "Attività completata"
        Me.chkCompletato.Size = New System.Drawing.Size(212, 21)
        Me.chkCompletato.TabIndex = 176
        '
        'ButtonProfessionista
        '
        Me.ButtonProfessionista.Location = New System.Drawing.Point(221, 4)
        Me.ButtonProfessionista.Name = "ButtonProfessionista"
        Me.ButtonProfessionista.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonProfessionista.Properties.Appearance.Options.UseFont = True
        Me.ButtonProfessionista.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ButtonProfessionista.Properties.AppearanceFocused.Options.UseFont = True
        Me.ButtonProfessionista.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ButtonProfessionista.Properties.ReadOnly = True
        Me.ButtonProfessionista.Size = New System.Drawing.Size(511, 22)
        Me.ButtonProfessionista.TabIndex = 175
        '
        'chkAssegnato
        '
        Me.chkAssegnato.Enabled = False
        Me.chkAssegnato.Location = New System.Drawing.Point(3, 3)
        Me.chkAssegnato.Name = "chkAssegnato"
        Me.chkAssegnato.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAssegnato.Properties.Appearance.Options.UseFont = True
        Me.chkAssegnato.Properties.Caption = "Assegnato al professionista"
        Me.chkAssegnato.Size = New System.Drawing.Size(212, 21)
        Me.chkAssegnato.TabIndex = 44
        '
        'chkANO
        '
        Me.chkANO.Location = New System.Drawing.Point(689, 55)
        Me.chkANO.Name = "chkANO"
        Me.chkANO.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkANO.Properties.Appearance.Options.UseFont = True
        Me.chkANO.Properties.Caption = "NO"
        Me.chkANO.Size = New System.Drawing.Size(58, 25)
        Me.chkANO.TabIndex = 165
        '
        'chkASI
        '
        Me.chkASI.Location = New System.Drawing.Point(629, 55)
        Me.chkASI.Name = "chkASI"
        Me.chkASI.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkASI.Properties.Appearance.Options.UseFont = True
        Me.chkASI.Properties.Caption = "SI"
        Me.chkASI.Size = New System.Drawing.Size(54, 25)
        Me.chkASI.TabIndex = 164
        '
        'txtDomandaAggiuntiva
        '
        Me.txtDomandaAggiuntiva.Location = New System.Drawing.Point(4, 5)
        Me.txtDomandaAggiuntiva.Name = "txtDomandaAggiuntiva"
        Me.txtDomandaAggiuntiva.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDomandaAggiuntiva.Properties.Appearance.Options.UseFont = True
        Me.txtDomandaAggiuntiva.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDomandaAggiuntiva.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDomandaAggiuntiva.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDomandaAggiuntiva.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtDomandaAggiuntiva.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtDomandaAggiuntiva.Size = New System.Drawing.Size(807, 44)
        Me.txtDomandaAggiuntiva.TabIndex = 157
        '
        'ButtonModello
        '
        Me.ButtonModello.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonModello.Appearance.Options.UseFont = True
        Me.ButtonModello.ImageOptions.SvgImage = CType(resources.GetObject("ButtonModello.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ButtonModello.Location = New System.Drawing.Point(564, 69)
        Me.ButtonModello.Name = "ButtonModello"
        Me.ButtonModello.Size = New System.Drawing.Size(39, 40)
        Me.ButtonModello.TabIndex = 358
        Me.ButtonModello.ToolTip = "Download Modello"
        '
        'PannelloNote
        '
        Me.PannelloNote.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PannelloNote.Controls.Add(Me.LabelControl6)
        Me.PannelloNote.Controls.Add(Me.txtAnnotazioni)
        Me.PannelloNote.Location = New System.Drawing.Point(9, 388)
        Me.PannelloNote.Name = "PannelloNote"
        Me.PannelloNote.Size = New System.Drawing.Size(819, 98)
        Me.PannelloNote.TabIndex = 359
        Me.PannelloNote.Visible = False
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(4, 6)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(64, 15)
        Me.LabelControl6.TabIndex = 158
        Me.LabelControl6.Text = "Annotazioni"
        '
        'txtAnnotazioni
        '
        Me.txtAnnotazioni.Location = New System.Drawing.Point(4, 27)
        Me.txtAnnotazioni.Name = "txtAnnotazioni"
        Me.txtAnnotazioni.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtAnnotazioni.Properties.Appearance.Options.UseFont = True
        Me.txtAnnotazioni.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtAnnotazioni.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtAnnotazioni.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAnnotazioni.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtAnnotazioni.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtAnnotazioni.Size = New System.Drawing.Size(807, 67)
        Me.txtAnnotazioni.TabIndex = 157
        '
        'GridModelli
        '
        Me.GridModelli.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridModelli.Location = New System.Drawing.Point(175, 3)
        Me.GridModelli.MainView = Me.GridViewModelli
        Me.GridModelli.Name = "GridModelli"
        Me.GridModelli.Size = New System.Drawing.Size(383, 106)
        Me.GridModelli.TabIndex = 361
        Me.GridModelli.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewModelli})
        '
        'GridViewModelli
        '
        Me.GridViewModelli.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.GridViewModelli.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewModelli.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.GridViewModelli.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewModelli.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewModelli.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewModelli.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridViewModelli.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewModelli.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewModelli.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewModelli.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridViewModelli.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridViewModelli.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewModelli.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewModelli.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewModelli.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewModelli.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridViewModelli.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewModelli.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewModelli.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewModelli.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewModelli.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridViewModelli.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewModelli.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewModelli.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewModelli.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridViewModelli.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridViewModelli.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridViewModelli.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridViewModelli.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridViewModelli.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewModelli.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.GridViewModelli.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridViewModelli.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewModelli.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewModelli.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridViewModelli.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridViewModelli.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewModelli.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewModelli.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridViewModelli.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridViewModelli.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewModelli.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridViewModelli.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridViewModelli.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridViewModelli.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewModelli.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewModelli.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.GroupPanel.Options.UseFont = True
        Me.GridViewModelli.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewModelli.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridViewModelli.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.GridViewModelli.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridViewModelli.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewModelli.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewModelli.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewModelli.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewModelli.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewModelli.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewModelli.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.GridViewModelli.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridViewModelli.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridViewModelli.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewModelli.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridViewModelli.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.OddRow.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridViewModelli.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.GridViewModelli.Appearance.Preview.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.Preview.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridViewModelli.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.GridViewModelli.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewModelli.Appearance.Row.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.Row.Options.UseFont = True
        Me.GridViewModelli.Appearance.Row.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.Row.Options.UseTextOptions = True
        Me.GridViewModelli.Appearance.Row.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridViewModelli.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewModelli.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridViewModelli.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridViewModelli.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewModelli.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridViewModelli.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewModelli.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridViewModelli.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn9})
        Me.GridViewModelli.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridViewModelli.GridControl = Me.GridModelli
        Me.GridViewModelli.Name = "GridViewModelli"
        Me.GridViewModelli.OptionsBehavior.Editable = False
        Me.GridViewModelli.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewModelli.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewModelli.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewModelli.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GridViewModelli.OptionsView.ShowAutoFilterRow = True
        Me.GridViewModelli.OptionsView.ShowGroupPanel = False
        Me.GridViewModelli.PaintStyleName = "Skin"
        Me.GridViewModelli.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.LiveVertScroll
        Me.GridViewModelli.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "DESCRIZIONE"
        Me.GridColumn9.FieldName = "DESCRIZIONE"
        Me.GridColumn9.MaxWidth = 343
        Me.GridColumn9.MinWidth = 343
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 0
        Me.GridColumn9.Width = 343
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(156, 15)
        Me.LabelControl8.TabIndex = 360
        Me.LabelControl8.Text = "Modelli proposti in download"
        '
        'PanelModelli
        '
        Me.PanelModelli.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelModelli.Controls.Add(Me.LabelControl8)
        Me.PanelModelli.Controls.Add(Me.GridModelli)
        Me.PanelModelli.Controls.Add(Me.ButtonModello)
        Me.PanelModelli.Location = New System.Drawing.Point(9, 108)
        Me.PanelModelli.Name = "PanelModelli"
        Me.PanelModelli.Size = New System.Drawing.Size(606, 115)
        Me.PanelModelli.TabIndex = 362
        Me.PanelModelli.Visible = False
        '
        'frmAziEditDomanda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(831, 554)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelModelli)
        Me.Controls.Add(Me.PannelloNote)
        Me.Controls.Add(Me.PannelloDomandaAggiuntiva)
        Me.Controls.Add(Me.PannelloTasti)
        Me.Controls.Add(Me.chkRNA)
        Me.Controls.Add(Me.chkRNO)
        Me.Controls.Add(Me.chkRSI)
        Me.Controls.Add(Me.txtDomanda)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmAziEditDomanda"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Domanda"
        CType(Me.txtDomanda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRNO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRSI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRNA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PannelloTasti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PannelloTasti.ResumeLayout(False)
        CType(Me.PannelloDomandaAggiuntiva, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PannelloDomandaAggiuntiva.ResumeLayout(False)
        CType(Me.PannelloProfessionista, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PannelloProfessionista.ResumeLayout(False)
        CType(Me.chkCompletato.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonProfessionista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAssegnato.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkANO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkASI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDomandaAggiuntiva.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PannelloNote, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PannelloNote.ResumeLayout(False)
        Me.PannelloNote.PerformLayout()
        CType(Me.txtAnnotazioni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridModelli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewModelli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelModelli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelModelli.ResumeLayout(False)
        Me.PanelModelli.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtDomanda As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents chkRNO As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkRSI As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkRNA As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PannelloTasti As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PannelloDomandaAggiuntiva As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtDomandaAggiuntiva As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents chkANO As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkASI As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ButtonModello As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PannelloNote As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtAnnotazioni As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PannelloProfessionista As DevExpress.XtraEditors.PanelControl
    Friend WithEvents chkAssegnato As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCompletato As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ButtonProfessionista As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents GridModelli As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewModelli As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelModelli As DevExpress.XtraEditors.PanelControl
End Class

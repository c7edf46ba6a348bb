<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCliDomande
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCliDomande))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue3 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule4 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue4 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridDomande = New DevExpress.XtraGrid.GridControl()
        Me.GridViewDomande = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdElimina = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdAggiorna = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdNuovo = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControlAllegati = New DevExpress.XtraGrid.GridControl()
        Me.GridViewAllegati = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PannelloAllegati = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtNote = New DevExpress.XtraEditors.MemoEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridDomande, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewDomande, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlAllegati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewAllegati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PannelloAllegati, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PannelloAllegati.SuspendLayout()
        CType(Me.txtNote.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.Caption = "SC"
        Me.GridColumn11.FieldName = "SCADUTO"
        Me.GridColumn11.MaxWidth = 30
        Me.GridColumn11.MinWidth = 30
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 0
        Me.GridColumn11.Width = 30
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(803, 648)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton6.TabIndex = 249
        Me.SimpleButton6.ToolTip = "Chiudi"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(12, 194)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton2.TabIndex = 248
        Me.SimpleButton2.ToolTip = "Modifica"
        '
        'GridDomande
        '
        Me.GridDomande.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridDomande.Location = New System.Drawing.Point(12, 12)
        Me.GridDomande.MainView = Me.GridViewDomande
        Me.GridDomande.Name = "GridDomande"
        Me.GridDomande.Size = New System.Drawing.Size(830, 176)
        Me.GridDomande.TabIndex = 247
        Me.GridDomande.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewDomande})
        '
        'GridViewDomande
        '
        Me.GridViewDomande.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.GridViewDomande.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewDomande.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.GridViewDomande.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewDomande.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewDomande.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewDomande.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewDomande.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewDomande.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridViewDomande.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewDomande.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewDomande.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewDomande.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewDomande.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewDomande.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridViewDomande.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewDomande.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridViewDomande.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewDomande.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewDomande.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewDomande.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewDomande.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewDomande.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewDomande.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridViewDomande.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewDomande.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewDomande.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewDomande.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewDomande.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewDomande.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewDomande.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridViewDomande.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewDomande.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewDomande.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewDomande.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewDomande.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewDomande.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridViewDomande.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewDomande.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridViewDomande.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridViewDomande.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewDomande.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewDomande.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridViewDomande.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridViewDomande.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewDomande.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewDomande.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewDomande.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.GridViewDomande.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridViewDomande.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewDomande.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewDomande.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewDomande.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewDomande.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridViewDomande.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridViewDomande.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewDomande.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewDomande.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewDomande.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewDomande.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridViewDomande.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridViewDomande.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewDomande.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewDomande.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridViewDomande.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridViewDomande.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridViewDomande.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridViewDomande.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewDomande.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewDomande.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridViewDomande.Appearance.GroupPanel.Options.UseFont = True
        Me.GridViewDomande.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridViewDomande.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewDomande.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridViewDomande.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridViewDomande.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridViewDomande.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.GridViewDomande.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridViewDomande.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewDomande.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewDomande.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewDomande.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewDomande.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewDomande.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewDomande.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewDomande.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewDomande.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewDomande.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewDomande.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.GridViewDomande.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridViewDomande.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridViewDomande.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridViewDomande.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewDomande.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridViewDomande.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewDomande.Appearance.OddRow.Options.UseForeColor = True
        Me.GridViewDomande.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridViewDomande.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.GridViewDomande.Appearance.Preview.Options.UseBackColor = True
        Me.GridViewDomande.Appearance.Preview.Options.UseForeColor = True
        Me.GridViewDomande.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridViewDomande.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.GridViewDomande.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewDomande.Appearance.Row.Options.UseBackColor = True
        Me.GridViewDomande.Appearance.Row.Options.UseFont = True
        Me.GridViewDomande.Appearance.Row.Options.UseForeColor = True
        Me.GridViewDomande.Appearance.Row.Options.UseTextOptions = True
        Me.GridViewDomande.Appearance.Row.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridViewDomande.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewDomande.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridViewDomande.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewDomande.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridViewDomande.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewDomande.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewDomande.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewDomande.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridViewDomande.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewDomande.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridViewDomande.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn9, Me.GridColumn4, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn8, Me.GridColumn7, Me.GridColumn10})
        Me.GridViewDomande.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Name = "VALIDATO"
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue1.Expression = "[VALIDATO] = 0"
        GridFormatRule1.Rule = FormatConditionRuleValue1
        GridFormatRule2.ApplyToRow = True
        GridFormatRule2.Name = "ATTIVITA RICHIESTA"
        FormatConditionRuleValue2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        FormatConditionRuleValue2.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue2.Expression = "[A_INTERVENTO] = 1"
        GridFormatRule2.Rule = FormatConditionRuleValue2
        Me.GridViewDomande.FormatRules.Add(GridFormatRule1)
        Me.GridViewDomande.FormatRules.Add(GridFormatRule2)
        Me.GridViewDomande.GridControl = Me.GridDomande
        Me.GridViewDomande.Name = "GridViewDomande"
        Me.GridViewDomande.OptionsBehavior.Editable = False
        Me.GridViewDomande.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewDomande.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewDomande.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewDomande.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleIfExpanded
        Me.GridViewDomande.OptionsView.ShowAutoFilterRow = True
        Me.GridViewDomande.OptionsView.ShowGroupPanel = False
        Me.GridViewDomande.PaintStyleName = "Skin"
        Me.GridViewDomande.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.LiveVertScroll
        Me.GridViewDomande.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "DESCRIZIONE"
        Me.GridColumn9.FieldName = "DOMANDA"
        Me.GridColumn9.MaxWidth = 554
        Me.GridColumn9.MinWidth = 554
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 1
        Me.GridColumn9.Width = 554
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn4.Caption = "ORDINE"
        Me.GridColumn4.FieldName = "ORDINE"
        Me.GridColumn4.MaxWidth = 60
        Me.GridColumn4.MinWidth = 60
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 60
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "SI"
        Me.GridColumn1.FieldName = "R_SI"
        Me.GridColumn1.MaxWidth = 30
        Me.GridColumn1.MinWidth = 30
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.Width = 30
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "NO"
        Me.GridColumn2.FieldName = "R_NO"
        Me.GridColumn2.MaxWidth = 30
        Me.GridColumn2.MinWidth = 30
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 3
        Me.GridColumn2.Width = 30
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "n/a"
        Me.GridColumn3.FieldName = "R_NA"
        Me.GridColumn3.MaxWidth = 30
        Me.GridColumn3.MinWidth = 30
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 4
        Me.GridColumn3.Width = 30
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "V"
        Me.GridColumn8.FieldName = "VALIDATO"
        Me.GridColumn8.MaxWidth = 30
        Me.GridColumn8.MinWidth = 30
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 5
        Me.GridColumn8.Width = 30
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "IF"
        Me.GridColumn7.FieldName = "A_SI"
        Me.GridColumn7.MaxWidth = 30
        Me.GridColumn7.MinWidth = 30
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        Me.GridColumn7.Width = 30
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.Caption = "C"
        Me.GridColumn10.FieldName = "A_COMPLETATO"
        Me.GridColumn10.MaxWidth = 30
        Me.GridColumn10.MinWidth = 30
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 7
        Me.GridColumn10.Width = 30
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton3.Location = New System.Drawing.Point(138, 3)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton3.TabIndex = 267
        Me.SimpleButton3.ToolTip = "Visualizza il file selezionato"
        '
        'cmdElimina
        '
        Me.cmdElimina.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdElimina.Appearance.Options.UseFont = True
        Me.cmdElimina.ImageOptions.SvgImage = CType(resources.GetObject("cmdElimina.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdElimina.Location = New System.Drawing.Point(197, 3)
        Me.cmdElimina.Name = "cmdElimina"
        Me.cmdElimina.Size = New System.Drawing.Size(39, 40)
        Me.cmdElimina.TabIndex = 266
        Me.cmdElimina.ToolTip = "Cancella"
        '
        'cmdAggiorna
        '
        Me.cmdAggiorna.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAggiorna.Appearance.Options.UseFont = True
        Me.cmdAggiorna.ImageOptions.SvgImage = CType(resources.GetObject("cmdAggiorna.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAggiorna.Location = New System.Drawing.Point(259, 3)
        Me.cmdAggiorna.Name = "cmdAggiorna"
        Me.cmdAggiorna.Size = New System.Drawing.Size(39, 40)
        Me.cmdAggiorna.TabIndex = 265
        Me.cmdAggiorna.ToolTip = "Carica una nuova versione del file"
        Me.cmdAggiorna.Visible = False
        '
        'cmdNuovo
        '
        Me.cmdNuovo.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNuovo.Appearance.Options.UseFont = True
        Me.cmdNuovo.ImageOptions.SvgImage = CType(resources.GetObject("cmdNuovo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdNuovo.Location = New System.Drawing.Point(3, 3)
        Me.cmdNuovo.Name = "cmdNuovo"
        Me.cmdNuovo.Size = New System.Drawing.Size(39, 40)
        Me.cmdNuovo.TabIndex = 264
        Me.cmdNuovo.ToolTip = "Aggiungi"
        '
        'GridControlAllegati
        '
        Me.GridControlAllegati.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControlAllegati.Location = New System.Drawing.Point(12, 240)
        Me.GridControlAllegati.MainView = Me.GridViewAllegati
        Me.GridControlAllegati.Name = "GridControlAllegati"
        Me.GridControlAllegati.Size = New System.Drawing.Size(830, 338)
        Me.GridControlAllegati.TabIndex = 263
        Me.GridControlAllegati.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewAllegati})
        '
        'GridViewAllegati
        '
        Me.GridViewAllegati.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.GridViewAllegati.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewAllegati.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.GridViewAllegati.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewAllegati.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewAllegati.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewAllegati.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewAllegati.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewAllegati.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridViewAllegati.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewAllegati.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewAllegati.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewAllegati.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewAllegati.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewAllegati.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridViewAllegati.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewAllegati.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridViewAllegati.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewAllegati.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewAllegati.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewAllegati.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewAllegati.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewAllegati.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAllegati.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridViewAllegati.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAllegati.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewAllegati.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewAllegati.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewAllegati.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewAllegati.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewAllegati.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridViewAllegati.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAllegati.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewAllegati.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewAllegati.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewAllegati.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewAllegati.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridViewAllegati.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewAllegati.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridViewAllegati.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridViewAllegati.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewAllegati.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewAllegati.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridViewAllegati.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridViewAllegati.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewAllegati.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewAllegati.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewAllegati.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.GridViewAllegati.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridViewAllegati.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewAllegati.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewAllegati.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewAllegati.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewAllegati.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridViewAllegati.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridViewAllegati.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewAllegati.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewAllegati.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewAllegati.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewAllegati.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridViewAllegati.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridViewAllegati.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewAllegati.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewAllegati.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridViewAllegati.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridViewAllegati.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridViewAllegati.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridViewAllegati.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewAllegati.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewAllegati.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridViewAllegati.Appearance.GroupPanel.Options.UseFont = True
        Me.GridViewAllegati.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridViewAllegati.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewAllegati.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridViewAllegati.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridViewAllegati.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridViewAllegati.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.GridViewAllegati.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridViewAllegati.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewAllegati.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewAllegati.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewAllegati.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewAllegati.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewAllegati.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewAllegati.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewAllegati.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAllegati.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewAllegati.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewAllegati.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.GridViewAllegati.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridViewAllegati.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridViewAllegati.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridViewAllegati.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewAllegati.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridViewAllegati.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewAllegati.Appearance.OddRow.Options.UseForeColor = True
        Me.GridViewAllegati.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridViewAllegati.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.GridViewAllegati.Appearance.Preview.Options.UseBackColor = True
        Me.GridViewAllegati.Appearance.Preview.Options.UseForeColor = True
        Me.GridViewAllegati.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridViewAllegati.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.GridViewAllegati.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewAllegati.Appearance.Row.Options.UseBackColor = True
        Me.GridViewAllegati.Appearance.Row.Options.UseFont = True
        Me.GridViewAllegati.Appearance.Row.Options.UseForeColor = True
        Me.GridViewAllegati.Appearance.Row.Options.UseTextOptions = True
        Me.GridViewAllegati.Appearance.Row.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridViewAllegati.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewAllegati.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridViewAllegati.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewAllegati.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridViewAllegati.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewAllegati.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewAllegati.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewAllegati.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridViewAllegati.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewAllegati.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridViewAllegati.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn11, Me.GridColumn13, Me.GridColumn12, Me.GridColumn5, Me.GridColumn6})
        Me.GridViewAllegati.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        GridFormatRule3.ApplyToRow = True
        GridFormatRule3.Name = "ALLEGATO_SCADUTO"
        FormatConditionRuleValue3.Appearance.BackColor = System.Drawing.Color.Maroon
        FormatConditionRuleValue3.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleValue3.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue3.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue3.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue3.Expression = "[SCADUTO]=1"
        GridFormatRule3.Rule = FormatConditionRuleValue3
        GridFormatRule4.Column = Me.GridColumn11
        GridFormatRule4.ColumnApplyTo = Me.GridColumn11
        GridFormatRule4.Name = "SCADENZA"
        GridFormatRule4.Rule = FormatConditionRuleValue4
        Me.GridViewAllegati.FormatRules.Add(GridFormatRule3)
        Me.GridViewAllegati.FormatRules.Add(GridFormatRule4)
        Me.GridViewAllegati.GridControl = Me.GridControlAllegati
        Me.GridViewAllegati.Name = "GridViewAllegati"
        Me.GridViewAllegati.OptionsBehavior.Editable = False
        Me.GridViewAllegati.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewAllegati.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewAllegati.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewAllegati.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleIfExpanded
        Me.GridViewAllegati.OptionsView.ShowAutoFilterRow = True
        Me.GridViewAllegati.OptionsView.ShowGroupPanel = False
        Me.GridViewAllegati.OptionsView.ShowViewCaption = True
        Me.GridViewAllegati.PaintStyleName = "Skin"
        Me.GridViewAllegati.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.LiveVertScroll
        Me.GridViewAllegati.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.GridViewAllegati.ViewCaption = "ELENCO ALLEGATI"
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "SCADENZA"
        Me.GridColumn13.DisplayFormat.FormatString = "d"
        Me.GridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn13.FieldName = "DATA_SCADENZA"
        Me.GridColumn13.MaxWidth = 80
        Me.GridColumn13.MinWidth = 80
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 1
        Me.GridColumn13.Width = 80
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "PREAVVISO"
        Me.GridColumn12.DisplayFormat.FormatString = "d"
        Me.GridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn12.FieldName = "DATA_PREAVVISO"
        Me.GridColumn12.MaxWidth = 80
        Me.GridColumn12.MinWidth = 80
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 2
        Me.GridColumn12.Width = 80
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "DESCRIZIONE"
        Me.GridColumn5.FieldName = "DESCRIZIONE"
        Me.GridColumn5.MaxWidth = 460
        Me.GridColumn5.MinWidth = 460
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 3
        Me.GridColumn5.Width = 460
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "IDENTIFICATIVO"
        Me.GridColumn6.FieldName = "IDENTIFICATIVO"
        Me.GridColumn6.MaxWidth = 140
        Me.GridColumn6.MinWidth = 140
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 4
        Me.GridColumn6.Width = 140
        '
        'PannelloAllegati
        '
        Me.PannelloAllegati.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PannelloAllegati.Controls.Add(Me.SimpleButton4)
        Me.PannelloAllegati.Controls.Add(Me.SimpleButton7)
        Me.PannelloAllegati.Controls.Add(Me.cmdNuovo)
        Me.PannelloAllegati.Controls.Add(Me.SimpleButton3)
        Me.PannelloAllegati.Controls.Add(Me.cmdAggiorna)
        Me.PannelloAllegati.Controls.Add(Me.cmdElimina)
        Me.PannelloAllegati.Location = New System.Drawing.Point(9, 491)
        Me.PannelloAllegati.Name = "PannelloAllegati"
        Me.PannelloAllegati.Size = New System.Drawing.Size(372, 46)
        Me.PannelloAllegati.TabIndex = 268
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton4.Location = New System.Drawing.Point(48, 3)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton4.TabIndex = 269
        Me.SimpleButton4.ToolTip = "Modifica"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton7.Location = New System.Drawing.Point(304, 3)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton7.TabIndex = 268
        Me.SimpleButton7.ToolTip = "Descrizione allegati"
        '
        'txtNote
        '
        Me.txtNote.Location = New System.Drawing.Point(9, 543)
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtNote.Properties.Appearance.Options.UseFont = True
        Me.txtNote.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtNote.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtNote.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNote.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtNote.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtNote.Size = New System.Drawing.Size(829, 85)
        Me.txtNote.TabIndex = 269
        Me.txtNote.Visible = False
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(799, 194)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton1.TabIndex = 273
        Me.SimpleButton1.ToolTip = "Informazioni sul significato delle colonne"
        '
        'frmCliDomande
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(853, 700)
        Me.ControlBox = False
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.PannelloAllegati)
        Me.Controls.Add(Me.GridControlAllegati)
        Me.Controls.Add(Me.SimpleButton6)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.GridDomande)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmCliDomande"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmAziDomande"
        CType(Me.GridDomande, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewDomande, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlAllegati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewAllegati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PannelloAllegati, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PannelloAllegati.ResumeLayout(False)
        CType(Me.txtNote.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridDomande As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewDomande As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdElimina As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAggiorna As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdNuovo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControlAllegati As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewAllegati As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PannelloAllegati As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtNote As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
End Class

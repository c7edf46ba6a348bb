<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelezionaAuthId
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
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelezionaAuthId))
        Me.GridLicenze = New DevExpress.XtraGrid.GridControl()
        Me.GridViewLicenze = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridLicenze, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewLicenze, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridLicenze
        '
        Me.GridLicenze.Location = New System.Drawing.Point(12, 12)
        Me.GridLicenze.MainView = Me.GridViewLicenze
        Me.GridLicenze.Name = "GridLicenze"
        Me.GridLicenze.Size = New System.Drawing.Size(490, 244)
        Me.GridLicenze.TabIndex = 228
        Me.GridLicenze.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewLicenze})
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
        Me.GridViewLicenze.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewLicenze.Appearance.Row.Options.UseBackColor = True
        Me.GridViewLicenze.Appearance.Row.Options.UseForeColor = True
        Me.GridViewLicenze.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewLicenze.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridViewLicenze.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewLicenze.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridViewLicenze.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewLicenze.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewLicenze.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewLicenze.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridViewLicenze.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewLicenze.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.GridViewLicenze.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2})
        Me.GridViewLicenze.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue1.Expression = "[SCADUTO] = 1"
        GridFormatRule1.Rule = FormatConditionRuleValue1
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Name = "SCADUTO"
        Me.GridViewLicenze.FormatRules.Add(GridFormatRule1)
        Me.GridViewLicenze.GridControl = Me.GridLicenze
        Me.GridViewLicenze.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "AUTH_UTENZA", Nothing, "")})
        Me.GridViewLicenze.Name = "GridViewLicenze"
        Me.GridViewLicenze.OptionsBehavior.Editable = False
        Me.GridViewLicenze.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewLicenze.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewLicenze.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewLicenze.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GridViewLicenze.OptionsView.ShowAutoFilterRow = True
        Me.GridViewLicenze.OptionsView.ShowFooter = True
        Me.GridViewLicenze.OptionsView.ShowGroupPanel = False
        Me.GridViewLicenze.PaintStyleName = "Skin"
        Me.GridViewLicenze.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.LiveVertScroll
        Me.GridViewLicenze.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "UTENZA"
        Me.GridColumn2.FieldName = "UTENZA"
        Me.GridColumn2.MaxWidth = 450
        Me.GridColumn2.MinWidth = 450
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.FixedWidth = True
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.ImageOptions.Image = CType(resources.GetObject("SimpleButton4.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton4.Location = New System.Drawing.Point(398, 252)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(104, 28)
        Me.SimpleButton4.TabIndex = 230
        Me.SimpleButton4.Text = "Annulla"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.ImageOptions.Image = CType(resources.GetObject("SimpleButton3.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton3.Location = New System.Drawing.Point(288, 252)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(104, 28)
        Me.SimpleButton3.TabIndex = 229
        Me.SimpleButton3.Text = "Conferma"
        '
        'frmSelezionaAuthId
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(516, 294)
        Me.ControlBox = False
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.GridLicenze)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmSelezionaAuthId"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Seleziona Utenza"
        CType(Me.GridLicenze, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewLicenze, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridLicenze As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewLicenze As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
End Class
